Partial Class RRendatro
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RRendatro))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellSize = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPurchasedUOMQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPPrice = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celgross = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.tblRHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGRNDt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInvAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGross = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCredits = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInvDt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGRNAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTaxAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUserName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPODt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDiff = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDebits = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDuedt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellRqNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellReqNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellReqDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPlanName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrtblsuppliercell = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSupplierAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSupplierName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellHeading = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtblStoreCell = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStoreAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrandName = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrRTFTerms = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrlblRemarks = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.tblResult = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTItems = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalQTY4Case = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTtax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNetTAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.tblPHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSign = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBaseMRP = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblRHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRTFTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblPHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 23
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable1.Size = New System.Drawing.Size(892, 23)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellPname, Me.CellSize, Me.cellQty, Me.cellPurchasedUOMQty, Me.cellMRP, Me.cellBaseMRP, Me.cellPPrice, Me.cellPTax, Me.celgross, Me.cellTax, Me.cellAmount})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(892, 23)
        '
        'cellSNo
        '
        Me.cellSNo.BorderColor = System.Drawing.Color.Black
        Me.cellSNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellSNo.BorderWidth = 1
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(40, 23)
        Me.cellSNo.StylePriority.UseBorderColor = False
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseBorderWidth = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.Text = "SNo"
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPname
        '
        Me.cellPname.CanGrow = False
        Me.cellPname.Location = New System.Drawing.Point(40, 0)
        Me.cellPname.Name = "cellPname"
        Me.cellPname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPname.Size = New System.Drawing.Size(235, 23)
        Me.cellPname.StylePriority.UseTextAlignment = False
        Me.cellPname.Text = "PName"
        Me.cellPname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellPname.WordWrap = False
        '
        'CellSize
        '
        Me.CellSize.Location = New System.Drawing.Point(275, 0)
        Me.CellSize.Name = "CellSize"
        Me.CellSize.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSize.Size = New System.Drawing.Size(60, 23)
        Me.CellSize.StylePriority.UseTextAlignment = False
        Me.CellSize.Text = "cellSize"
        Me.CellSize.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.CanGrow = False
        Me.cellQty.Location = New System.Drawing.Point(335, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(55, 23)
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.Text = "Qty"
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellQty.WordWrap = False
        '
        'cellPurchasedUOMQty
        '
        Me.cellPurchasedUOMQty.CanGrow = False
        Me.cellPurchasedUOMQty.Location = New System.Drawing.Point(390, 0)
        Me.cellPurchasedUOMQty.Name = "cellPurchasedUOMQty"
        Me.cellPurchasedUOMQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPurchasedUOMQty.Size = New System.Drawing.Size(55, 23)
        Me.cellPurchasedUOMQty.StylePriority.UseTextAlignment = False
        Me.cellPurchasedUOMQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellPurchasedUOMQty.WordWrap = False
        '
        'cellMRP
        '
        Me.cellMRP.CanGrow = False
        Me.cellMRP.Location = New System.Drawing.Point(445, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(60, 23)
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.Text = "MRP"
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMRP.WordWrap = False
        '
        'cellPPrice
        '
        Me.cellPPrice.Location = New System.Drawing.Point(565, 0)
        Me.cellPPrice.Name = "cellPPrice"
        Me.cellPPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPPrice.Size = New System.Drawing.Size(65, 23)
        Me.cellPPrice.StylePriority.UseTextAlignment = False
        Me.cellPPrice.Text = "PPrice"
        Me.cellPPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellPTax
        '
        Me.cellPTax.Location = New System.Drawing.Point(630, 0)
        Me.cellPTax.Name = "cellPTax"
        Me.cellPTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPTax.Size = New System.Drawing.Size(65, 23)
        Me.cellPTax.StylePriority.UseTextAlignment = False
        Me.cellPTax.Text = "PTax"
        Me.cellPTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celgross
        '
        Me.celgross.Location = New System.Drawing.Point(695, 0)
        Me.celgross.Name = "celgross"
        Me.celgross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celgross.Size = New System.Drawing.Size(65, 23)
        Me.celgross.StylePriority.UseTextAlignment = False
        Me.celgross.Text = "Gross"
        Me.celgross.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTax
        '
        Me.cellTax.Location = New System.Drawing.Point(760, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(52, 23)
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.Text = "Tax"
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmount.Location = New System.Drawing.Point(812, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(80, 23)
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.Text = "Amount"
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblRHeader, Me.tblHeader})
        Me.ReportHeader.Height = 221
        Me.ReportHeader.Name = "ReportHeader"
        '
        'tblRHeader
        '
        Me.tblRHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblRHeader.Location = New System.Drawing.Point(0, 83)
        Me.tblRHeader.Name = "tblRHeader"
        Me.tblRHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow10, Me.XrTableRow8})
        Me.tblRHeader.Size = New System.Drawing.Size(892, 138)
        Me.tblRHeader.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.cellSName, Me.XrTableCell6, Me.XrTableCell30, Me.cellGRNDt})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(892, 23)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(90, 23)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellSName
        '
        Me.cellSName.Location = New System.Drawing.Point(90, 0)
        Me.cellSName.Name = "cellSName"
        Me.cellSName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSName.Size = New System.Drawing.Size(579, 23)
        Me.cellSName.StylePriority.UseTextAlignment = False
        Me.cellSName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(669, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Location = New System.Drawing.Point(749, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(7, 23)
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = ":"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellGRNDt
        '
        Me.cellGRNDt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellGRNDt.Location = New System.Drawing.Point(756, 0)
        Me.cellGRNDt.Name = "cellGRNDt"
        Me.cellGRNDt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGRNDt.Size = New System.Drawing.Size(136, 23)
        Me.cellGRNDt.StylePriority.UseBorders = False
        Me.cellGRNDt.StylePriority.UseTextAlignment = False
        Me.cellGRNDt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell14, Me.cellInvAmt, Me.XrTableCell11, Me.XrTableCell24, Me.cellGross, Me.XrTableCell13, Me.XrTableCell7, Me.cellCredits, Me.XrTableCell15, Me.XrTableCell32, Me.cellInvDt})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(892, 23)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Inv Amt    "
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(80, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = ":"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellInvAmt
        '
        Me.cellInvAmt.BorderColor = System.Drawing.Color.White
        Me.cellInvAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellInvAmt.BorderWidth = 1
        Me.cellInvAmt.Location = New System.Drawing.Point(90, 0)
        Me.cellInvAmt.Name = "cellInvAmt"
        Me.cellInvAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellInvAmt.Size = New System.Drawing.Size(139, 23)
        Me.cellInvAmt.StylePriority.UseBorderColor = False
        Me.cellInvAmt.StylePriority.UseBorders = False
        Me.cellInvAmt.StylePriority.UseBorderWidth = False
        Me.cellInvAmt.StylePriority.UsePadding = False
        Me.cellInvAmt.StylePriority.UseTextAlignment = False
        Me.cellInvAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(229, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Gross  "
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Location = New System.Drawing.Point(309, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = ":"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellGross
        '
        Me.cellGross.BorderColor = System.Drawing.Color.White
        Me.cellGross.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellGross.BorderWidth = 1
        Me.cellGross.Location = New System.Drawing.Point(319, 0)
        Me.cellGross.Name = "cellGross"
        Me.cellGross.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellGross.Size = New System.Drawing.Size(139, 23)
        Me.cellGross.StylePriority.UseBorderColor = False
        Me.cellGross.StylePriority.UseBorders = False
        Me.cellGross.StylePriority.UseBorderWidth = False
        Me.cellGross.StylePriority.UsePadding = False
        Me.cellGross.StylePriority.UseTextAlignment = False
        Me.cellGross.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(458, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Credits "
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(518, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = ":"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCredits
        '
        Me.cellCredits.BorderColor = System.Drawing.Color.White
        Me.cellCredits.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCredits.BorderWidth = 1
        Me.cellCredits.Location = New System.Drawing.Point(528, 0)
        Me.cellCredits.Name = "cellCredits"
        Me.cellCredits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellCredits.Size = New System.Drawing.Size(140, 23)
        Me.cellCredits.StylePriority.UseBorderColor = False
        Me.cellCredits.StylePriority.UseBorders = False
        Me.cellCredits.StylePriority.UseBorderWidth = False
        Me.cellCredits.StylePriority.UsePadding = False
        Me.cellCredits.StylePriority.UseTextAlignment = False
        Me.cellCredits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(668, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "Inv No./Dt.  "
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Location = New System.Drawing.Point(748, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(8, 23)
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = ":"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellInvDt
        '
        Me.cellInvDt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellInvDt.Location = New System.Drawing.Point(756, 0)
        Me.cellInvDt.Name = "cellInvDt"
        Me.cellInvDt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvDt.Size = New System.Drawing.Size(136, 23)
        Me.cellInvDt.StylePriority.UseBorders = False
        Me.cellInvDt.StylePriority.UseTextAlignment = False
        Me.cellInvDt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell16, Me.cellGRNAmt, Me.XrTableCell19, Me.XrTableCell26, Me.cellTaxAmt, Me.XrTableCell21, Me.XrTableCell18, Me.cellUserName, Me.XrTableCell23, Me.XrTableCell38, Me.cellPODt})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(892, 23)
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(80, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = ":"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellGRNAmt
        '
        Me.cellGRNAmt.BorderColor = System.Drawing.Color.White
        Me.cellGRNAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellGRNAmt.BorderWidth = 1
        Me.cellGRNAmt.Location = New System.Drawing.Point(90, 0)
        Me.cellGRNAmt.Name = "cellGRNAmt"
        Me.cellGRNAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellGRNAmt.Size = New System.Drawing.Size(139, 23)
        Me.cellGRNAmt.StylePriority.UseBorderColor = False
        Me.cellGRNAmt.StylePriority.UseBorders = False
        Me.cellGRNAmt.StylePriority.UseBorderWidth = False
        Me.cellGRNAmt.StylePriority.UsePadding = False
        Me.cellGRNAmt.StylePriority.UseTextAlignment = False
        Me.cellGRNAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Location = New System.Drawing.Point(229, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Tax      "
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Location = New System.Drawing.Point(309, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = ":"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTaxAmt
        '
        Me.cellTaxAmt.BorderColor = System.Drawing.Color.White
        Me.cellTaxAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTaxAmt.BorderWidth = 1
        Me.cellTaxAmt.Location = New System.Drawing.Point(319, 0)
        Me.cellTaxAmt.Name = "cellTaxAmt"
        Me.cellTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellTaxAmt.Size = New System.Drawing.Size(139, 23)
        Me.cellTaxAmt.StylePriority.UseBorderColor = False
        Me.cellTaxAmt.StylePriority.UseBorders = False
        Me.cellTaxAmt.StylePriority.UseBorderWidth = False
        Me.cellTaxAmt.StylePriority.UsePadding = False
        Me.cellTaxAmt.StylePriority.UseTextAlignment = False
        Me.cellTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Location = New System.Drawing.Point(458, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "User"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Location = New System.Drawing.Point(518, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = ":"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellUserName
        '
        Me.cellUserName.BorderColor = System.Drawing.Color.White
        Me.cellUserName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellUserName.BorderWidth = 1
        Me.cellUserName.Location = New System.Drawing.Point(528, 0)
        Me.cellUserName.Name = "cellUserName"
        Me.cellUserName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellUserName.Size = New System.Drawing.Size(140, 23)
        Me.cellUserName.StylePriority.UseBorderColor = False
        Me.cellUserName.StylePriority.UseBorders = False
        Me.cellUserName.StylePriority.UseBorderWidth = False
        Me.cellUserName.StylePriority.UsePadding = False
        Me.cellUserName.StylePriority.UseTextAlignment = False
        Me.cellUserName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(668, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "PO No./Dt.   "
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Location = New System.Drawing.Point(748, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell38.Size = New System.Drawing.Size(8, 23)
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.Text = ":"
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPODt
        '
        Me.cellPODt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellPODt.Location = New System.Drawing.Point(756, 0)
        Me.cellPODt.Name = "cellPODt"
        Me.cellPODt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPODt.Size = New System.Drawing.Size(136, 23)
        Me.cellPODt.StylePriority.UseBorders = False
        Me.cellPODt.StylePriority.UseTextAlignment = False
        Me.cellPODt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell20, Me.cellDiff, Me.XrTableCell27, Me.XrTableCell28, Me.cellDebits, Me.XrTableCell29, Me.XrTableCell22, Me.cellPOTime, Me.XrTableCell31, Me.XrTableCell40, Me.cellDuedt})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(892, 23)
        Me.XrTableRow4.StylePriority.UseTextAlignment = False
        Me.XrTableRow4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = "Diff           "
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Location = New System.Drawing.Point(80, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell20.Text = ":"
        '
        'cellDiff
        '
        Me.cellDiff.BorderColor = System.Drawing.Color.White
        Me.cellDiff.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDiff.BorderWidth = 1
        Me.cellDiff.Location = New System.Drawing.Point(90, 0)
        Me.cellDiff.Name = "cellDiff"
        Me.cellDiff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellDiff.Size = New System.Drawing.Size(139, 23)
        Me.cellDiff.StylePriority.UseBorderColor = False
        Me.cellDiff.StylePriority.UseBorders = False
        Me.cellDiff.StylePriority.UseBorderWidth = False
        Me.cellDiff.StylePriority.UsePadding = False
        Me.cellDiff.StylePriority.UseTextAlignment = False
        Me.cellDiff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Location = New System.Drawing.Point(229, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Debits "
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Location = New System.Drawing.Point(309, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell28.Text = ":"
        '
        'cellDebits
        '
        Me.cellDebits.BorderColor = System.Drawing.Color.White
        Me.cellDebits.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDebits.BorderWidth = 1
        Me.cellDebits.Location = New System.Drawing.Point(319, 0)
        Me.cellDebits.Name = "cellDebits"
        Me.cellDebits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellDebits.Size = New System.Drawing.Size(139, 23)
        Me.cellDebits.StylePriority.UseBorderColor = False
        Me.cellDebits.StylePriority.UseBorders = False
        Me.cellDebits.StylePriority.UseBorderWidth = False
        Me.cellDebits.StylePriority.UsePadding = False
        Me.cellDebits.StylePriority.UseTextAlignment = False
        Me.cellDebits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Location = New System.Drawing.Point(458, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "Time"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Location = New System.Drawing.Point(518, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell22.Text = ":"
        '
        'cellPOTime
        '
        Me.cellPOTime.BorderColor = System.Drawing.Color.White
        Me.cellPOTime.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellPOTime.BorderWidth = 1
        Me.cellPOTime.Location = New System.Drawing.Point(528, 0)
        Me.cellPOTime.Name = "cellPOTime"
        Me.cellPOTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 71, 0, 0, 100.0!)
        Me.cellPOTime.Size = New System.Drawing.Size(140, 23)
        Me.cellPOTime.StylePriority.UseBorderColor = False
        Me.cellPOTime.StylePriority.UseBorders = False
        Me.cellPOTime.StylePriority.UseBorderWidth = False
        Me.cellPOTime.StylePriority.UsePadding = False
        Me.cellPOTime.StylePriority.UseTextAlignment = False
        Me.cellPOTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Location = New System.Drawing.Point(668, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.Text = "Due Dt.        "
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Location = New System.Drawing.Point(748, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(8, 23)
        Me.XrTableCell40.Text = ":"
        '
        'cellDuedt
        '
        Me.cellDuedt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDuedt.Location = New System.Drawing.Point(756, 0)
        Me.cellDuedt.Name = "cellDuedt"
        Me.cellDuedt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDuedt.Size = New System.Drawing.Size(136, 23)
        Me.cellDuedt.StylePriority.UseBorders = False
        Me.cellDuedt.StylePriority.UseTextAlignment = False
        Me.cellDuedt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellRqNo, Me.XrTableCell43, Me.cellReqNo, Me.XrTableCell45, Me.XrTableCell46, Me.cellReqDate, Me.XrTableCell48, Me.XrTableCell49, Me.cellPlanName, Me.XrTableCell52, Me.XrTableCell54, Me.XrTableCell55})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(892, 23)
        '
        'cellRqNo
        '
        Me.cellRqNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellRqNo.Location = New System.Drawing.Point(0, 0)
        Me.cellRqNo.Name = "cellRqNo"
        Me.cellRqNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRqNo.Size = New System.Drawing.Size(80, 23)
        Me.cellRqNo.StylePriority.UseBorders = False
        Me.cellRqNo.Text = "Request No"
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Location = New System.Drawing.Point(80, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell43.Text = ":"
        '
        'cellReqNo
        '
        Me.cellReqNo.Location = New System.Drawing.Point(90, 0)
        Me.cellReqNo.Name = "cellReqNo"
        Me.cellReqNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellReqNo.Size = New System.Drawing.Size(139, 23)
        Me.cellReqNo.StylePriority.UseTextAlignment = False
        Me.cellReqNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Location = New System.Drawing.Point(229, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell45.Text = "Request Date"
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Location = New System.Drawing.Point(309, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell46.Size = New System.Drawing.Size(9, 23)
        Me.XrTableCell46.Text = ":"
        '
        'cellReqDate
        '
        Me.cellReqDate.Location = New System.Drawing.Point(318, 0)
        Me.cellReqDate.Name = "cellReqDate"
        Me.cellReqDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellReqDate.Size = New System.Drawing.Size(140, 23)
        Me.cellReqDate.StylePriority.UseTextAlignment = False
        Me.cellReqDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Location = New System.Drawing.Point(458, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell48.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell48.Text = "Plan Name"
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Location = New System.Drawing.Point(518, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell49.Size = New System.Drawing.Size(10, 23)
        Me.XrTableCell49.Text = ":"
        '
        'cellPlanName
        '
        Me.cellPlanName.Location = New System.Drawing.Point(528, 0)
        Me.cellPlanName.Name = "cellPlanName"
        Me.cellPlanName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPlanName.Size = New System.Drawing.Size(140, 23)
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Location = New System.Drawing.Point(668, 0)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell52.Size = New System.Drawing.Size(80, 23)
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Location = New System.Drawing.Point(748, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell54.Size = New System.Drawing.Size(8, 23)
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell55.Location = New System.Drawing.Point(756, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell55.Size = New System.Drawing.Size(136, 23)
        Me.XrTableCell55.StylePriority.UseBorders = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(892, 23)
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell42.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(892, 23)
        Me.XrTableCell42.StylePriority.UseBorders = False
        '
        'tblHeader
        '
        Me.tblHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblHeader.Name = "tblHeader"
        Me.tblHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.tblHeader.Size = New System.Drawing.Size(892, 83)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrtblsuppliercell, Me.cellHeading, Me.xrtblStoreCell})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(892, 83)
        '
        'xrtblsuppliercell
        '
        Me.xrtblsuppliercell.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrtblsuppliercell.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSupplierAddress, Me.lblSupplierName})
        Me.xrtblsuppliercell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtblsuppliercell.Location = New System.Drawing.Point(0, 0)
        Me.xrtblsuppliercell.Name = "xrtblsuppliercell"
        Me.xrtblsuppliercell.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtblsuppliercell.Size = New System.Drawing.Size(345, 83)
        Me.xrtblsuppliercell.StylePriority.UseBorders = False
        Me.xrtblsuppliercell.StylePriority.UseFont = False
        '
        'lblSupplierAddress
        '
        Me.lblSupplierAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupplierAddress.BorderWidth = 0
        Me.lblSupplierAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupplierAddress.Location = New System.Drawing.Point(1, 21)
        Me.lblSupplierAddress.Multiline = True
        Me.lblSupplierAddress.Name = "lblSupplierAddress"
        Me.lblSupplierAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplierAddress.Size = New System.Drawing.Size(343, 60)
        Me.lblSupplierAddress.StylePriority.UseBorders = False
        Me.lblSupplierAddress.StylePriority.UseBorderWidth = False
        Me.lblSupplierAddress.StylePriority.UseFont = False
        '
        'lblSupplierName
        '
        Me.lblSupplierName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupplierName.BorderWidth = 0
        Me.lblSupplierName.Location = New System.Drawing.Point(1, 1)
        Me.lblSupplierName.Name = "lblSupplierName"
        Me.lblSupplierName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplierName.Size = New System.Drawing.Size(343, 20)
        Me.lblSupplierName.StylePriority.UseBorders = False
        Me.lblSupplierName.StylePriority.UseBorderWidth = False
        Me.lblSupplierName.StylePriority.UseTextAlignment = False
        Me.lblSupplierName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellHeading
        '
        Me.cellHeading.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHeading.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHeading.Location = New System.Drawing.Point(345, 0)
        Me.cellHeading.Name = "cellHeading"
        Me.cellHeading.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHeading.Size = New System.Drawing.Size(202, 83)
        Me.cellHeading.StylePriority.UseBorders = False
        Me.cellHeading.StylePriority.UseFont = False
        Me.cellHeading.StylePriority.UseTextAlignment = False
        Me.cellHeading.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrtblStoreCell
        '
        Me.xrtblStoreCell.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrtblStoreCell.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStoreAddress, Me.lblBrandName})
        Me.xrtblStoreCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtblStoreCell.Location = New System.Drawing.Point(547, 0)
        Me.xrtblStoreCell.Multiline = True
        Me.xrtblStoreCell.Name = "xrtblStoreCell"
        Me.xrtblStoreCell.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtblStoreCell.Size = New System.Drawing.Size(345, 83)
        Me.xrtblStoreCell.StylePriority.UseBorders = False
        Me.xrtblStoreCell.StylePriority.UseFont = False
        '
        'lblStoreAddress
        '
        Me.lblStoreAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAddress.BorderWidth = 0
        Me.lblStoreAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAddress.Location = New System.Drawing.Point(1, 21)
        Me.lblStoreAddress.Multiline = True
        Me.lblStoreAddress.Name = "lblStoreAddress"
        Me.lblStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAddress.Size = New System.Drawing.Size(343, 60)
        Me.lblStoreAddress.StylePriority.UseBorders = False
        Me.lblStoreAddress.StylePriority.UseBorderWidth = False
        Me.lblStoreAddress.StylePriority.UseFont = False
        '
        'lblBrandName
        '
        Me.lblBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBrandName.BorderWidth = 0
        Me.lblBrandName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrandName.Location = New System.Drawing.Point(1, 1)
        Me.lblBrandName.Name = "lblBrandName"
        Me.lblBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrandName.Size = New System.Drawing.Size(343, 20)
        Me.lblBrandName.StylePriority.UseBorders = False
        Me.lblBrandName.StylePriority.UseBorderWidth = False
        Me.lblBrandName.StylePriority.UseFont = False
        Me.lblBrandName.StylePriority.UseTextAlignment = False
        Me.lblBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel1, Me.XrlblRemarks, Me.XrRTFTerms, Me.lblSign})
        Me.ReportFooter.Height = 184
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrRTFTerms
        '
        Me.XrRTFTerms.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrRTFTerms.Location = New System.Drawing.Point(0, 50)
        Me.XrRTFTerms.Name = "XrRTFTerms"
        Me.XrRTFTerms.SerializableRtfString = resources.GetString("XrRTFTerms.SerializableRtfString")
        Me.XrRTFTerms.Size = New System.Drawing.Size(892, 42)
        Me.XrRTFTerms.StylePriority.UseBorders = False
        '
        'XrlblRemarks
        '
        Me.XrlblRemarks.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrlblRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrlblRemarks.Location = New System.Drawing.Point(0, 0)
        Me.XrlblRemarks.Name = "XrlblRemarks"
        Me.XrlblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrlblRemarks.Size = New System.Drawing.Size(892, 50)
        Me.XrlblRemarks.StylePriority.UseBorders = False
        Me.XrlblRemarks.StylePriority.UseFont = False
        Me.XrlblRemarks.StylePriority.UseTextAlignment = False
        Me.XrlblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblResult})
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooter1.Height = 23
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'tblResult
        '
        Me.tblResult.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblResult.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblResult.Location = New System.Drawing.Point(0, 0)
        Me.tblResult.Name = "tblResult"
        Me.tblResult.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.tblResult.Size = New System.Drawing.Size(892, 23)
        Me.tblResult.StylePriority.UseBorders = False
        Me.tblResult.StylePriority.UseFont = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.cellTItems, Me.XrTableCell53, Me.cellTotalQty, Me.cellTotalQTY4Case, Me.cellTAmt, Me.cellTtax, Me.cellNetTAmt})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(892, 23)
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell51.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell51.Size = New System.Drawing.Size(75, 23)
        Me.XrTableCell51.StylePriority.UseBorders = False
        Me.XrTableCell51.StylePriority.UseTextAlignment = False
        Me.XrTableCell51.Text = "TItems : "
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTItems
        '
        Me.cellTItems.Location = New System.Drawing.Point(75, 0)
        Me.cellTItems.Name = "cellTItems"
        Me.cellTItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTItems.Size = New System.Drawing.Size(130, 23)
        Me.cellTItems.StylePriority.UseTextAlignment = False
        Me.cellTItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Location = New System.Drawing.Point(205, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell53.Size = New System.Drawing.Size(130, 23)
        Me.XrTableCell53.StylePriority.UseTextAlignment = False
        Me.XrTableCell53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQty
        '
        Me.cellTotalQty.CanGrow = False
        Me.cellTotalQty.Location = New System.Drawing.Point(335, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(55, 23)
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellTotalQty.WordWrap = False
        '
        'cellTotalQTY4Case
        '
        Me.cellTotalQTY4Case.Location = New System.Drawing.Point(390, 0)
        Me.cellTotalQTY4Case.Name = "cellTotalQTY4Case"
        Me.cellTotalQTY4Case.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQTY4Case.Size = New System.Drawing.Size(55, 23)
        Me.cellTotalQTY4Case.StylePriority.UseTextAlignment = False
        Me.cellTotalQTY4Case.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTAmt
        '
        Me.cellTAmt.Location = New System.Drawing.Point(445, 0)
        Me.cellTAmt.Name = "cellTAmt"
        Me.cellTAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTAmt.Size = New System.Drawing.Size(315, 23)
        Me.cellTAmt.StylePriority.UseTextAlignment = False
        Me.cellTAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTtax
        '
        Me.cellTtax.Location = New System.Drawing.Point(760, 0)
        Me.cellTtax.Name = "cellTtax"
        Me.cellTtax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTtax.Size = New System.Drawing.Size(52, 23)
        Me.cellTtax.StylePriority.UseTextAlignment = False
        Me.cellTtax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellNetTAmt
        '
        Me.cellNetTAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
        Me.cellNetTAmt.Location = New System.Drawing.Point(812, 0)
        Me.cellNetTAmt.Name = "cellNetTAmt"
        Me.cellNetTAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNetTAmt.Size = New System.Drawing.Size(80, 23)
        Me.cellNetTAmt.StylePriority.UseBorders = False
        Me.cellNetTAmt.StylePriority.UseTextAlignment = False
        Me.cellNetTAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblPHeader})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'tblPHeader
        '
        Me.tblPHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPHeader.Location = New System.Drawing.Point(0, 0)
        Me.tblPHeader.Name = "tblPHeader"
        Me.tblPHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.tblPHeader.Size = New System.Drawing.Size(892, 23)
        Me.tblPHeader.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell33, Me.XrTableCell10, Me.XrTableCell34, Me.XrTableCell41, Me.XrTableCell35, Me.XrTableCell3, Me.XrTableCell8, Me.XrTableCell37, Me.XrTableCell36, Me.XrTableCell39, Me.XrTableCell4})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(892, 23)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(40, 23)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "S.No."
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell33.Location = New System.Drawing.Point(40, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(235, 23)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = "ProductName"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell10.Location = New System.Drawing.Point(275, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Size"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell34.Location = New System.Drawing.Point(335, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(55, 23)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "Bottle"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell41.Location = New System.Drawing.Point(390, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(55, 23)
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.Text = "Case"
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell35.Location = New System.Drawing.Point(445, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell35.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        Me.XrTableCell35.Text = "MRP"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell8.Location = New System.Drawing.Point(565, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(65, 23)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "PPrice"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell37.Location = New System.Drawing.Point(630, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell37.Size = New System.Drawing.Size(65, 23)
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.Text = "PTax"
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell36.Location = New System.Drawing.Point(695, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(65, 23)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.Text = "Gross"
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell39.Location = New System.Drawing.Point(760, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(52, 23)
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        Me.XrTableCell39.Text = "Tax"
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Location = New System.Drawing.Point(812, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(80, 23)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Amount"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel8.Location = New System.Drawing.Point(0, 92)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(225, 33)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Prepared by,"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSign
        '
        Me.lblSign.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblSign.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSign.Location = New System.Drawing.Point(708, 92)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSign.Size = New System.Drawing.Size(184, 33)
        Me.lblSign.StylePriority.UseBorders = False
        Me.lblSign.StylePriority.UseFont = False
        Me.lblSign.StylePriority.UseTextAlignment = False
        Me.lblSign.Text = "Store Keeper/Authorised Officer"
        Me.lblSign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel1.Location = New System.Drawing.Point(0, 125)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(892, 58)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell3.Location = New System.Drawing.Point(505, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(60, 23)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "BaseMRP"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellBaseMRP
        '
        Me.cellBaseMRP.Location = New System.Drawing.Point(505, 0)
        Me.cellBaseMRP.Name = "cellBaseMRP"
        Me.cellBaseMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBaseMRP.Size = New System.Drawing.Size(60, 23)
        Me.cellBaseMRP.StylePriority.UseTextAlignment = False
        Me.cellBaseMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RRendatro
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter, Me.GroupFooter1, Me.GroupHeader1})
        Me.DrawGrid = False
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(25, 8, 55, 55)
        Me.PageHeight = 1268
        Me.PageWidth = 929
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Extra
        Me.Version = "8.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblRHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRTFTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblPHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
