Public Class PrintTests

    Public Sub New()
        WriteStore(901, "Sender Store", "Chennai", "600040")
        WriteStore(902, "Receiver Store", "Madurai", "625001")
    End Sub

    <Fact>
    Public Sub PrintsTheInternalSalesInvoice()
        WriteBill("IS", 1, 902, 1422D, 45D, {2D, 400D, 20D, 5D, 39D, 780D}, {10D, 55D, 5D, 0D, 0D, 545D}, {1D, 50D, 0D, 12.5D, 6.25D, 50D})
        Dim Report As RPrint4ISCHPlus = Print("IS", 1)

        Assert.Equal("Sender Store", Report.lblStrBrandName.Text)
        Assert.Equal("TIN901", Report.lblTinNo.Text)
        Assert.Equal("Chennai - 600040", Report.lblStrAdd4.Text)
        Assert.Equal("Receiver Store", Report.lblCusName.Text)
        Assert.Equal("Street 902", Report.lblDelAdd1.Text)
        Assert.Equal("Madurai - 625001", Report.lblCusAdd4.Text)
        Assert.Equal("INTERNAL SALES INVOICE", Report.lblHeader.Text)
        Assert.Equal("IS1", Report.lblInvoiceNo.Text)
        Assert.Equal("30/11/2026", Report.lblInvDate.Text)
        Dim Rows As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
        Assert.Equal({"Item 1", "Item 2", "Item 3"}, Rows.Rows.Cast(Of DataRow)().Select(Function(Row) Row("ProductName")))
        Assert.Equal("780.00", Rows.Rows(0)("GrossWithoutBDiscount"))
        Assert.Equal("Product.GrossWithoutBDiscount", Report.cellAmt.DataBindings.Single().DataMember)
        Assert.Equal("VAT 0.00%", Report.tblTaxDetails.Rows(0).Cells(1).Text)
        Assert.Equal("1375.00", Report.cellInvVal.Text)
        Assert.Equal("20.00", Report.cellTotDisc.Text)
        Assert.Equal("1422.00", Report.lblTottAmt.Text)
        Assert.Equal("One Thousand Four Hundred Twenty Two Rupees", Report.lblAmtInWords.Text)
        Assert.Equal("For Sender Store", Report.lblFootStrName.Text)
    End Sub

End Class
