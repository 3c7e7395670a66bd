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
        Assert.Equal("1422.00", Report.lblTottAmt.Text)
        Assert.Equal("One Thousand Four Hundred Twenty Two Rupees", Report.lblAmtInWords.Text)
        Assert.Equal("For Sender Store", Report.lblFootStrName.Text)
    End Sub

    <Theory>
    <InlineData("ISR", "INTERNAL SALES RETURN INVOICE")>
    <InlineData("IC", "INTERNAL SALES INVOICE")>
    <InlineData("XS", Nothing)>
    Public Sub HeadingFollowsTheSeries(ByVal Series As String, ByVal Heading As String)
        WriteBill(Series, 2, 902, 100D, 0D, {1D, 100D, 0D, 0D, 0D, 100D})
        Assert.Equal(If(Heading, New RPrint4ISCHPlus().lblHeader.Text), Print(Series, 2).lblHeader.Text)
    End Sub

    <Fact>
    Public Sub CityLineHoldsWhatTheStoreHas()
        WriteBill("IS", 3, 902, 100D, 0D, {1D, 100D, 0D, 0D, 0D, 100D})
        WriteStore(901, "Sender Store", "Chennai", "")
        WriteStore(902, "Receiver Store", "", "625001")
        Dim Report As RPrint4ISCHPlus = Print("IS", 3)
        Assert.Equal("Chennai", Report.lblStrAdd4.Text)
        Assert.Equal("625001", Report.lblCusAdd4.Text)
        Assert.Equal("625001", Report.lblDelAdd4.Text)

        WriteStore(901, "Sender Store", "", "")
        WriteStore(902, "Receiver Store", "", "")
        Report = Print("IS", 3)
        Dim Designed As New RPrint4ISCHPlus
        Assert.Equal(Designed.lblStrAdd4.Text, Report.lblStrAdd4.Text)
        Assert.Equal(Designed.lblCusAdd4.Text, Report.lblCusAdd4.Text)
        Assert.Equal(Designed.lblDelAdd4.Text, Report.lblDelAdd4.Text)
    End Sub

    <Fact>
    Public Sub LinesFollowTheStorePrecision()
        WriteBill("IS", 4, 902, 100D, 0D, {2.5D, 40D, 0D, 0D, 0D, 100D})
        Dim Line As DataRow = CType(Print("IS", 4).DataSource, DataSet).Tables("Product").Rows(0)
        Assert.Equal({"2.50", "100.00"}, {Line("Quantity"), Line("GrossWithoutBDiscount")})

        Execute("INSERT INTO StoreOptions VALUES (901, 'Precision', '3'), (901, 'Precision4Quantity', '1')")
        Line = CType(Print("IS", 4).DataSource, DataSet).Tables("Product").Rows(0)
        Assert.Equal({"2.5", "100.000"}, {Line("Quantity"), Line("GrossWithoutBDiscount")})
    End Sub

    <Fact>
    Public Sub TaxSummaryKeepsCaptionsAndThreeRates()
        WriteBill("IS", 5, 902, 140D, 0D, {1D, 100D, 0D, 5D, 5D, 100D}, {1D, 10D, 0D, 12D, 1.2D, 10D}, {1D, 20D, 0D, 0D, 0D, 20D}, {1D, 10D, 0D, 18D, 1.8D, 10D})
        Dim Table As XRTable = Print("IS", 5).tblTaxDetails
        Assert.Equal({"Description", "VAT 0.00%", "VAT 5.00%", "VAT 12.00%"}, Table.Rows(0).Cells.Select(Function(Cell) Cell.Text))
        Assert.Equal({"Gross", "20.00", "100.00", "10.00"}, Table.Rows(1).Cells.Select(Function(Cell) Cell.Text))
        Assert.Equal({"Tax", "0.00", "5.00", "1.20"}, Table.Rows(2).Cells.Select(Function(Cell) Cell.Text))
    End Sub

    <Fact>
    Public Sub TotalsComeFromLinesAndHeader()
        WriteBill("IS", 6, 902, 1234.5D, 70D, {2D, 400D, 20D, 5D, 39D, 780D}, {10D, 55D, 30D, 5D, 26D, 520D})
        Dim Report As RPrint4ISCHPlus = Print("IS", 6)
        Assert.Equal("1300.00", Report.cellInvVal.Text)
        Assert.Equal("20.00", Report.cellTotDisc.Text)
        Assert.Equal("65.00", Report.cellVatCst.Text)
        Assert.Equal("1234.50", Report.lblTottAmt.Text)
        Assert.Equal("One Thousand Two Hundred Thirty Four Rupees and Fifty Paise", Report.lblAmtInWords.Text)

        ' The XML's amounts are read alike where the host's culture writes a decimal comma.
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Report = Print("IS", 6)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
        Assert.Equal({"1300,00", "20,00", "65,00"}, {Report.cellInvVal.Text, Report.cellTotDisc.Text, Report.cellVatCst.Text})
    End Sub

    <Fact>
    Public Sub UnreadableBillFailsWithTheStepReached()
        Execute("DELETE FROM BillHeader WHERE StoreCode = 901 AND BillSeries = 'IS' AND BillNumber = 7")
        Dim Failure = Assert.Throws(Of ApplicationException)(Sub() Print("IS", 7))
        Assert.Equal("P0001: Bill not found - ssp_BillCopyHeader4Print - " & CStr(BillDate) & " - 7 - 901 Errorcheck - 4", Failure.Message)

        WriteBill("IS", 8, 999, 100D, 0D, {1D, 100D, 0D, 0D, 0D, 100D})
        Failure = Assert.Throws(Of ApplicationException)(Sub() Print("IS", 8))
        Assert.Equal("P0001: Store 999 not found-ssp_GetStoreDetails4PrintOut Errorcheck - 7", Failure.Message)
    End Sub

End Class
