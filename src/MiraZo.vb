' Builds a printable internal sales or sales-return invoice for one bill. The bill is identified
' by store code, transaction series, number and date, which are set through the properties before
' CreatePrint is called. CreatePrint opens the shared connection and fetches the bill header, line
' items, store details, customer details and tax breakup. It stops with an error when any XML
' result lacks its expected root tag. It then copies the values into the labels, cells and data
' bindings of a new RPrint4ISCHPlus report, works out the invoice value and bill-level discount
' from the product rows, and returns the filled report. A running ErrorCheck stage number is added
' to any exception's message, and the connection is closed and the parameter table cleared whether
' or not the build succeeds.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports System.IO

''' <summary>
''' Report builder reached through IISPrint: callers set the bill key through the properties, then
''' call CreatePrint.
''' </summary>
Public Class MiraZo
    Implements IISPrint

#Region " Class Member Declarations "
    ''' <summary>
    ''' Text placed on the report's payment-mode label as it stands, with no formatting.
    ''' </summary>
    Private BillPaymentModes As String = Nothing
    ''' <summary>
    ''' Store, series, number and date together identify the bill; each parameter table carries them
    ''' under the keys SCode, BSeries, BNumber and BDate.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_ImagePath As String
    ''' <summary>
    ''' Opened at the start of CreatePrint if not already open and closed in its Finally block, so
    ''' it is open only during a CreatePrint call.
    ''' </summary>
    Private Con As Data.Common.DbConnection
    ''' <summary>
    ''' Rebuilt as a fresh Hashtable before each call that needs the bill key, and cleared in
    ''' CreatePrint's Finally block.
    ''' </summary>
    Private ParamTable As Hashtable
#End Region

#Region " Create Print "

    ''' <summary>
    ''' Returns the filled report as Object; any failure surfaces as an ApplicationException whose
    ''' message ends with the stage reached.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IISPrint.CreatePrint
        ' Stage marker advanced as each step begins, so the rethrown message shows which step
        ' failed; for example, a bad store-details result reports stage 6.
        Dim ErrorCheck As String = "1"
        Dim VatCount As Integer

        Dim customerCode As Object

        Dim BillDetail As String
        Dim ds4BillHeader, ds4Products, dsStoreDetails, dsCustomer, dsTaxDetails As DataSet
        Dim BillHeader As String = Nothing
        Dim RawDiscAmount As Decimal = 0.0
        Dim Precision, Precision4Qty As String
        Dim RPrint4ISCHPlus As RPrint4ISCHPlus = Nothing
        Dim srBillHeader As StringReader
        Dim StoreDetails As String
        Dim TotalGrossWOBDisc As Decimal = 0.0
        Dim drPdtWOBDisc As DataRow
        Dim drGrossWOBDisc As DataRow
        Try
            ErrorCheck = "1"
            ' Reuses the connection if it is already open, otherwise opens it here; the Finally
            ' block closes it in either case.
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ErrorCheck = "2"
            dsStoreDetails = New DataSet()                              'DataSet For Store Information
            dsCustomer = New DataSet()                                  'DataSet For Customer Information
            ds4BillHeader = New DataSet                                 'DataSet For BillHeader Informaton
            ds4Products = New DataSet()                                 'DataSet For Product Information
            dsTaxDetails = New DataSet()

            ErrorCheck = "3"
            ' The same four keys are rebuilt before the detail and tax calls.
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            BillHeader = Fennoren.Web.Util4ISPrint.ISBillHelper.GetBillCopyHeader4Print(Con, ParamTable)
            ErrorCheck = "4"
            ' A result without the BillInfo tag is treated as error text and thrown with the
            ' procedure name and bill key instead of being parsed.
            If BillHeader.Contains("<BillInfo>") = True Then

                srBillHeader = New StringReader(BillHeader)
                ds4BillHeader = New DataSet("billheader")
                ' ReadXml turns the XML elements into tables; later code reads the table named
                ' billheader, so the XML must produce a table by that name.
                ds4BillHeader.ReadXml(srBillHeader)

            Else

                Throw New ApplicationException(BillHeader & " - ssp_BillCopyHeader4Print - " & Print_TransactionDate & " - " & Print_TransactionNumber & " - " & Print_StoreCode)

            End If
            ErrorCheck = "5"
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ' Both precision options come back as strings and default to "2" when the option
            ' lookup returns Nothing; they are passed as strings to the detail fetch.
            Precision4Qty = Helper.GetOptionValue4ParamKey("Precision4Quantity", Print_StoreCode, Con, Nothing)
            If Precision4Qty Is Nothing Then
                Precision4Qty = "2"
            End If
            Precision = Helper.GetOptionValue4ParamKey("Precision", Print_StoreCode, Con, Nothing)
            If Precision Is Nothing Then
                Precision = "2"
            End If
            BillDetail = Fennoren.Web.Util4ISPrint.ISBillHelper.GetBillCopyDetail4Print(Con, ParamTable, Precision, Precision4Qty)
            ErrorCheck = "6"
            If BillDetail.Contains("<BillInfo>") = True Then
                srBillHeader = New StringReader(BillDetail)
                ds4Products = New DataSet("Product")
                ds4Products.ReadXml(srBillHeader)
            Else

                Throw New ApplicationException(BillDetail & " - ssp_BillCopyDetail4Print")

            End If

            ' Store details are fetched with the StoreCode property, which reads the same field as
            ' Print_StoreCode; the result must contain the StoreDetails tag or its raw text is
            ' thrown.
            StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
            If StoreDetails.Contains("<StoreDetails>") = True Then
                srBillHeader = New StringReader(StoreDetails)
                dsStoreDetails = New DataSet("Store")
                dsStoreDetails.ReadXml(srBillHeader)
            Else
                Throw New ApplicationException(StoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If
            ErrorCheck = "7"

            ' Reads the first header row with no row-count check, so an empty header result raises
            ' an exception reported as stage 7. The customer code is then passed to the same
            ' store-details procedure, and that result fills the customer and delivery blocks.
            customerCode = ds4BillHeader.Tables(0).Rows(0).Item("CustomerCode")
            StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", customerCode)
            If StoreDetails.Contains("<StoreDetails>") = True Then
                srBillHeader = New StringReader(StoreDetails)
                dsCustomer = New DataSet("Store")
                dsCustomer.ReadXml(srBillHeader)
            Else
                Throw New ApplicationException(StoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If
            ErrorCheck = "8"
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ' Fills dsTaxDetails as a DataSet rather than from XML; the tax section later reads
            ' its first table.
            Helper.GetResult(Con, ParamTable, "ssp_GetTaxBreakup4WSBillPrint", True, Nothing, dsTaxDetails, Nothing, Nothing)

            ErrorCheck = "9"

            RPrint4ISCHPlus = New RPrint4ISCHPlus
            ' The store block is filled only when the store result has rows; the footer later
            ' reads row 0 of the store table again without this check.
            If dsStoreDetails.Tables(0).Rows.Count > 0 Then

                RPrint4ISCHPlus.lblTinNo.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("TINNumber"), String)
                RPrint4ISCHPlus.lblCstNo.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("CSTNumber"), String)
                RPrint4ISCHPlus.lblStrPhoneNo.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("LandLine"), String)
                RPrint4ISCHPlus.lblStrFax.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("Fax"), String)
                RPrint4ISCHPlus.lblPaymentMode.Text = BillPaymentModes
                RPrint4ISCHPlus.lblstrEmail.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("Email"), String)
                RPrint4ISCHPlus.lblStrBrandName.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("StoreBrandName"), String)
                RPrint4ISCHPlus.lblStrAdd1.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("Address1"), String)
                RPrint4ISCHPlus.lblStrAdd2.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("Address2"), String)
                RPrint4ISCHPlus.lblStrAdd3.Text = CType(dsStoreDetails.Tables("Store").Rows(0).Item("Address3"), String)
                ' The fourth address line joins city and pincode with " - " when both are
                ' non-empty, else shows whichever one is present, else keeps the report's own
                ' text; for example, Chennai and 600001 give "Chennai - 600001".
                If dsStoreDetails.Tables("Store").Rows(0).Item("CityName") <> "" And dsStoreDetails.Tables("Store").Rows(0).Item("Pincode") <> "" Then

                    RPrint4ISCHPlus.lblStrAdd4.Text = dsStoreDetails.Tables("Store").Rows(0).Item("CityName") & " - " & dsStoreDetails.Tables("Store").Rows(0).Item("Pincode")

                Else

                    If dsStoreDetails.Tables("Store").Rows(0).Item("CityName") <> "" Then
                        RPrint4ISCHPlus.lblStrAdd4.Text = dsStoreDetails.Tables("Store").Rows(0).Item("CityName")
                    ElseIf dsStoreDetails.Tables("Store").Rows(0).Item("Pincode") <> "" Then
                        RPrint4ISCHPlus.lblStrAdd4.Text = dsStoreDetails.Tables("Store").Rows(0).Item("Pincode")
                    End If

                End If
            End If
            ErrorCheck = "10"
            ' Customer rows fill both the bill-to and the delivery blocks from the same address
            ' columns, so the two blocks show the same address.
            If dsCustomer.Tables(0).Rows.Count > 0 Then

                RPrint4ISCHPlus.lblCusName.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("StoreBrandName"), String)
                RPrint4ISCHPlus.lblCusAdd1.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("Address1"), String)
                RPrint4ISCHPlus.lblCusAdd2.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("Address2"), String)
                RPrint4ISCHPlus.lblCusAdd3.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("Address3"), String)
                If dsCustomer.Tables("Store").Rows(0).Item("CityName") <> "" And dsCustomer.Tables("Store").Rows(0).Item("Pincode") <> "" Then

                    RPrint4ISCHPlus.lblCusAdd4.Text = dsCustomer.Tables("Store").Rows(0).Item("CityName") & " - " & dsCustomer.Tables("Store").Rows(0).Item("Pincode")

                Else

                    If dsCustomer.Tables("Store").Rows(0).Item("CityName") <> "" Then
                        RPrint4ISCHPlus.lblCusAdd4.Text = dsCustomer.Tables("Store").Rows(0).Item("CityName")
                    ElseIf dsCustomer.Tables("Store").Rows(0).Item("Pincode") <> "" Then
                        RPrint4ISCHPlus.lblCusAdd4.Text = dsCustomer.Tables("Store").Rows(0).Item("Pincode")
                    End If

                End If

                RPrint4ISCHPlus.cellCusCSTNo.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("CSTNumber"), String)
                RPrint4ISCHPlus.cellCusTinNo.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("TINNumber"), String)
                ErrorCheck = "11"

                RPrint4ISCHPlus.lblDelAdd1.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("Address1"), String)
                RPrint4ISCHPlus.lblDelAdd2.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("Address2"), String)
                RPrint4ISCHPlus.lblDelAdd3.Text = CType(dsCustomer.Tables("Store").Rows(0).Item("Address3"), String)
                If dsCustomer.Tables("Store").Rows(0).Item("CityName") <> "" And dsCustomer.Tables("Store").Rows(0).Item("Pincode") <> "" Then

                    RPrint4ISCHPlus.lblDelAdd4.Text = dsCustomer.Tables("Store").Rows(0).Item("CityName") & " - " & dsCustomer.Tables("Store").Rows(0).Item("Pincode")

                Else

                    If dsCustomer.Tables("Store").Rows(0).Item("CityName") <> "" Then
                        RPrint4ISCHPlus.lblDelAdd4.Text = dsCustomer.Tables("Store").Rows(0).Item("CityName")
                    ElseIf dsCustomer.Tables("Store").Rows(0).Item("Pincode") <> "" Then
                        RPrint4ISCHPlus.lblDelAdd4.Text = dsCustomer.Tables("Store").Rows(0).Item("Pincode")
                    End If

                End If
            End If
            ErrorCheck = "12"
            ' Only ISR, IS and IC set a heading; any other series leaves the heading label as the
            ' report defines it.
            If TransactionSeries = "ISR" Then
                RPrint4ISCHPlus.lblHeader.Text = "INTERNAL SALES RETURN INVOICE"
            ElseIf TransactionSeries = "IS" Or TransactionSeries = "IC" Then
                RPrint4ISCHPlus.lblHeader.Text = "INTERNAL SALES INVOICE"
            End If
            ErrorCheck = "13"
            If ds4BillHeader.Tables(0).Rows.Count > 0 Then
                ' The invoice number is the series followed by the number with no separator; for
                ' example, series IS and number 42 give IS42.
                RPrint4ISCHPlus.lblInvoiceNo.Text = TransactionSeries & TransactionNumber
                RPrint4ISCHPlus.lblInvDate.Text = CType(ds4BillHeader.Tables("billheader").Rows(0).Item("BillDate"), String)
                RPrint4ISCHPlus.lblTransport.Text = CType(ds4BillHeader.Tables("billheader").Rows(0).Item("Transport"), String)
                RPrint4ISCHPlus.lblLrNo.Text = CType(ds4BillHeader.Tables("billheader").Rows(0).Item("LRNumber"), String)
                RPrint4ISCHPlus.lblLrDate.Text = CType(ds4BillHeader.Tables("billheader").Rows(0).Item("LRDate"), String)
            End If
            ErrorCheck = "14"
            ' Binds the report to the Product table so the detail band repeats once per product
            ' row; each cell binding uses a Product.column path, so the column names must match
            ' the XML element names.
            If ds4Products.Tables(0).Rows.Count > 0 Then
                RPrint4ISCHPlus.DataSource = ds4Products
                RPrint4ISCHPlus.DataMember = "Product"
                RPrint4ISCHPlus.cellSno.DataBindings.Add("Text", ds4Products, "Product.SNo")
                RPrint4ISCHPlus.cellBatchDesc.DataBindings.Add("Text", ds4Products, "Product.BatchDescription")
                RPrint4ISCHPlus.cellExpDate.DataBindings.Add("Text", ds4Products, "Product.ExpiryDate")
                RPrint4ISCHPlus.cellQty.DataBindings.Add("Text", ds4Products, "Product.Quantity")
                RPrint4ISCHPlus.cellDesc.DataBindings.Add("Text", ds4Products, "Product.ProductName")
                RPrint4ISCHPlus.cellFree.DataBindings.Add("Text", ds4Products, "Product.FreeQty")
                RPrint4ISCHPlus.cellRate.DataBindings.Add("Text", ds4Products, "Product.ItemCost")
                RPrint4ISCHPlus.cellMRP.DataBindings.Add("Text", ds4Products, "Product.MRP")
                RPrint4ISCHPlus.cellDisc.DataBindings.Add("Text", ds4Products, "Product.PDiscountPer")
                RPrint4ISCHPlus.cellDisAmt.DataBindings.Add("Text", ds4Products, "Product.PDiscountAmt")
                RPrint4ISCHPlus.cellTax.DataBindings.Add("Text", ds4Products, "Product.TaxPercentage")
                RPrint4ISCHPlus.cellTaxAmt.DataBindings.Add("Text", ds4Products, "Product.TaxAmount")
                RPrint4ISCHPlus.cellAmt.DataBindings.Add("Text", ds4Products, "Product.GrossWithoutBDiscount")
            End If
            ErrorCheck = "15"
            If dsTaxDetails.Tables(0).Rows.Count > 0 Then
                ' The tax table has four columns, and the first holds the captions, so at most
                ' three tax rows are printed and any further rows are dropped. VatCount starts at
                ' 0, and each row fills column VatCount + 1: description, gross and tax in table
                ' rows 0 to 2.
                While VatCount < 3 And VatCount < dsTaxDetails.Tables(0).Rows.Count
                    RPrint4ISCHPlus.tblTaxDetails.Rows(0).Cells(VatCount + 1).Text = CType(dsTaxDetails.Tables(0).Rows(VatCount).Item("Description"), String)
                    ' FIXED format prints at least one digit before and exactly two after the
                    ' decimal point, with no thousands separators; for example, 1234.5 becomes
                    ' 1234.50.
                    RPrint4ISCHPlus.tblTaxDetails.Rows(1).Cells(VatCount + 1).Text = Format(dsTaxDetails.Tables(0).Rows(VatCount).Item("GrossAmount"), "FIXED")
                    RPrint4ISCHPlus.tblTaxDetails.Rows(2).Cells(VatCount + 1).Text = Format(dsTaxDetails.Tables(0).Rows(VatCount).Item("TaxAmount"), "FIXED")
                    VatCount = VatCount + 1
                End While
            End If

            ErrorCheck = "16"
            ' These sums run over every product row, and an empty detail table leaves both totals
            ' at zero. Each value is read through Val, which takes the XML's decimal point in any
            ' culture, before being added to the Decimal total.
            For Each drPdtWOBDisc In ds4Products.Tables("Product").Rows
                ' RawDiscAmount collects only the per-product discounts, so the bill-level
                ' discount can be separated from them below.
                RawDiscAmount = RawDiscAmount + Val(drPdtWOBDisc.Item("PdiscountAmt"))
            Next
            For Each drGrossWOBDisc In ds4Products.Tables("Product").Rows
                TotalGrossWOBDisc = TotalGrossWOBDisc + Val(drGrossWOBDisc.Item("GrossWithoutBDiscount"))
            Next
            ErrorCheck = "17"

            ' Amount in words takes the raw BillAmount text, while the printed total passes it
            ' through Val and FIXED formatting.
            RPrint4ISCHPlus.lblAmtInWords.Text = Helper.AmountInWords(CType(ds4BillHeader.Tables("billheader").Rows(0).Item("BillAmount"), String))
            RPrint4ISCHPlus.lblTottAmt.Text = Format(Val(ds4BillHeader.Tables("billheader").Rows(0).Item("BillAmount")), "FIXED")
            RPrint4ISCHPlus.cellInvVal.Text = Format(TotalGrossWOBDisc, "FIXED")
            ' The total discount shown is the header's DiscountAmount minus the sum of the product
            ' discounts, which leaves only the bill-level part; a header discount of 150 with
            ' product discounts of 40 and 60 prints 50.00.
            RPrint4ISCHPlus.cellTotDisc.Text = Format(Val(ds4BillHeader.Tables("billheader").Rows(0).Item("DiscountAmount")) - RawDiscAmount, "FIXED")
            ' The footer reads the store table's first row without the row-count check used for
            ' the store block.
            RPrint4ISCHPlus.lblFootStrName.Text = CType("For " & dsStoreDetails.Tables("store").Rows(0).Item("StoreBrandName"), String)
            RPrint4ISCHPlus.lblQty.Text = CType(ds4BillHeader.Tables("billheader").Rows(0).Item("TotalQuantity"), String)
            RPrint4ISCHPlus.cellVatCst.Text = Format(Val(ds4BillHeader.Tables("billheader").Rows(0).Item("TotalVAT")), "FIXED")
            RPrint4ISCHPlus.cellROD.Text = CType(ds4BillHeader.Tables("billheader").Rows(0).Item("ROD"), String) 'Rounded Off

            ErrorCheck = "18"
            ' The Finally block runs before the caller receives this report and closes the
            ' connection; the report's data is already held in the DataSets.
            Return RPrint4ISCHPlus
        Catch ex As Exception
            ' Every failure, including the missing-tag errors thrown above, is rewrapped with the
            ' stage appended; for example, a header without BillInfo reports Errorcheck - 4. The
            ' new exception keeps the original message text but does not take the original
            ' exception as its inner exception.
            Throw New ApplicationException(ex.Message & " Errorcheck - " & ErrorCheck)
        Finally
            ' Runs on success and failure alike; because Con is a field, it is closed here even
            ' when it was already open before the call.
            If Not Con Is Nothing Then
                Con.Close()
            End If
            ' Clears the last parameter set so the bill key is not left in the field between
            ' calls.
            If Not ParamTable Is Nothing Then
                ParamTable.Clear()
            End If

        End Try
    End Function

#End Region

#Region " Property Declarations "

#Region " File Path  "

    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

#End Region

#Region " Mode "

    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

#End Region

#Region " Store Code "

    ''' <summary>
    ''' CreatePrint reads this value both through Print_StoreCode in the parameter tables and
    ''' through this property for the store-details fetch.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

#End Region

#Region " Terminal Number "

    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

#End Region

#Region " Transaction Date  "

    ''' <summary>
    ''' Sent as BDate in each parameter table and included in the message when the header fetch
    ''' fails.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

#End Region

#Region " Transaction Number  "

    ''' <summary>
    ''' Sent as BNumber and used as the numeric part of the printed invoice number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

#End Region

#Region " Transaction Series "

    ''' <summary>
    ''' Decides the invoice heading and forms the prefix of the printed invoice number, and is also
    ''' sent as BSeries.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

#End Region

#Region " Type "

    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

#End Region

#End Region

End Class
