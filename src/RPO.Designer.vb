Imports DevExpress.XtraReports.UI
Partial Class RPO
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPO))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand
        Me.TblField = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnit = New DevExpress.XtraReports.UI.XRTableCell
        Me.celldesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellFree = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellDetails = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.lblXQTY = New DevExpress.XtraReports.UI.XRLabel
        Me.lblQuantity = New DevExpress.XtraReports.UI.XRLabel
        Me.lblQtyCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSubTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellsubTot = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellVat = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotVAt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTot = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTotItems = New DevExpress.XtraReports.UI.XRLabel
        Me.lblItems = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellNote = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellFoot = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblsName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPreparedBy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCheckedBy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblchecked = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPrepare = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.TblCaption = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPNameCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnitCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellUDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQtyCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellFreeCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celllblMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPONo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPodate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPoTerms = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellBookedBy = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.Cellsup = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSupName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSupAddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSupAddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellsupcode = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellPNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDLNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTINNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCSTNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellHeader = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTinNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCstNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDLNUmber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPhoneNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.CellTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.TblField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCaption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 2
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupFooter1, Me.ReportFooter})
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TblField})
        Me.Detail1.Height = 20
        Me.Detail1.Name = "Detail1"
        '
        'TblField
        '
        Me.TblField.BorderColor = System.Drawing.Color.Black
        Me.TblField.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblField.Location = New System.Drawing.Point(0, 0)
        Me.TblField.Name = "TblField"
        Me.TblField.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.TblField.Size = New System.Drawing.Size(705, 20)
        Me.TblField.StylePriority.UseBorderColor = False
        Me.TblField.StylePriority.UseFont = False
        Me.TblField.StylePriority.UseTextAlignment = False
        Me.TblField.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellPName, Me.cellUnit, Me.celldesc, Me.cellQty, Me.cellFree, Me.cellMRP, Me.cellRate, Me.cellTax, Me.cellAmt})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(705, 20)
        '
        'cellSNo
        '
        Me.cellSNo.BorderColor = System.Drawing.Color.Black
        Me.cellSNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSNo.BorderWidth = 1
        Me.cellSNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(33, 20)
        Me.cellSNo.StylePriority.UseBorderColor = False
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseBorderWidth = False
        Me.cellSNo.StylePriority.UseFont = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellPName
        '
        Me.cellPName.BorderColor = System.Drawing.Color.Black
        Me.cellPName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPName.BorderWidth = 1
        Me.cellPName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellPName.Location = New System.Drawing.Point(33, 0)
        Me.cellPName.Name = "cellPName"
        Me.cellPName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPName.Size = New System.Drawing.Size(193, 20)
        Me.cellPName.StylePriority.UseBorderColor = False
        Me.cellPName.StylePriority.UseBorders = False
        Me.cellPName.StylePriority.UseBorderWidth = False
        Me.cellPName.StylePriority.UseFont = False
        Me.cellPName.StylePriority.UseTextAlignment = False
        Me.cellPName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellUnit
        '
        Me.cellUnit.BorderColor = System.Drawing.Color.Black
        Me.cellUnit.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUnit.BorderWidth = 1
        Me.cellUnit.Location = New System.Drawing.Point(226, 0)
        Me.cellUnit.Name = "cellUnit"
        Me.cellUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnit.Size = New System.Drawing.Size(30, 20)
        Me.cellUnit.StylePriority.UseBorderColor = False
        Me.cellUnit.StylePriority.UseBorders = False
        Me.cellUnit.StylePriority.UseBorderWidth = False
        Me.cellUnit.StylePriority.UseTextAlignment = False
        Me.cellUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celldesc
        '
        Me.celldesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celldesc.Location = New System.Drawing.Point(256, 0)
        Me.celldesc.Name = "celldesc"
        Me.celldesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celldesc.Size = New System.Drawing.Size(45, 20)
        Me.celldesc.StylePriority.UseBorders = False
        Me.celldesc.StylePriority.UseTextAlignment = False
        Me.celldesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.BorderColor = System.Drawing.Color.Black
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.BorderWidth = 1
        Me.cellQty.Location = New System.Drawing.Point(301, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(42, 20)
        Me.cellQty.StylePriority.UseBorderColor = False
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseBorderWidth = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellFree
        '
        Me.cellFree.BorderColor = System.Drawing.Color.Black
        Me.cellFree.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellFree.BorderWidth = 1
        Me.cellFree.Location = New System.Drawing.Point(343, 0)
        Me.cellFree.Name = "cellFree"
        Me.cellFree.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFree.Size = New System.Drawing.Size(62, 20)
        Me.cellFree.StylePriority.UseBorderColor = False
        Me.cellFree.StylePriority.UseBorders = False
        Me.cellFree.StylePriority.UseBorderWidth = False
        Me.cellFree.StylePriority.UseTextAlignment = False
        Me.cellFree.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellMRP
        '
        Me.cellMRP.BorderColor = System.Drawing.Color.Black
        Me.cellMRP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.BorderWidth = 1
        Me.cellMRP.Location = New System.Drawing.Point(405, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(52, 20)
        Me.cellMRP.StylePriority.UseBorderColor = False
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseBorderWidth = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.BorderColor = System.Drawing.Color.Black
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.BorderWidth = 1
        Me.cellRate.Location = New System.Drawing.Point(457, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(78, 20)
        Me.cellRate.StylePriority.UseBorderColor = False
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseBorderWidth = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTax
        '
        Me.cellTax.BorderColor = System.Drawing.Color.Black
        Me.cellTax.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTax.BorderWidth = 1
        Me.cellTax.Location = New System.Drawing.Point(535, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(65, 20)
        Me.cellTax.StylePriority.UseBorderColor = False
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseBorderWidth = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellAmt
        '
        Me.cellAmt.BorderColor = System.Drawing.Color.Black
        Me.cellAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmt.BorderWidth = 1
        Me.cellAmt.Location = New System.Drawing.Point(600, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(105, 20)
        Me.cellAmt.StylePriority.UseBorderColor = False
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseBorderWidth = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.GroupFooter1.Height = 75
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable8.Size = New System.Drawing.Size(705, 75)
        '
        'XrTableRow19
        '
        Me.XrTableRow19.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDetails})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(705, 75)
        Me.XrTableRow19.StylePriority.UseBorderColor = False
        '
        'CellDetails
        '
        Me.CellDetails.BorderColor = System.Drawing.Color.Black
        Me.CellDetails.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDetails.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAmtInWords, Me.lblXQTY, Me.lblQuantity, Me.lblQtyCaption, Me.XrTable7, Me.lblTotItems, Me.lblItems})
        Me.CellDetails.Location = New System.Drawing.Point(0, 0)
        Me.CellDetails.Name = "CellDetails"
        Me.CellDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDetails.Size = New System.Drawing.Size(705, 75)
        Me.CellDetails.StylePriority.UseBorderColor = False
        Me.CellDetails.StylePriority.UseBorders = False
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtInWords.Location = New System.Drawing.Point(5, 35)
        Me.lblAmtInWords.Multiline = True
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(512, 18)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblXQTY
        '
        Me.lblXQTY.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblXQTY.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblXQTY.Location = New System.Drawing.Point(500, 8)
        Me.lblXQTY.Name = "lblXQTY"
        Me.lblXQTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblXQTY.Size = New System.Drawing.Size(25, 17)
        Me.lblXQTY.StylePriority.UseBorders = False
        Me.lblXQTY.StylePriority.UseFont = False
        Me.lblXQTY.StylePriority.UseTextAlignment = False
        Me.lblXQTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblQuantity
        '
        Me.lblQuantity.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblQuantity.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblQuantity.Location = New System.Drawing.Point(334, 0)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQuantity.Size = New System.Drawing.Size(56, 20)
        Me.lblQuantity.StylePriority.UseBorders = False
        Me.lblQuantity.StylePriority.UseFont = False
        Me.lblQuantity.StylePriority.UseTextAlignment = False
        Me.lblQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblQtyCaption
        '
        Me.lblQtyCaption.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblQtyCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtyCaption.Location = New System.Drawing.Point(293, 0)
        Me.lblQtyCaption.Name = "lblQtyCaption"
        Me.lblQtyCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQtyCaption.Size = New System.Drawing.Size(40, 20)
        Me.lblQtyCaption.StylePriority.UseBorders = False
        Me.lblQtyCaption.StylePriority.UseFont = False
        Me.lblQtyCaption.StylePriority.UseTextAlignment = False
        Me.lblQtyCaption.Text = "Qty"
        Me.lblQtyCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable7
        '
        Me.XrTable7.BorderColor = System.Drawing.Color.Black
        Me.XrTable7.Location = New System.Drawing.Point(535, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow22, Me.XrTableRow23})
        Me.XrTable7.Size = New System.Drawing.Size(170, 75)
        Me.XrTable7.StylePriority.UseBorderColor = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSubTotal, Me.CellsubTot})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(170, 25)
        '
        'cellSubTotal
        '
        Me.cellSubTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellSubTotal.Location = New System.Drawing.Point(0, 0)
        Me.cellSubTotal.Name = "cellSubTotal"
        Me.cellSubTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubTotal.Size = New System.Drawing.Size(66, 25)
        Me.cellSubTotal.StylePriority.UseFont = False
        Me.cellSubTotal.StylePriority.UseTextAlignment = False
        Me.cellSubTotal.Text = "SubTotal"
        Me.cellSubTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellsubTot
        '
        Me.CellsubTot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellsubTot.Location = New System.Drawing.Point(66, 0)
        Me.CellsubTot.Name = "CellsubTot"
        Me.CellsubTot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellsubTot.Size = New System.Drawing.Size(104, 25)
        Me.CellsubTot.StylePriority.UseFont = False
        Me.CellsubTot.StylePriority.UseTextAlignment = False
        Me.CellsubTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellVat, Me.CellTotVAt})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(170, 25)
        '
        'CellVat
        '
        Me.CellVat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CellVat.Location = New System.Drawing.Point(0, 0)
        Me.CellVat.Name = "CellVat"
        Me.CellVat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellVat.Size = New System.Drawing.Size(66, 25)
        Me.CellVat.StylePriority.UseFont = False
        Me.CellVat.StylePriority.UseTextAlignment = False
        Me.CellVat.Text = "Vat Input"
        Me.CellVat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTotVAt
        '
        Me.CellTotVAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotVAt.Location = New System.Drawing.Point(66, 0)
        Me.CellTotVAt.Name = "CellTotVAt"
        Me.CellTotVAt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotVAt.Size = New System.Drawing.Size(104, 25)
        Me.CellTotVAt.StylePriority.UseFont = False
        Me.CellTotVAt.StylePriority.UseTextAlignment = False
        Me.CellTotVAt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTot, Me.cellTotAmt})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(170, 25)
        '
        'cellTot
        '
        Me.cellTot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTot.Location = New System.Drawing.Point(0, 0)
        Me.cellTot.Name = "cellTot"
        Me.cellTot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTot.Size = New System.Drawing.Size(66, 25)
        Me.cellTot.StylePriority.UseFont = False
        Me.cellTot.StylePriority.UseTextAlignment = False
        Me.cellTot.Text = "Total"
        Me.cellTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotAmt
        '
        Me.cellTotAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotAmt.Location = New System.Drawing.Point(66, 0)
        Me.cellTotAmt.Name = "cellTotAmt"
        Me.cellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmt.Size = New System.Drawing.Size(104, 25)
        Me.cellTotAmt.StylePriority.UseFont = False
        Me.cellTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTotItems
        '
        Me.lblTotItems.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTotItems.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblTotItems.Location = New System.Drawing.Point(235, 0)
        Me.lblTotItems.Name = "lblTotItems"
        Me.lblTotItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotItems.Size = New System.Drawing.Size(44, 20)
        Me.lblTotItems.StylePriority.UseBorders = False
        Me.lblTotItems.StylePriority.UseFont = False
        Me.lblTotItems.StylePriority.UseTextAlignment = False
        Me.lblTotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblItems
        '
        Me.lblItems.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblItems.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItems.Location = New System.Drawing.Point(192, 0)
        Me.lblItems.Name = "lblItems"
        Me.lblItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblItems.Size = New System.Drawing.Size(42, 20)
        Me.lblItems.StylePriority.UseBorders = False
        Me.lblItems.StylePriority.UseFont = False
        Me.lblItems.StylePriority.UseTextAlignment = False
        Me.lblItems.Text = "Items "
        Me.lblItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10, Me.XrTable9})
        Me.ReportFooter.Height = 155
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable10
        '
        Me.XrTable10.Location = New System.Drawing.Point(0, 0)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21})
        Me.XrTable10.Size = New System.Drawing.Size(705, 83)
        '
        'XrTableRow21
        '
        Me.XrTableRow21.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellNote})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(705, 83)
        Me.XrTableRow21.StylePriority.UseBorderColor = False
        '
        'CellNote
        '
        Me.CellNote.BorderColor = System.Drawing.Color.Black
        Me.CellNote.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellNote.Location = New System.Drawing.Point(0, 0)
        Me.CellNote.Multiline = True
        Me.CellNote.Name = "CellNote"
        Me.CellNote.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellNote.Size = New System.Drawing.Size(705, 83)
        Me.CellNote.StylePriority.UseBorderColor = False
        Me.CellNote.StylePriority.UseBorders = False
        Me.CellNote.StylePriority.UseFont = False
        Me.CellNote.Text = "  "
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 83)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTable9.Size = New System.Drawing.Size(705, 72)
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellFoot})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(705, 72)
        '
        'cellFoot
        '
        Me.cellFoot.BorderColor = System.Drawing.Color.Black
        Me.cellFoot.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellFoot.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.lblsName, Me.XrLabel5, Me.lblPreparedBy, Me.lblCheckedBy, Me.lblchecked, Me.lblPrepare})
        Me.cellFoot.Location = New System.Drawing.Point(0, 0)
        Me.cellFoot.Name = "cellFoot"
        Me.cellFoot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFoot.Size = New System.Drawing.Size(705, 72)
        Me.cellFoot.StylePriority.UseBorderColor = False
        Me.cellFoot.StylePriority.UseBorders = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel7.Location = New System.Drawing.Point(508, 42)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(130, 25)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Authorised Signature"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblsName
        '
        Me.lblsName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblsName.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblsName.Location = New System.Drawing.Point(500, 0)
        Me.lblsName.Name = "lblsName"
        Me.lblsName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblsName.Size = New System.Drawing.Size(192, 17)
        Me.lblsName.StylePriority.UseBorders = False
        Me.lblsName.StylePriority.UseFont = False
        Me.lblsName.StylePriority.UseTextAlignment = False
        Me.lblsName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel5.Location = New System.Drawing.Point(475, 0)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(22, 17)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "For"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPreparedBy
        '
        Me.lblPreparedBy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPreparedBy.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblPreparedBy.Location = New System.Drawing.Point(83, 0)
        Me.lblPreparedBy.Name = "lblPreparedBy"
        Me.lblPreparedBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPreparedBy.Size = New System.Drawing.Size(100, 17)
        Me.lblPreparedBy.StylePriority.UseBorders = False
        Me.lblPreparedBy.StylePriority.UseFont = False
        Me.lblPreparedBy.StylePriority.UseTextAlignment = False
        Me.lblPreparedBy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCheckedBy
        '
        Me.lblCheckedBy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCheckedBy.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblCheckedBy.Location = New System.Drawing.Point(83, 42)
        Me.lblCheckedBy.Name = "lblCheckedBy"
        Me.lblCheckedBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCheckedBy.Size = New System.Drawing.Size(100, 17)
        Me.lblCheckedBy.StylePriority.UseBorders = False
        Me.lblCheckedBy.StylePriority.UseFont = False
        Me.lblCheckedBy.StylePriority.UseTextAlignment = False
        Me.lblCheckedBy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblchecked
        '
        Me.lblchecked.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblchecked.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblchecked.Location = New System.Drawing.Point(8, 42)
        Me.lblchecked.Name = "lblchecked"
        Me.lblchecked.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblchecked.Size = New System.Drawing.Size(75, 17)
        Me.lblchecked.StylePriority.UseBorders = False
        Me.lblchecked.StylePriority.UseFont = False
        Me.lblchecked.StylePriority.UseTextAlignment = False
        Me.lblchecked.Text = "Checked By:"
        Me.lblchecked.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPrepare
        '
        Me.lblPrepare.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPrepare.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblPrepare.Location = New System.Drawing.Point(8, 0)
        Me.lblPrepare.Name = "lblPrepare"
        Me.lblPrepare.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrepare.Size = New System.Drawing.Size(75, 17)
        Me.lblPrepare.StylePriority.UseBorders = False
        Me.lblPrepare.StylePriority.UseFont = False
        Me.lblPrepare.StylePriority.UseTextAlignment = False
        Me.lblPrepare.Text = "Prepared By:"
        Me.lblPrepare.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TblCaption})
        Me.GroupHeader1.Height = 25
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'TblCaption
        '
        Me.TblCaption.BorderColor = System.Drawing.Color.Black
        Me.TblCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblCaption.Location = New System.Drawing.Point(0, 0)
        Me.TblCaption.Name = "TblCaption"
        Me.TblCaption.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.TblCaption.Size = New System.Drawing.Size(705, 25)
        Me.TblCaption.StylePriority.UseBorderColor = False
        Me.TblCaption.StylePriority.UseFont = False
        Me.TblCaption.StylePriority.UseTextAlignment = False
        Me.TblCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.cellPNameCaption, Me.cellUnitCaption, Me.CellUDesc, Me.cellQtyCaption, Me.cellFreeCaption, Me.celllblMRP, Me.XrTableCell3, Me.XrTableCell9, Me.XrTableCell11})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(705, 25)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.BorderWidth = 1
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(33, 25)
        Me.XrTableCell1.StylePriority.UseBorderColor = False
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseBorderWidth = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "SNo"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellPNameCaption
        '
        Me.cellPNameCaption.BorderColor = System.Drawing.Color.Black
        Me.cellPNameCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPNameCaption.BorderWidth = 1
        Me.cellPNameCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellPNameCaption.Location = New System.Drawing.Point(33, 0)
        Me.cellPNameCaption.Name = "cellPNameCaption"
        Me.cellPNameCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPNameCaption.Size = New System.Drawing.Size(193, 25)
        Me.cellPNameCaption.StylePriority.UseBorderColor = False
        Me.cellPNameCaption.StylePriority.UseBorders = False
        Me.cellPNameCaption.StylePriority.UseBorderWidth = False
        Me.cellPNameCaption.StylePriority.UseFont = False
        Me.cellPNameCaption.Text = "Particulars"
        '
        'cellUnitCaption
        '
        Me.cellUnitCaption.BorderColor = System.Drawing.Color.Black
        Me.cellUnitCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUnitCaption.BorderWidth = 1
        Me.cellUnitCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnitCaption.Location = New System.Drawing.Point(226, 0)
        Me.cellUnitCaption.Name = "cellUnitCaption"
        Me.cellUnitCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitCaption.Size = New System.Drawing.Size(30, 25)
        Me.cellUnitCaption.StylePriority.UseBorderColor = False
        Me.cellUnitCaption.StylePriority.UseBorders = False
        Me.cellUnitCaption.StylePriority.UseBorderWidth = False
        Me.cellUnitCaption.StylePriority.UseFont = False
        Me.cellUnitCaption.Text = "Unit"
        '
        'CellUDesc
        '
        Me.CellUDesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellUDesc.Location = New System.Drawing.Point(256, 0)
        Me.CellUDesc.Name = "CellUDesc"
        Me.CellUDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellUDesc.Size = New System.Drawing.Size(45, 25)
        Me.CellUDesc.StylePriority.UseBorders = False
        Me.CellUDesc.Text = "Desc"
        '
        'cellQtyCaption
        '
        Me.cellQtyCaption.BorderColor = System.Drawing.Color.Black
        Me.cellQtyCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQtyCaption.BorderWidth = 1
        Me.cellQtyCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQtyCaption.Location = New System.Drawing.Point(301, 0)
        Me.cellQtyCaption.Name = "cellQtyCaption"
        Me.cellQtyCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQtyCaption.Size = New System.Drawing.Size(42, 25)
        Me.cellQtyCaption.StylePriority.UseBorderColor = False
        Me.cellQtyCaption.StylePriority.UseBorders = False
        Me.cellQtyCaption.StylePriority.UseBorderWidth = False
        Me.cellQtyCaption.StylePriority.UseFont = False
        Me.cellQtyCaption.Text = "Qty"
        '
        'cellFreeCaption
        '
        Me.cellFreeCaption.BorderColor = System.Drawing.Color.Black
        Me.cellFreeCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellFreeCaption.BorderWidth = 1
        Me.cellFreeCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellFreeCaption.Location = New System.Drawing.Point(343, 0)
        Me.cellFreeCaption.Name = "cellFreeCaption"
        Me.cellFreeCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFreeCaption.Size = New System.Drawing.Size(62, 25)
        Me.cellFreeCaption.StylePriority.UseBorderColor = False
        Me.cellFreeCaption.StylePriority.UseBorders = False
        Me.cellFreeCaption.StylePriority.UseBorderWidth = False
        Me.cellFreeCaption.StylePriority.UseFont = False
        Me.cellFreeCaption.Text = "Free/Dis"
        '
        'celllblMRP
        '
        Me.celllblMRP.BorderColor = System.Drawing.Color.Black
        Me.celllblMRP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celllblMRP.BorderWidth = 1
        Me.celllblMRP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celllblMRP.Location = New System.Drawing.Point(405, 0)
        Me.celllblMRP.Name = "celllblMRP"
        Me.celllblMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celllblMRP.Size = New System.Drawing.Size(52, 25)
        Me.celllblMRP.StylePriority.UseBorderColor = False
        Me.celllblMRP.StylePriority.UseBorders = False
        Me.celllblMRP.StylePriority.UseBorderWidth = False
        Me.celllblMRP.StylePriority.UseFont = False
        Me.celllblMRP.Text = "MRP"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.BorderWidth = 1
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(457, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(78, 25)
        Me.XrTableCell3.StylePriority.UseBorderColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseBorderWidth = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "Rate"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.BorderWidth = 1
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(535, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell9.StylePriority.UseBorderColor = False
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseBorderWidth = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "Tax"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.BorderWidth = 1
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(600, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(105, 25)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseBorderWidth = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "Amount"
        '
        'ReportHeader
        '
        Me.ReportHeader.BorderColor = System.Drawing.Color.Black
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable11, Me.XrTable3, Me.CellTitle})
        Me.ReportHeader.Height = 304
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderColor = False
        '
        'XrTable5
        '
        Me.XrTable5.BorderColor = System.Drawing.Color.Black
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable5.Location = New System.Drawing.Point(458, 150)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16})
        Me.XrTable5.Size = New System.Drawing.Size(247, 154)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.CellPONo})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(247, 21)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(78, 21)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Po.No/Date"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellPONo
        '
        Me.CellPONo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellPONo.Location = New System.Drawing.Point(78, 0)
        Me.CellPONo.Name = "CellPONo"
        Me.CellPONo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPONo.Size = New System.Drawing.Size(169, 21)
        Me.CellPONo.StylePriority.UseBorders = False
        Me.CellPONo.StylePriority.UseTextAlignment = False
        Me.CellPONo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.CellPodate})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(247, 21)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(78, 21)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "PO Valid Till"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellPodate
        '
        Me.CellPodate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellPodate.Location = New System.Drawing.Point(78, 0)
        Me.CellPodate.Name = "CellPodate"
        Me.CellPodate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPodate.Size = New System.Drawing.Size(169, 21)
        Me.CellPodate.StylePriority.UseBorders = False
        Me.CellPodate.StylePriority.UseTextAlignment = False
        Me.CellPodate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.cellPoTerms})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(247, 48)
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(78, 48)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Order Type"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPoTerms
        '
        Me.cellPoTerms.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPoTerms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPoTerms.Location = New System.Drawing.Point(78, 0)
        Me.cellPoTerms.Name = "cellPoTerms"
        Me.cellPoTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPoTerms.Size = New System.Drawing.Size(169, 48)
        Me.cellPoTerms.StylePriority.UseBorders = False
        Me.cellPoTerms.StylePriority.UseFont = False
        Me.cellPoTerms.StylePriority.UseTextAlignment = False
        Me.cellPoTerms.Text = " Normal /Planned /UnPlanned"
        Me.cellPoTerms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.CellBookedBy})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(247, 64)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(78, 64)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Dely Mode"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellBookedBy
        '
        Me.CellBookedBy.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellBookedBy.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel1})
        Me.CellBookedBy.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellBookedBy.Location = New System.Drawing.Point(78, 0)
        Me.CellBookedBy.Name = "CellBookedBy"
        Me.CellBookedBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBookedBy.Size = New System.Drawing.Size(169, 64)
        Me.CellBookedBy.StylePriority.UseBorders = False
        Me.CellBookedBy.StylePriority.UseFont = False
        Me.CellBookedBy.StylePriority.UseTextAlignment = False
        Me.CellBookedBy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Location = New System.Drawing.Point(7, 33)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(100, 17)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.Text = "/Cargo /Others"
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Location = New System.Drawing.Point(7, 8)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(143, 16)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.Text = "Travels /Transport /Courier"
        '
        'XrTable11
        '
        Me.XrTable11.BorderColor = System.Drawing.Color.Black
        Me.XrTable11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Location = New System.Drawing.Point(0, 150)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow24, Me.XrTableRow25, Me.XrTableRow10, Me.XrTableRow26, Me.XrTableRow11, Me.XrTableRow28, Me.XrTableRow30})
        Me.XrTable11.Size = New System.Drawing.Size(458, 150)
        Me.XrTable11.StylePriority.UseBorderColor = False
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Cellsup})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(458, 17)
        '
        'Cellsup
        '
        Me.Cellsup.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Cellsup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cellsup.Location = New System.Drawing.Point(0, 0)
        Me.Cellsup.Name = "Cellsup"
        Me.Cellsup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Cellsup.Size = New System.Drawing.Size(458, 17)
        Me.Cellsup.StylePriority.UseBorders = False
        Me.Cellsup.StylePriority.UseFont = False
        Me.Cellsup.StylePriority.UseTextAlignment = False
        Me.Cellsup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupName})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(458, 19)
        '
        'cellSupName
        '
        Me.cellSupName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSupName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupName.Location = New System.Drawing.Point(0, 0)
        Me.cellSupName.Name = "cellSupName"
        Me.cellSupName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupName.Size = New System.Drawing.Size(458, 19)
        Me.cellSupName.StylePriority.UseBorders = False
        Me.cellSupName.StylePriority.UseFont = False
        Me.cellSupName.StylePriority.UseTextAlignment = False
        Me.cellSupName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupAddress1})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(458, 20)
        '
        'cellSupAddress1
        '
        Me.cellSupAddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSupAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSupAddress1.Location = New System.Drawing.Point(0, 0)
        Me.cellSupAddress1.Name = "cellSupAddress1"
        Me.cellSupAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupAddress1.Size = New System.Drawing.Size(458, 20)
        Me.cellSupAddress1.StylePriority.UseBorders = False
        Me.cellSupAddress1.StylePriority.UseFont = False
        Me.cellSupAddress1.StylePriority.UseTextAlignment = False
        Me.cellSupAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellAddress})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(458, 20)
        '
        'cellAddress
        '
        Me.cellAddress.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellAddress.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellAddress.Location = New System.Drawing.Point(0, 0)
        Me.cellAddress.Name = "cellAddress"
        Me.cellAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAddress.Size = New System.Drawing.Size(458, 20)
        Me.cellAddress.StylePriority.UseBorders = False
        Me.cellAddress.StylePriority.UseFont = False
        Me.cellAddress.StylePriority.UseTextAlignment = False
        Me.cellAddress.Text = "``"
        Me.cellAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupAddress3})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(458, 19)
        '
        'cellSupAddress3
        '
        Me.cellSupAddress3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSupAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSupAddress3.Location = New System.Drawing.Point(0, 0)
        Me.cellSupAddress3.Name = "cellSupAddress3"
        Me.cellSupAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupAddress3.Size = New System.Drawing.Size(458, 19)
        Me.cellSupAddress3.StylePriority.UseBorders = False
        Me.cellSupAddress3.StylePriority.UseFont = False
        Me.cellSupAddress3.StylePriority.UseTextAlignment = False
        Me.cellSupAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellsupcode})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(458, 19)
        '
        'cellsupcode
        '
        Me.cellsupcode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellsupcode.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellsupcode.Location = New System.Drawing.Point(0, 0)
        Me.cellsupcode.Name = "cellsupcode"
        Me.cellsupcode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsupcode.Size = New System.Drawing.Size(458, 19)
        Me.cellsupcode.StylePriority.UseBorders = False
        Me.cellsupcode.StylePriority.UseFont = False
        Me.cellsupcode.StylePriority.UseTextAlignment = False
        Me.cellsupcode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellPNo, Me.cellDLNumber})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(458, 19)
        '
        'CellPNo
        '
        Me.CellPNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.CellPNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CellPNo.Location = New System.Drawing.Point(0, 0)
        Me.CellPNo.Name = "CellPNo"
        Me.CellPNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPNo.Size = New System.Drawing.Size(233, 19)
        Me.CellPNo.StylePriority.UseBorders = False
        Me.CellPNo.StylePriority.UseFont = False
        Me.CellPNo.StylePriority.UseTextAlignment = False
        Me.CellPNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDLNumber
        '
        Me.cellDLNumber.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDLNumber.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellDLNumber.Location = New System.Drawing.Point(233, 0)
        Me.cellDLNumber.Name = "cellDLNumber"
        Me.cellDLNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDLNumber.Size = New System.Drawing.Size(225, 19)
        Me.cellDLNumber.StylePriority.UseBorders = False
        Me.cellDLNumber.StylePriority.UseFont = False
        Me.cellDLNumber.StylePriority.UseTextAlignment = False
        Me.cellDLNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTINNumber, Me.cellCSTNumber})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(458, 17)
        '
        'cellTINNumber
        '
        Me.cellTINNumber.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.cellTINNumber.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellTINNumber.Location = New System.Drawing.Point(0, 0)
        Me.cellTINNumber.Name = "cellTINNumber"
        Me.cellTINNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTINNumber.Size = New System.Drawing.Size(233, 17)
        Me.cellTINNumber.StylePriority.UseBorders = False
        Me.cellTINNumber.StylePriority.UseFont = False
        Me.cellTINNumber.StylePriority.UseTextAlignment = False
        Me.cellTINNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCSTNumber
        '
        Me.cellCSTNumber.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCSTNumber.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellCSTNumber.Location = New System.Drawing.Point(233, 0)
        Me.cellCSTNumber.Name = "cellCSTNumber"
        Me.cellCSTNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCSTNumber.Size = New System.Drawing.Size(225, 17)
        Me.cellCSTNumber.StylePriority.UseBorders = False
        Me.cellCSTNumber.StylePriority.UseFont = False
        Me.cellCSTNumber.StylePriority.UseTextAlignment = False
        Me.cellCSTNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.Color.Black
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.Location = New System.Drawing.Point(0, 25)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(705, 125)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellHeader, Me.XrTableCell13})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(705, 125)
        '
        'CellHeader
        '
        Me.CellHeader.BorderColor = System.Drawing.Color.Black
        Me.CellHeader.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTinNumber, Me.lblCstNo, Me.lblDLNUmber, Me.lblPhoneNo, Me.XrTable4})
        Me.CellHeader.Location = New System.Drawing.Point(0, 0)
        Me.CellHeader.Name = "CellHeader"
        Me.CellHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHeader.Size = New System.Drawing.Size(391, 125)
        Me.CellHeader.StylePriority.UseBorderColor = False
        Me.CellHeader.StylePriority.UseBorders = False
        '
        'lblTinNumber
        '
        Me.lblTinNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTinNumber.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblTinNumber.Location = New System.Drawing.Point(8, 100)
        Me.lblTinNumber.Name = "lblTinNumber"
        Me.lblTinNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTinNumber.Size = New System.Drawing.Size(192, 17)
        Me.lblTinNumber.StylePriority.UseBorders = False
        Me.lblTinNumber.StylePriority.UseFont = False
        Me.lblTinNumber.StylePriority.UseTextAlignment = False
        Me.lblTinNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCstNo
        '
        Me.lblCstNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstNo.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblCstNo.Location = New System.Drawing.Point(200, 100)
        Me.lblCstNo.Multiline = True
        Me.lblCstNo.Name = "lblCstNo"
        Me.lblCstNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstNo.Size = New System.Drawing.Size(183, 16)
        Me.lblCstNo.StylePriority.UseBorders = False
        Me.lblCstNo.StylePriority.UseFont = False
        Me.lblCstNo.StylePriority.UseTextAlignment = False
        Me.lblCstNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDLNUmber
        '
        Me.lblDLNUmber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDLNUmber.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblDLNUmber.Location = New System.Drawing.Point(200, 83)
        Me.lblDLNUmber.Name = "lblDLNUmber"
        Me.lblDLNUmber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDLNUmber.Size = New System.Drawing.Size(175, 16)
        Me.lblDLNUmber.StylePriority.UseBorders = False
        Me.lblDLNUmber.StylePriority.UseFont = False
        Me.lblDLNUmber.StylePriority.UseTextAlignment = False
        Me.lblDLNUmber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPhoneNo.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblPhoneNo.Location = New System.Drawing.Point(8, 83)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhoneNo.Size = New System.Drawing.Size(183, 16)
        Me.lblPhoneNo.StylePriority.UseBorders = False
        Me.lblPhoneNo.StylePriority.UseFont = False
        Me.lblPhoneNo.StylePriority.UseTextAlignment = False
        Me.lblPhoneNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(8, 8)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7})
        Me.XrTable4.Size = New System.Drawing.Size(358, 75)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellStoreBrandName})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(358, 19)
        '
        'CellStoreBrandName
        '
        Me.CellStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.CellStoreBrandName.Name = "CellStoreBrandName"
        Me.CellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreBrandName.Size = New System.Drawing.Size(358, 19)
        Me.CellStoreBrandName.StylePriority.UseBorders = False
        Me.CellStoreBrandName.StylePriority.UseFont = False
        Me.CellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.CellStoreBrandName.Text = "StoreBrandName"
        Me.CellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAddress1})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(358, 19)
        '
        'CellAddress1
        '
        Me.CellAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress1.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.CellAddress1.Location = New System.Drawing.Point(0, 0)
        Me.CellAddress1.Name = "CellAddress1"
        Me.CellAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress1.Size = New System.Drawing.Size(358, 19)
        Me.CellAddress1.StylePriority.UseBorders = False
        Me.CellAddress1.StylePriority.UseFont = False
        Me.CellAddress1.StylePriority.UseTextAlignment = False
        Me.CellAddress1.Text = "Address1"
        Me.CellAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAddress2})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(358, 19)
        '
        'CellAddress2
        '
        Me.CellAddress2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress2.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.CellAddress2.Location = New System.Drawing.Point(0, 0)
        Me.CellAddress2.Name = "CellAddress2"
        Me.CellAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress2.Size = New System.Drawing.Size(358, 19)
        Me.CellAddress2.StylePriority.UseBorders = False
        Me.CellAddress2.StylePriority.UseFont = False
        Me.CellAddress2.StylePriority.UseTextAlignment = False
        Me.CellAddress2.Text = "Address2"
        Me.CellAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAddress3})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(358, 18)
        '
        'CellAddress3
        '
        Me.CellAddress3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress3.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.CellAddress3.Location = New System.Drawing.Point(0, 0)
        Me.CellAddress3.Name = "CellAddress3"
        Me.CellAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress3.Size = New System.Drawing.Size(358, 18)
        Me.CellAddress3.StylePriority.UseBorders = False
        Me.CellAddress3.StylePriority.UseFont = False
        Me.CellAddress3.StylePriority.UseTextAlignment = False
        Me.CellAddress3.Text = "Address3"
        Me.CellAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1})
        Me.XrTableCell13.Location = New System.Drawing.Point(391, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(314, 125)
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Location = New System.Drawing.Point(12, 8)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(283, 108)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'CellTitle
        '
        Me.CellTitle.BackColor = System.Drawing.Color.Empty
        Me.CellTitle.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellTitle.BorderWidth = 1
        Me.CellTitle.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.CellTitle.Location = New System.Drawing.Point(0, 0)
        Me.CellTitle.Name = "CellTitle"
        Me.CellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTitle.Size = New System.Drawing.Size(705, 25)
        Me.CellTitle.StylePriority.UseBackColor = False
        Me.CellTitle.StylePriority.UseBorderColor = False
        Me.CellTitle.StylePriority.UseBorders = False
        Me.CellTitle.StylePriority.UseBorderWidth = False
        Me.CellTitle.StylePriority.UseFont = False
        Me.CellTitle.StylePriority.UseTextAlignment = False
        Me.CellTitle.Text = "Purchase Order"
        Me.CellTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.BottomMargin.Height = 39
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} / {1}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(705, 25)
        Me.XrPageInfo1.StylePriority.UseBorderColor = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel6.Location = New System.Drawing.Point(8, 117)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(183, 12)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RPO
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.DetailReport, Me.GroupHeader1, Me.ReportHeader, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(80, 0, 100, 39)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.TblField, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCaption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
