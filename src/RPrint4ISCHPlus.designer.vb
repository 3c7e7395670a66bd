Partial Class RPrint4ISCHPlus
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.tblDetails = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSno = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBatchDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellExpDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellFree = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDisAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCusAdd4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellCusCSTNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellCusTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusAdd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDelAdd4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDelAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDelAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDelAdd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTransport = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInvoiceNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInvDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLrNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLrDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.pbxClientLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblStrAdd4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStrAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStrAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStrAdd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStrBrandName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCstNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPaymentMode = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblStrPhoneNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStrFax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblstrEmail = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFootStrName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblFooter1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTottAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvVal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatCst = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellROD = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblQty = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.tblTaxDetails = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTaxDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellGrossAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTaxAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDesc = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblFooter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTaxDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tblDetails})
        Me.XrTable5.Size = New System.Drawing.Size(825, 20)
        Me.XrTable5.StylePriority.UseFont = False
        '
        'tblDetails
        '
        Me.tblDetails.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSno, Me.cellBatchDesc, Me.cellExpDate, Me.cellDesc, Me.cellQty, Me.cellFree, Me.cellRate, Me.cellMRP, Me.cellDisc, Me.cellDisAmt, Me.cellTax, Me.cellTaxAmt, Me.cellAmt})
        Me.tblDetails.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDetails.Name = "tblDetails"
        Me.tblDetails.Size = New System.Drawing.Size(825, 20)
        Me.tblDetails.StylePriority.UseFont = False
        Me.tblDetails.StylePriority.UseTextAlignment = False
        Me.tblDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellSno
        '
        Me.cellSno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSno.Location = New System.Drawing.Point(0, 0)
        Me.cellSno.Multiline = True
        Me.cellSno.Name = "cellSno"
        Me.cellSno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSno.Size = New System.Drawing.Size(42, 20)
        Me.cellSno.StylePriority.UseBorders = False
        Me.cellSno.StylePriority.UseTextAlignment = False
        Me.cellSno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellBatchDesc
        '
        Me.cellBatchDesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellBatchDesc.Location = New System.Drawing.Point(42, 0)
        Me.cellBatchDesc.Name = "cellBatchDesc"
        Me.cellBatchDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBatchDesc.Size = New System.Drawing.Size(83, 20)
        Me.cellBatchDesc.StylePriority.UseBorders = False
        Me.cellBatchDesc.StylePriority.UseTextAlignment = False
        Me.cellBatchDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellExpDate
        '
        Me.cellExpDate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellExpDate.Location = New System.Drawing.Point(125, 0)
        Me.cellExpDate.Name = "cellExpDate"
        Me.cellExpDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellExpDate.Size = New System.Drawing.Size(71, 20)
        Me.cellExpDate.StylePriority.UseBorders = False
        Me.cellExpDate.StylePriority.UseTextAlignment = False
        Me.cellExpDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Location = New System.Drawing.Point(341, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(43, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellFree
        '
        Me.cellFree.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellFree.Location = New System.Drawing.Point(384, 0)
        Me.cellFree.Name = "cellFree"
        Me.cellFree.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFree.Size = New System.Drawing.Size(41, 20)
        Me.cellFree.StylePriority.UseBorders = False
        Me.cellFree.StylePriority.UseTextAlignment = False
        Me.cellFree.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.Location = New System.Drawing.Point(425, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(50, 20)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.Location = New System.Drawing.Point(475, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(51, 20)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDisc
        '
        Me.cellDisc.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDisc.Location = New System.Drawing.Point(526, 0)
        Me.cellDisc.Name = "cellDisc"
        Me.cellDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDisc.Size = New System.Drawing.Size(51, 20)
        Me.cellDisc.StylePriority.UseBorders = False
        '
        'cellDisAmt
        '
        Me.cellDisAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDisAmt.Location = New System.Drawing.Point(577, 0)
        Me.cellDisAmt.Name = "cellDisAmt"
        Me.cellDisAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDisAmt.Size = New System.Drawing.Size(56, 20)
        Me.cellDisAmt.StylePriority.UseBorders = False
        '
        'cellTax
        '
        Me.cellTax.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTax.Location = New System.Drawing.Point(633, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(46, 20)
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseFont = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTaxAmt
        '
        Me.cellTaxAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTaxAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxAmt.Location = New System.Drawing.Point(679, 0)
        Me.cellTaxAmt.Name = "cellTaxAmt"
        Me.cellTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxAmt.Size = New System.Drawing.Size(63, 20)
        Me.cellTaxAmt.StylePriority.UseBorders = False
        Me.cellTaxAmt.StylePriority.UseFont = False
        Me.cellTaxAmt.StylePriority.UseTextAlignment = False
        Me.cellTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmt
        '
        Me.cellAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmt.Location = New System.Drawing.Point(742, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(83, 20)
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseFont = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.XrTable3, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 338
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable4
        '
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(0, 318)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(825, 20)
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell11, Me.XrTableCell16, Me.XrTableCell33, Me.XrTableCell15, Me.XrTableCell9, Me.XrTableCell14, Me.XrTableCell12, Me.XrTableCell43, Me.XrTableCell42, Me.XrTableCell10, Me.XrTableCell17, Me.XrTableCell13})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(825, 20)
        Me.XrTableRow4.StylePriority.UseTextAlignment = False
        Me.XrTableRow4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(42, 20)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Sno."
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Location = New System.Drawing.Point(42, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(83, 20)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Batch.Desc"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Location = New System.Drawing.Point(196, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(145, 20)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Description"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Location = New System.Drawing.Point(341, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(43, 20)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "Qty"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Location = New System.Drawing.Point(384, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(41, 20)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.Text = "Free"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Location = New System.Drawing.Point(425, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(50, 20)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Rate"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(475, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(51, 20)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "M.R.P"
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell43.Location = New System.Drawing.Point(526, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(51, 20)
        Me.XrTableCell43.StylePriority.UseBorders = False
        Me.XrTableCell43.Text = "Disc%"
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell42.Location = New System.Drawing.Point(577, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(56, 20)
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.Text = "DisAmt"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Location = New System.Drawing.Point(633, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(46, 20)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "Tax%"
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Location = New System.Drawing.Point(679, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(63, 20)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "Tax Amt"
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Location = New System.Drawing.Point(742, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(83, 20)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "Amount"
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 170)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(825, 148)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell8})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(825, 148)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCusAdd4, Me.XrLabel33, Me.cellCusCSTNo, Me.XrLabel31, Me.XrLabel30, Me.cellCusTinNo, Me.XrLabel25, Me.lblCusAdd3, Me.lblCusAdd2, Me.lblCusAdd1, Me.lblCusName})
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(446, 148)
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'lblCusAdd4
        '
        Me.lblCusAdd4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusAdd4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCusAdd4.Location = New System.Drawing.Point(8, 80)
        Me.lblCusAdd4.Name = "lblCusAdd4"
        Me.lblCusAdd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAdd4.Size = New System.Drawing.Size(433, 20)
        Me.lblCusAdd4.StylePriority.UseBorders = False
        Me.lblCusAdd4.StylePriority.UseFont = False
        Me.lblCusAdd4.StylePriority.UseTextAlignment = False
        Me.lblCusAdd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.Location = New System.Drawing.Point(81, 122)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = ":"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCusCSTNo
        '
        Me.cellCusCSTNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCusCSTNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCusCSTNo.Location = New System.Drawing.Point(92, 122)
        Me.cellCusCSTNo.Name = "cellCusCSTNo"
        Me.cellCusCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusCSTNo.Size = New System.Drawing.Size(175, 20)
        Me.cellCusCSTNo.StylePriority.UseBorders = False
        Me.cellCusCSTNo.StylePriority.UseFont = False
        Me.cellCusCSTNo.StylePriority.UseTextAlignment = False
        Me.cellCusCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.Location = New System.Drawing.Point(8, 122)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(73, 20)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "CST No"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.Location = New System.Drawing.Point(8, 101)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(73, 20)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "TIN No"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCusTinNo
        '
        Me.cellCusTinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCusTinNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCusTinNo.Location = New System.Drawing.Point(92, 101)
        Me.cellCusTinNo.Name = "cellCusTinNo"
        Me.cellCusTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusTinNo.Size = New System.Drawing.Size(175, 20)
        Me.cellCusTinNo.StylePriority.UseBorders = False
        Me.cellCusTinNo.StylePriority.UseFont = False
        Me.cellCusTinNo.StylePriority.UseTextAlignment = False
        Me.cellCusTinNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.Location = New System.Drawing.Point(81, 101)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = ":"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusAdd3
        '
        Me.lblCusAdd3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusAdd3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCusAdd3.Location = New System.Drawing.Point(8, 63)
        Me.lblCusAdd3.Name = "lblCusAdd3"
        Me.lblCusAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAdd3.Size = New System.Drawing.Size(433, 17)
        Me.lblCusAdd3.StylePriority.UseBorders = False
        Me.lblCusAdd3.StylePriority.UseFont = False
        Me.lblCusAdd3.StylePriority.UseTextAlignment = False
        Me.lblCusAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusAdd2
        '
        Me.lblCusAdd2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusAdd2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCusAdd2.Location = New System.Drawing.Point(8, 42)
        Me.lblCusAdd2.Name = "lblCusAdd2"
        Me.lblCusAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAdd2.Size = New System.Drawing.Size(433, 20)
        Me.lblCusAdd2.StylePriority.UseBorders = False
        Me.lblCusAdd2.StylePriority.UseFont = False
        Me.lblCusAdd2.StylePriority.UseTextAlignment = False
        Me.lblCusAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusAdd1
        '
        Me.lblCusAdd1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusAdd1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCusAdd1.Location = New System.Drawing.Point(8, 22)
        Me.lblCusAdd1.Name = "lblCusAdd1"
        Me.lblCusAdd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAdd1.Size = New System.Drawing.Size(433, 20)
        Me.lblCusAdd1.StylePriority.UseBorders = False
        Me.lblCusAdd1.StylePriority.UseFont = False
        Me.lblCusAdd1.StylePriority.UseTextAlignment = False
        Me.lblCusAdd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusName
        '
        Me.lblCusName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCusName.Location = New System.Drawing.Point(8, 2)
        Me.lblCusName.Name = "lblCusName"
        Me.lblCusName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusName.Size = New System.Drawing.Size(433, 20)
        Me.lblCusName.StylePriority.UseBorders = False
        Me.lblCusName.StylePriority.UseFont = False
        Me.lblCusName.StylePriority.UseTextAlignment = False
        Me.lblCusName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDelAdd4, Me.lblDelAdd3, Me.lblDelAdd2, Me.lblDelAdd1, Me.XrLabel21, Me.XrLabel19, Me.XrLabel29, Me.XrLabel28, Me.lblTransport, Me.XrLabel9, Me.lblInvoiceNo, Me.XrLabel14, Me.XrLabel13, Me.XrLabel15, Me.lblInvDate, Me.XrLabel16, Me.XrLabel17, Me.XrLabel18, Me.lblLrNo, Me.XrLabel20, Me.lblLrDate})
        Me.XrTableCell8.Location = New System.Drawing.Point(446, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(379, 148)
        Me.XrTableCell8.StylePriority.UseBorders = False
        '
        'lblDelAdd4
        '
        Me.lblDelAdd4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDelAdd4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelAdd4.Location = New System.Drawing.Point(100, 123)
        Me.lblDelAdd4.Name = "lblDelAdd4"
        Me.lblDelAdd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDelAdd4.Size = New System.Drawing.Size(276, 20)
        Me.lblDelAdd4.StylePriority.UseBorders = False
        Me.lblDelAdd4.StylePriority.UseFont = False
        Me.lblDelAdd4.StylePriority.UseTextAlignment = False
        Me.lblDelAdd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDelAdd3
        '
        Me.lblDelAdd3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDelAdd3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelAdd3.Location = New System.Drawing.Point(100, 103)
        Me.lblDelAdd3.Name = "lblDelAdd3"
        Me.lblDelAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDelAdd3.Size = New System.Drawing.Size(276, 20)
        Me.lblDelAdd3.StylePriority.UseBorders = False
        Me.lblDelAdd3.StylePriority.UseFont = False
        Me.lblDelAdd3.StylePriority.UseTextAlignment = False
        Me.lblDelAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDelAdd2
        '
        Me.lblDelAdd2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDelAdd2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelAdd2.Location = New System.Drawing.Point(100, 83)
        Me.lblDelAdd2.Name = "lblDelAdd2"
        Me.lblDelAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDelAdd2.Size = New System.Drawing.Size(276, 20)
        Me.lblDelAdd2.StylePriority.UseBorders = False
        Me.lblDelAdd2.StylePriority.UseFont = False
        Me.lblDelAdd2.StylePriority.UseTextAlignment = False
        Me.lblDelAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDelAdd1
        '
        Me.lblDelAdd1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDelAdd1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDelAdd1.Location = New System.Drawing.Point(100, 63)
        Me.lblDelAdd1.Name = "lblDelAdd1"
        Me.lblDelAdd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDelAdd1.Size = New System.Drawing.Size(276, 20)
        Me.lblDelAdd1.StylePriority.UseBorders = False
        Me.lblDelAdd1.StylePriority.UseFont = False
        Me.lblDelAdd1.StylePriority.UseTextAlignment = False
        Me.lblDelAdd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.Location = New System.Drawing.Point(92, 63)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = ":"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.Location = New System.Drawing.Point(5, 64)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(86, 20)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Del. Address "
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.Location = New System.Drawing.Point(4, 22)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(73, 20)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Transport"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.Location = New System.Drawing.Point(77, 23)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = ":"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTransport
        '
        Me.lblTransport.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTransport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransport.Location = New System.Drawing.Point(86, 22)
        Me.lblTransport.Name = "lblTransport"
        Me.lblTransport.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTransport.Size = New System.Drawing.Size(240, 20)
        Me.lblTransport.StylePriority.UseBorders = False
        Me.lblTransport.StylePriority.UseFont = False
        Me.lblTransport.StylePriority.UseTextAlignment = False
        Me.lblTransport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(4, 2)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(73, 20)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Invoice No"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.Location = New System.Drawing.Point(85, 2)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceNo.Size = New System.Drawing.Size(90, 20)
        Me.lblInvoiceNo.StylePriority.UseBorders = False
        Me.lblInvoiceNo.StylePriority.UseFont = False
        Me.lblInvoiceNo.StylePriority.UseTextAlignment = False
        Me.lblInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(77, 3)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = ":"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.Location = New System.Drawing.Point(176, 2)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(35, 20)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Date"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(211, 2)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = ":"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblInvDate
        '
        Me.lblInvDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInvDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvDate.Location = New System.Drawing.Point(221, 2)
        Me.lblInvDate.Name = "lblInvDate"
        Me.lblInvDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvDate.Size = New System.Drawing.Size(104, 20)
        Me.lblInvDate.StylePriority.UseBorders = False
        Me.lblInvDate.StylePriority.UseFont = False
        Me.lblInvDate.StylePriority.UseTextAlignment = False
        Me.lblInvDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.Location = New System.Drawing.Point(78, 44)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = ":"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.Location = New System.Drawing.Point(211, 43)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = ":"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(176, 42)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(35, 20)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Date"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLrNo
        '
        Me.lblLrNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblLrNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLrNo.Location = New System.Drawing.Point(86, 43)
        Me.lblLrNo.Name = "lblLrNo"
        Me.lblLrNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLrNo.Size = New System.Drawing.Size(90, 20)
        Me.lblLrNo.StylePriority.UseBorders = False
        Me.lblLrNo.StylePriority.UseFont = False
        Me.lblLrNo.StylePriority.UseTextAlignment = False
        Me.lblLrNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.Location = New System.Drawing.Point(5, 43)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(73, 20)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "LR No"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLrDate
        '
        Me.lblLrDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblLrDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLrDate.Location = New System.Drawing.Point(219, 43)
        Me.lblLrDate.Name = "lblLrDate"
        Me.lblLrDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLrDate.Size = New System.Drawing.Size(100, 20)
        Me.lblLrDate.StylePriority.UseBorders = False
        Me.lblLrDate.StylePriority.UseFont = False
        Me.lblLrDate.StylePriority.UseTextAlignment = False
        Me.lblLrDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 65)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(825, 105)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(825, 105)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pbxClientLogo})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(256, 105)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "XrTableCell1"
        '
        'pbxClientLogo
        '
        Me.pbxClientLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxClientLogo.Location = New System.Drawing.Point(4, 2)
        Me.pbxClientLogo.Name = "pbxClientLogo"
        Me.pbxClientLogo.Size = New System.Drawing.Size(246, 100)
        Me.pbxClientLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.pbxClientLogo.StylePriority.UseBorders = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStrAdd4, Me.lblStrAdd3, Me.lblStrAdd2, Me.lblStrAdd1, Me.lblStrBrandName})
        Me.XrTableCell5.Location = New System.Drawing.Point(256, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(569, 105)
        Me.XrTableCell5.StylePriority.UseBorders = False
        '
        'lblStrAdd4
        '
        Me.lblStrAdd4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrAdd4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrAdd4.Location = New System.Drawing.Point(1, 85)
        Me.lblStrAdd4.Name = "lblStrAdd4"
        Me.lblStrAdd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrAdd4.Size = New System.Drawing.Size(374, 20)
        Me.lblStrAdd4.StylePriority.UseBorders = False
        Me.lblStrAdd4.StylePriority.UseFont = False
        Me.lblStrAdd4.StylePriority.UseTextAlignment = False
        Me.lblStrAdd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStrAdd3
        '
        Me.lblStrAdd3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrAdd3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrAdd3.Location = New System.Drawing.Point(1, 65)
        Me.lblStrAdd3.Name = "lblStrAdd3"
        Me.lblStrAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrAdd3.Size = New System.Drawing.Size(374, 20)
        Me.lblStrAdd3.StylePriority.UseBorders = False
        Me.lblStrAdd3.StylePriority.UseFont = False
        Me.lblStrAdd3.StylePriority.UseTextAlignment = False
        Me.lblStrAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStrAdd2
        '
        Me.lblStrAdd2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrAdd2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrAdd2.Location = New System.Drawing.Point(1, 44)
        Me.lblStrAdd2.Name = "lblStrAdd2"
        Me.lblStrAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrAdd2.Size = New System.Drawing.Size(374, 20)
        Me.lblStrAdd2.StylePriority.UseBorders = False
        Me.lblStrAdd2.StylePriority.UseFont = False
        Me.lblStrAdd2.StylePriority.UseTextAlignment = False
        Me.lblStrAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStrAdd1
        '
        Me.lblStrAdd1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrAdd1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrAdd1.Location = New System.Drawing.Point(1, 23)
        Me.lblStrAdd1.Name = "lblStrAdd1"
        Me.lblStrAdd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrAdd1.Size = New System.Drawing.Size(374, 20)
        Me.lblStrAdd1.StylePriority.UseBorders = False
        Me.lblStrAdd1.StylePriority.UseFont = False
        Me.lblStrAdd1.StylePriority.UseTextAlignment = False
        Me.lblStrAdd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStrBrandName
        '
        Me.lblStrBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrBrandName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrBrandName.Location = New System.Drawing.Point(1, 2)
        Me.lblStrBrandName.Name = "lblStrBrandName"
        Me.lblStrBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrBrandName.Size = New System.Drawing.Size(374, 20)
        Me.lblStrBrandName.StylePriority.UseBorders = False
        Me.lblStrBrandName.StylePriority.UseFont = False
        Me.lblStrBrandName.StylePriority.UseTextAlignment = False
        Me.lblStrBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(825, 65)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(825, 65)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCstNo, Me.XrLabel4, Me.XrLabel3, Me.lblTinNo, Me.XrLabel2, Me.XrLabel1})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(258, 65)
        Me.XrTableCell1.StylePriority.UseBorders = False
        '
        'lblCstNo
        '
        Me.lblCstNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCstNo.Location = New System.Drawing.Point(67, 23)
        Me.lblCstNo.Name = "lblCstNo"
        Me.lblCstNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstNo.Size = New System.Drawing.Size(158, 20)
        Me.lblCstNo.StylePriority.UseBorders = False
        Me.lblCstNo.StylePriority.UseFont = False
        Me.lblCstNo.StylePriority.UseTextAlignment = False
        Me.lblCstNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(58, 23)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = ":"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(58, 3)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = ":"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTinNo
        '
        Me.lblTinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTinNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTinNo.Location = New System.Drawing.Point(67, 3)
        Me.lblTinNo.Name = "lblTinNo"
        Me.lblTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTinNo.Size = New System.Drawing.Size(158, 20)
        Me.lblTinNo.StylePriority.UseBorders = False
        Me.lblTinNo.StylePriority.UseFont = False
        Me.lblTinNo.StylePriority.UseTextAlignment = False
        Me.lblTinNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(8, 23)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(50, 20)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CST No"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(8, 3)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(50, 20)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "TIN No"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPaymentMode, Me.lblHeader})
        Me.XrTableCell2.Location = New System.Drawing.Point(258, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(264, 65)
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'lblPaymentMode
        '
        Me.lblPaymentMode.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPaymentMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentMode.Location = New System.Drawing.Point(4, 23)
        Me.lblPaymentMode.Name = "lblPaymentMode"
        Me.lblPaymentMode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPaymentMode.Size = New System.Drawing.Size(226, 20)
        Me.lblPaymentMode.StylePriority.UseBorders = False
        Me.lblPaymentMode.StylePriority.UseFont = False
        Me.lblPaymentMode.StylePriority.UseTextAlignment = False
        Me.lblPaymentMode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblHeader
        '
        Me.lblHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(4, 2)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader.Size = New System.Drawing.Size(226, 20)
        Me.lblHeader.StylePriority.UseBorders = False
        Me.lblHeader.StylePriority.UseFont = False
        Me.lblHeader.StylePriority.UseTextAlignment = False
        Me.lblHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStrPhoneNo, Me.lblStrFax, Me.lblstrEmail, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6})
        Me.XrTableCell3.Location = New System.Drawing.Point(522, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(303, 65)
        Me.XrTableCell3.StylePriority.UseBorders = False
        '
        'lblStrPhoneNo
        '
        Me.lblStrPhoneNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrPhoneNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrPhoneNo.Location = New System.Drawing.Point(61, 3)
        Me.lblStrPhoneNo.Name = "lblStrPhoneNo"
        Me.lblStrPhoneNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrPhoneNo.Size = New System.Drawing.Size(200, 20)
        Me.lblStrPhoneNo.StylePriority.UseBorders = False
        Me.lblStrPhoneNo.StylePriority.UseFont = False
        Me.lblStrPhoneNo.StylePriority.UseTextAlignment = False
        Me.lblStrPhoneNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStrFax
        '
        Me.lblStrFax.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrFax.Location = New System.Drawing.Point(61, 25)
        Me.lblStrFax.Name = "lblStrFax"
        Me.lblStrFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrFax.Size = New System.Drawing.Size(200, 20)
        Me.lblStrFax.StylePriority.UseBorders = False
        Me.lblStrFax.StylePriority.UseFont = False
        Me.lblStrFax.StylePriority.UseTextAlignment = False
        Me.lblStrFax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblstrEmail
        '
        Me.lblstrEmail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblstrEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstrEmail.Location = New System.Drawing.Point(61, 45)
        Me.lblstrEmail.Name = "lblstrEmail"
        Me.lblstrEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblstrEmail.Size = New System.Drawing.Size(200, 20)
        Me.lblstrEmail.StylePriority.UseBorders = False
        Me.lblstrEmail.StylePriority.UseFont = False
        Me.lblstrEmail.StylePriority.UseTextAlignment = False
        Me.lblstrEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.Location = New System.Drawing.Point(53, 43)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = ":"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(53, 23)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = ":"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.Location = New System.Drawing.Point(53, 3)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(8, 20)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = ":"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(3, 43)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(50, 20)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Email"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(3, 23)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(50, 20)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Fax"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(3, 3)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(50, 20)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Phone"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.tblFooter1})
        Me.ReportFooter.Height = 205
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Location = New System.Drawing.Point(0, 112)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable7.Size = New System.Drawing.Size(825, 83)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(825, 83)
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel35, Me.lblFootStrName, Me.XrTable8})
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(825, 83)
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel35.Location = New System.Drawing.Point(567, 51)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.Size = New System.Drawing.Size(250, 17)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "Authorized Signatory"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFootStrName
        '
        Me.lblFootStrName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFootStrName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootStrName.Location = New System.Drawing.Point(567, 4)
        Me.lblFootStrName.Name = "lblFootStrName"
        Me.lblFootStrName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFootStrName.Size = New System.Drawing.Size(250, 17)
        Me.lblFootStrName.StylePriority.UseBorders = False
        Me.lblFootStrName.StylePriority.UseFont = False
        Me.lblFootStrName.StylePriority.UseTextAlignment = False
        Me.lblFootStrName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable8
        '
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable8.Location = New System.Drawing.Point(7, 1)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow15, Me.XrTableRow14, Me.XrTableRow13})
        Me.XrTable8.Size = New System.Drawing.Size(401, 80)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseFont = False
        Me.XrTable8.StylePriority.UseTextAlignment = False
        Me.XrTable8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(401, 20)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(401, 20)
        Me.XrTableCell25.Text = "1. Subject to chennai jurisdiction."
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(401, 20)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(401, 20)
        Me.XrTableCell27.Text = "2. Goods once sold cannot be taken back."
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(401, 20)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(401, 20)
        Me.XrTableCell26.Text = "3. Our responsibility ceases once the goods leave our premises."
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(401, 20)
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(401, 20)
        Me.XrTableCell24.Text = "4. We are not  responsible for any loss or damage during transit."
        '
        'tblFooter1
        '
        Me.tblFooter1.Location = New System.Drawing.Point(0, 0)
        Me.tblFooter1.Name = "tblFooter1"
        Me.tblFooter1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.tblFooter1.Size = New System.Drawing.Size(825, 112)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(825, 112)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel36, Me.XrLabel34, Me.lblAmtInWords, Me.XrLabel32, Me.lblTottAmt, Me.XrLine3, Me.XrLine2, Me.XrTable6, Me.lblQty, Me.XrLabel27, Me.tblTaxDetails})
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(825, 112)
        Me.XrTableCell19.StylePriority.UseBorders = False
        '
        'XrLabel36
        '
        Me.XrLabel36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel36.Location = New System.Drawing.Point(525, 8)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = ":"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel34.Location = New System.Drawing.Point(693, 81)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.Size = New System.Drawing.Size(7, 17)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = ":"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtInWords.Location = New System.Drawing.Point(1, 61)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(591, 33)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel32
        '
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.Location = New System.Drawing.Point(609, 80)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.Size = New System.Drawing.Size(84, 17)
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Grand Total"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTottAmt
        '
        Me.lblTottAmt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTottAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTottAmt.Location = New System.Drawing.Point(700, 81)
        Me.lblTottAmt.Name = "lblTottAmt"
        Me.lblTottAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTottAmt.Size = New System.Drawing.Size(122, 17)
        Me.lblTottAmt.StylePriority.UseBorders = False
        Me.lblTottAmt.StylePriority.UseFont = False
        Me.lblTottAmt.StylePriority.UseTextAlignment = False
        Me.lblTottAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine3
        '
        Me.XrLine3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine3.Location = New System.Drawing.Point(700, 98)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(124, 8)
        Me.XrLine3.StylePriority.UseBorders = False
        '
        'XrLine2
        '
        Me.XrLine2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLine2.Location = New System.Drawing.Point(700, 73)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(124, 8)
        Me.XrLine2.StylePriority.UseBorders = False
        '
        'XrTable6
        '
        Me.XrTable6.Location = New System.Drawing.Point(598, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow8, Me.XrTableRow12})
        Me.XrTable6.Size = New System.Drawing.Size(225, 68)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell20, Me.cellInvVal})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(225, 17)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(96, 17)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Invoice Value"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell20.Location = New System.Drawing.Point(96, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = ":"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellInvVal
        '
        Me.cellInvVal.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellInvVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvVal.Location = New System.Drawing.Point(104, 0)
        Me.cellInvVal.Name = "cellInvVal"
        Me.cellInvVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvVal.Size = New System.Drawing.Size(121, 17)
        Me.cellInvVal.StylePriority.UseBorders = False
        Me.cellInvVal.StylePriority.UseFont = False
        Me.cellInvVal.StylePriority.UseTextAlignment = False
        Me.cellInvVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell28, Me.cellTotDisc})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(225, 17)
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(96, 17)
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Discount"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell28.Location = New System.Drawing.Point(96, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = ":"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotDisc
        '
        Me.cellTotDisc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTotDisc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotDisc.Location = New System.Drawing.Point(104, 0)
        Me.cellTotDisc.Name = "cellTotDisc"
        Me.cellTotDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotDisc.Size = New System.Drawing.Size(121, 17)
        Me.cellTotDisc.StylePriority.UseBorders = False
        Me.cellTotDisc.StylePriority.UseFont = False
        Me.cellTotDisc.StylePriority.UseTextAlignment = False
        Me.cellTotDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell29, Me.cellVatCst})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(225, 17)
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(96, 17)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "VAT / CST"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell29.Location = New System.Drawing.Point(96, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = ":"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellVatCst
        '
        Me.cellVatCst.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellVatCst.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVatCst.Location = New System.Drawing.Point(104, 0)
        Me.cellVatCst.Name = "cellVatCst"
        Me.cellVatCst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatCst.Size = New System.Drawing.Size(121, 17)
        Me.cellVatCst.StylePriority.UseBorders = False
        Me.cellVatCst.StylePriority.UseFont = False
        Me.cellVatCst.StylePriority.UseTextAlignment = False
        Me.cellVatCst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell34, Me.XrTableCell35, Me.cellROD})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(225, 17)
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell34.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(96, 17)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "ROD"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell35.Location = New System.Drawing.Point(96, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell35.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        Me.XrTableCell35.Text = ":"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellROD
        '
        Me.cellROD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellROD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellROD.Location = New System.Drawing.Point(104, 0)
        Me.cellROD.Name = "cellROD"
        Me.cellROD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellROD.Size = New System.Drawing.Size(121, 17)
        Me.cellROD.StylePriority.UseBorders = False
        Me.cellROD.StylePriority.UseFont = False
        Me.cellROD.StylePriority.UseTextAlignment = False
        Me.cellROD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblQty
        '
        Me.lblQty.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQty.Location = New System.Drawing.Point(533, 8)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQty.Size = New System.Drawing.Size(62, 17)
        Me.lblQty.StylePriority.UseBorders = False
        Me.lblQty.StylePriority.UseFont = False
        Me.lblQty.StylePriority.UseTextAlignment = False
        Me.lblQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.Location = New System.Drawing.Point(469, 8)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(56, 17)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Tot.Qty"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tblTaxDetails
        '
        Me.tblTaxDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.tblTaxDetails.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTaxDetails.Location = New System.Drawing.Point(1, 1)
        Me.tblTaxDetails.Name = "tblTaxDetails"
        Me.tblTaxDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow18, Me.XrTableRow19})
        Me.tblTaxDetails.Size = New System.Drawing.Size(380, 60)
        Me.tblTaxDetails.StylePriority.UseBorders = False
        Me.tblTaxDetails.StylePriority.UseFont = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTaxDesc, Me.XrTableCell30, Me.XrTableCell39, Me.XrTableCell36})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(380, 20)
        '
        'cellTaxDesc
        '
        Me.cellTaxDesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTaxDesc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxDesc.Location = New System.Drawing.Point(0, 0)
        Me.cellTaxDesc.Name = "cellTaxDesc"
        Me.cellTaxDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxDesc.Size = New System.Drawing.Size(95, 20)
        Me.cellTaxDesc.StylePriority.UseBorders = False
        Me.cellTaxDesc.StylePriority.UseFont = False
        Me.cellTaxDesc.StylePriority.UseTextAlignment = False
        Me.cellTaxDesc.Text = "Description"
        Me.cellTaxDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Location = New System.Drawing.Point(95, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell39.Location = New System.Drawing.Point(190, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell36.Location = New System.Drawing.Point(285, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.StylePriority.UseFont = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellGrossAmt, Me.XrTableCell31, Me.XrTableCell40, Me.XrTableCell37})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(380, 20)
        '
        'cellGrossAmt
        '
        Me.cellGrossAmt.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellGrossAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGrossAmt.Location = New System.Drawing.Point(0, 0)
        Me.cellGrossAmt.Name = "cellGrossAmt"
        Me.cellGrossAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmt.Size = New System.Drawing.Size(95, 20)
        Me.cellGrossAmt.StylePriority.UseBorders = False
        Me.cellGrossAmt.StylePriority.UseFont = False
        Me.cellGrossAmt.StylePriority.UseTextAlignment = False
        Me.cellGrossAmt.Text = "Gross"
        Me.cellGrossAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Location = New System.Drawing.Point(95, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell40.Location = New System.Drawing.Point(190, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell40.StylePriority.UseBorders = False
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell37.Location = New System.Drawing.Point(285, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell37.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTaxAmount, Me.XrTableCell32, Me.XrTableCell41, Me.XrTableCell38})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(380, 20)
        '
        'cellTaxAmount
        '
        Me.cellTaxAmount.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTaxAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxAmount.Location = New System.Drawing.Point(0, 0)
        Me.cellTaxAmount.Name = "cellTaxAmount"
        Me.cellTaxAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxAmount.Size = New System.Drawing.Size(95, 20)
        Me.cellTaxAmount.StylePriority.UseBorders = False
        Me.cellTaxAmount.StylePriority.UseFont = False
        Me.cellTaxAmount.StylePriority.UseTextAlignment = False
        Me.cellTaxAmount.Text = "Tax"
        Me.cellTaxAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Location = New System.Drawing.Point(95, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell41.Location = New System.Drawing.Point(190, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell38.Location = New System.Drawing.Point(285, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell38.Size = New System.Drawing.Size(95, 20)
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Location = New System.Drawing.Point(125, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(71, 20)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Text = "Exp.Date"
        '
        'cellDesc
        '
        Me.cellDesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDesc.Location = New System.Drawing.Point(196, 0)
        Me.cellDesc.Name = "cellDesc"
        Me.cellDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDesc.Size = New System.Drawing.Size(145, 20)
        Me.cellDesc.StylePriority.UseBorders = False
        Me.cellDesc.StylePriority.UseTextAlignment = False
        Me.cellDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RPrint4ISCHPlus
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 0)
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblFooter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTaxDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tblDetails As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSno As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBatchDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellExpDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFree As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDisc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDisAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTaxAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCusAdd4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCusCSTNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCusTinNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCusAdd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCusAdd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCusAdd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCusName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDelAdd4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDelAdd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDelAdd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDelAdd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTransport As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvoiceNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblInvDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLrNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLrDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents pbxClientLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStrAdd4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrAdd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrAdd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrAdd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrBrandName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCstNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTinNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPaymentMode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStrPhoneNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblstrEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFootStrName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblFooter1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAmtInWords As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTottAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotDisc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVatCst As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellROD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblQty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblTaxDetails As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTaxDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellGrossAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTaxAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDesc As DevExpress.XtraReports.UI.XRTableCell

End Class
