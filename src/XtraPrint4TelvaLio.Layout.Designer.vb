Partial Class XtraPrint4TelvaLio
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblSN0 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDGoods = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblGms = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblUnitRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblunitAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTaxRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTaxType = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerName = New DevExpress.XtraReports.UI.XRLabel
        Me.ContactNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblConatctNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupplierDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.SPCstNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSPCstNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSPTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.SPTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCSTNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.CSTN0 = New DevExpress.XtraReports.UI.XRLabel
        Me.TinNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPoheader = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblBillNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.TDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.BillNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Pboxlogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellGoods = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellGms = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellUnitRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellUnitAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTaxRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellRoundOff = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblRoundOff = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblT1Qty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblT1UnitAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblT1TaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblT1Amount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTUnitAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XRTableCellTR = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTTaxAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWAmount = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.Size = New System.Drawing.Size(780, 25)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblSN0, Me.lblDGoods, Me.lblGms, Me.lblQty, Me.cellMRP, Me.lblUnitRate, Me.lblunitAmt, Me.lblTaxRate, Me.lblTaxAmt, Me.lblAmount})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(780, 25)
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'lblSN0
        '
        Me.lblSN0.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblSN0.Location = New System.Drawing.Point(0, 0)
        Me.lblSN0.Name = "lblSN0"
        Me.lblSN0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSN0.Size = New System.Drawing.Size(45, 25)
        Me.lblSN0.StylePriority.UseBorders = False
        '
        'lblDGoods
        '
        Me.lblDGoods.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblDGoods.Location = New System.Drawing.Point(45, 0)
        Me.lblDGoods.Name = "lblDGoods"
        Me.lblDGoods.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDGoods.Size = New System.Drawing.Size(217, 25)
        Me.lblDGoods.StylePriority.UseBorders = False
        Me.lblDGoods.StylePriority.UseFont = False
        '
        'lblGms
        '
        Me.lblGms.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblGms.Location = New System.Drawing.Point(262, 0)
        Me.lblGms.Name = "lblGms"
        Me.lblGms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGms.Size = New System.Drawing.Size(42, 25)
        Me.lblGms.StylePriority.UseBorders = False
        Me.lblGms.StylePriority.UseFont = False
        Me.lblGms.StylePriority.UseTextAlignment = False
        Me.lblGms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblQty
        '
        Me.lblQty.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblQty.Location = New System.Drawing.Point(304, 0)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQty.Size = New System.Drawing.Size(48, 25)
        Me.lblQty.StylePriority.UseBorders = False
        Me.lblQty.StylePriority.UseTextAlignment = False
        Me.lblQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellMRP
        '
        Me.cellMRP.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellMRP.Location = New System.Drawing.Point(352, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(58, 25)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUnitRate
        '
        Me.lblUnitRate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblUnitRate.Location = New System.Drawing.Point(410, 0)
        Me.lblUnitRate.Name = "lblUnitRate"
        Me.lblUnitRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitRate.Size = New System.Drawing.Size(75, 25)
        Me.lblUnitRate.StylePriority.UseBorders = False
        Me.lblUnitRate.StylePriority.UseTextAlignment = False
        Me.lblUnitRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblunitAmt
        '
        Me.lblunitAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblunitAmt.Location = New System.Drawing.Point(485, 0)
        Me.lblunitAmt.Name = "lblunitAmt"
        Me.lblunitAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblunitAmt.Size = New System.Drawing.Size(72, 25)
        Me.lblunitAmt.StylePriority.UseBorders = False
        Me.lblunitAmt.StylePriority.UseTextAlignment = False
        Me.lblunitAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTaxRate
        '
        Me.lblTaxRate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblTaxRate.Location = New System.Drawing.Point(557, 0)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTaxRate.Size = New System.Drawing.Size(67, 25)
        Me.lblTaxRate.StylePriority.UseBorders = False
        Me.lblTaxRate.StylePriority.UseTextAlignment = False
        Me.lblTaxRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTaxAmt
        '
        Me.lblTaxAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblTaxAmt.Location = New System.Drawing.Point(624, 0)
        Me.lblTaxAmt.Name = "lblTaxAmt"
        Me.lblTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTaxAmt.Size = New System.Drawing.Size(71, 25)
        Me.lblTaxAmt.StylePriority.UseBorders = False
        Me.lblTaxAmt.StylePriority.UseTextAlignment = False
        Me.lblTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblAmount
        '
        Me.lblAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblAmount.Location = New System.Drawing.Point(695, 0)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmount.Size = New System.Drawing.Size(85, 25)
        Me.lblAmount.StylePriority.UseBorders = False
        Me.lblAmount.StylePriority.UseTextAlignment = False
        Me.lblAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable2, Me.XrTable1})
        Me.PageHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageHeader.Height = 295
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.StylePriority.UseFont = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTable3.Location = New System.Drawing.Point(0, 150)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(780, 145)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(780, 145)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTaxType, Me.lblCustomerName, Me.ContactNo, Me.lblConatctNo, Me.lblSupplierDetails, Me.SPCstNo, Me.lblSPCstNo, Me.lblSPTinNo, Me.XrLabel1, Me.XrLabel5, Me.XrLabel7, Me.XrLabel14, Me.XrLabel8, Me.SPTinNo})
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(780, 145)
        Me.XrTableCell9.StylePriority.UseBorders = False
        '
        'lblTaxType
        '
        Me.lblTaxType.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTaxType.Location = New System.Drawing.Point(643, 25)
        Me.lblTaxType.Name = "lblTaxType"
        Me.lblTaxType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTaxType.Size = New System.Drawing.Size(133, 25)
        Me.lblTaxType.StylePriority.UseBorders = False
        Me.lblTaxType.StylePriority.UseTextAlignment = False
        Me.lblTaxType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblCustomerName.Location = New System.Drawing.Point(41, 25)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerName.Size = New System.Drawing.Size(300, 20)
        Me.lblCustomerName.StylePriority.UseBorders = False
        Me.lblCustomerName.StylePriority.UseFont = False
        '
        'ContactNo
        '
        Me.ContactNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ContactNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ContactNo.Location = New System.Drawing.Point(516, 6)
        Me.ContactNo.Name = "ContactNo"
        Me.ContactNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ContactNo.Size = New System.Drawing.Size(100, 25)
        Me.ContactNo.StylePriority.UseBorders = False
        Me.ContactNo.StylePriority.UseFont = False
        Me.ContactNo.Text = "Contact No."
        '
        'lblConatctNo
        '
        Me.lblConatctNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblConatctNo.Location = New System.Drawing.Point(643, 7)
        Me.lblConatctNo.Name = "lblConatctNo"
        Me.lblConatctNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblConatctNo.Size = New System.Drawing.Size(100, 18)
        Me.lblConatctNo.StylePriority.UseBorders = False
        '
        'lblSupplierDetails
        '
        Me.lblSupplierDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupplierDetails.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblSupplierDetails.Location = New System.Drawing.Point(41, 45)
        Me.lblSupplierDetails.Multiline = True
        Me.lblSupplierDetails.Name = "lblSupplierDetails"
        Me.lblSupplierDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplierDetails.Size = New System.Drawing.Size(300, 46)
        Me.lblSupplierDetails.StylePriority.UseBorders = False
        Me.lblSupplierDetails.StylePriority.UseFont = False
        '
        'SPCstNo
        '
        Me.SPCstNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SPCstNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SPCstNo.Location = New System.Drawing.Point(8, 116)
        Me.SPCstNo.Name = "SPCstNo"
        Me.SPCstNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SPCstNo.Size = New System.Drawing.Size(100, 25)
        Me.SPCstNo.StylePriority.UseBorders = False
        Me.SPCstNo.StylePriority.UseFont = False
        Me.SPCstNo.Text = "Cst No"
        '
        'lblSPCstNo
        '
        Me.lblSPCstNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSPCstNo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblSPCstNo.Location = New System.Drawing.Point(133, 116)
        Me.lblSPCstNo.Name = "lblSPCstNo"
        Me.lblSPCstNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSPCstNo.Size = New System.Drawing.Size(165, 25)
        Me.lblSPCstNo.StylePriority.UseBorders = False
        Me.lblSPCstNo.StylePriority.UseFont = False
        '
        'lblSPTinNo
        '
        Me.lblSPTinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSPTinNo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblSPTinNo.Location = New System.Drawing.Point(133, 91)
        Me.lblSPTinNo.Name = "lblSPTinNo"
        Me.lblSPTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSPTinNo.Size = New System.Drawing.Size(165, 25)
        Me.lblSPTinNo.StylePriority.UseBorders = False
        Me.lblSPTinNo.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(616, 6)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = ":"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(108, 92)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = ":"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(108, 117)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = ":"
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(8, 27)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(31, 16)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "M/s."
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.Location = New System.Drawing.Point(8, 8)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(29, 16)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "To"
        '
        'SPTinNo
        '
        Me.SPTinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SPTinNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SPTinNo.Location = New System.Drawing.Point(8, 91)
        Me.SPTinNo.Name = "SPTinNo"
        Me.SPTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SPTinNo.Size = New System.Drawing.Size(100, 25)
        Me.SPTinNo.StylePriority.UseBorders = False
        Me.SPTinNo.StylePriority.UseFont = False
        Me.SPTinNo.Text = "Tin No"
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable2.Location = New System.Drawing.Point(0, 90)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(780, 60)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(780, 60)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCSTNo, Me.lblTinNo, Me.XrLabel3, Me.XrLabel2, Me.CSTN0, Me.TinNo})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(300, 60)
        Me.XrTableCell4.StylePriority.UseBorders = False
        '
        'lblCSTNo
        '
        Me.lblCSTNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCSTNo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblCSTNo.Location = New System.Drawing.Point(133, 33)
        Me.lblCSTNo.Name = "lblCSTNo"
        Me.lblCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCSTNo.Size = New System.Drawing.Size(165, 25)
        Me.lblCSTNo.StylePriority.UseBorders = False
        Me.lblCSTNo.StylePriority.UseFont = False
        '
        'lblTinNo
        '
        Me.lblTinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTinNo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblTinNo.Location = New System.Drawing.Point(133, 8)
        Me.lblTinNo.Name = "lblTinNo"
        Me.lblTinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTinNo.Size = New System.Drawing.Size(165, 25)
        Me.lblTinNo.StylePriority.UseBorders = False
        Me.lblTinNo.StylePriority.UseFont = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(108, 33)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = ":"
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(108, 8)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = ":"
        '
        'CSTN0
        '
        Me.CSTN0.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CSTN0.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CSTN0.Location = New System.Drawing.Point(8, 33)
        Me.CSTN0.Name = "CSTN0"
        Me.CSTN0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CSTN0.Size = New System.Drawing.Size(100, 25)
        Me.CSTN0.StylePriority.UseBorders = False
        Me.CSTN0.StylePriority.UseFont = False
        Me.CSTN0.Text = "CST No"
        '
        'TinNo
        '
        Me.TinNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TinNo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TinNo.Location = New System.Drawing.Point(8, 8)
        Me.TinNo.Name = "TinNo"
        Me.TinNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TinNo.Size = New System.Drawing.Size(100, 25)
        Me.TinNo.StylePriority.UseBorders = False
        Me.TinNo.StylePriority.UseFont = False
        Me.TinNo.Text = "Tin No"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPoheader})
        Me.XrTableCell5.Location = New System.Drawing.Point(300, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(214, 60)
        Me.XrTableCell5.StylePriority.UseBorders = False
        '
        'lblPoheader
        '
        Me.lblPoheader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPoheader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblPoheader.Location = New System.Drawing.Point(61, 0)
        Me.lblPoheader.Name = "lblPoheader"
        Me.lblPoheader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPoheader.Size = New System.Drawing.Size(100, 25)
        Me.lblPoheader.StylePriority.UseBorders = False
        Me.lblPoheader.StylePriority.UseFont = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBillNo, Me.lblDate, Me.XrLabel21, Me.TDate, Me.XrLabel6, Me.BillNo})
        Me.XrTableCell6.Location = New System.Drawing.Point(514, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(266, 60)
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'lblBillNo
        '
        Me.lblBillNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblBillNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblBillNo.Location = New System.Drawing.Point(127, 8)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBillNo.Size = New System.Drawing.Size(100, 25)
        Me.lblBillNo.StylePriority.UseBorders = False
        Me.lblBillNo.StylePriority.UseFont = False
        '
        'lblDate
        '
        Me.lblDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblDate.Location = New System.Drawing.Point(127, 33)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.Size = New System.Drawing.Size(100, 25)
        Me.lblDate.StylePriority.UseBorders = False
        Me.lblDate.StylePriority.UseFont = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.Location = New System.Drawing.Point(102, 33)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = ":"
        '
        'TDate
        '
        Me.TDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TDate.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TDate.Location = New System.Drawing.Point(2, 33)
        Me.TDate.Name = "TDate"
        Me.TDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TDate.Size = New System.Drawing.Size(100, 25)
        Me.TDate.StylePriority.UseBorders = False
        Me.TDate.StylePriority.UseFont = False
        Me.TDate.Text = "Date"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(102, 8)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(10, 17)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = ":"
        '
        'BillNo
        '
        Me.BillNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BillNo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BillNo.Location = New System.Drawing.Point(2, 8)
        Me.BillNo.Name = "BillNo"
        Me.BillNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.BillNo.Size = New System.Drawing.Size(100, 25)
        Me.BillNo.StylePriority.UseBorders = False
        Me.BillNo.StylePriority.UseFont = False
        Me.BillNo.Text = "Bill No"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(780, 90)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(780, 90)
        Me.XrTableRow1.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStoreName, Me.lblStoreDetails})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(350, 90)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'lblStoreName
        '
        Me.lblStoreName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStoreName.Location = New System.Drawing.Point(8, 17)
        Me.lblStoreName.Name = "lblStoreName"
        Me.lblStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreName.Size = New System.Drawing.Size(300, 20)
        Me.lblStoreName.StylePriority.UseBorders = False
        Me.lblStoreName.StylePriority.UseFont = False
        '
        'lblStoreDetails
        '
        Me.lblStoreDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreDetails.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblStoreDetails.Location = New System.Drawing.Point(8, 37)
        Me.lblStoreDetails.Multiline = True
        Me.lblStoreDetails.Name = "lblStoreDetails"
        Me.lblStoreDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreDetails.Size = New System.Drawing.Size(300, 50)
        Me.lblStoreDetails.StylePriority.UseBorders = False
        Me.lblStoreDetails.StylePriority.UseFont = False
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Location = New System.Drawing.Point(350, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(142, 90)
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Pboxlogo})
        Me.XrTableCell3.Location = New System.Drawing.Point(492, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(288, 90)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "XrTableCell3"
        '
        'Pboxlogo
        '
        Me.Pboxlogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Pboxlogo.Location = New System.Drawing.Point(120, 6)
        Me.Pboxlogo.Name = "Pboxlogo"
        Me.Pboxlogo.Size = New System.Drawing.Size(160, 83)
        Me.Pboxlogo.StylePriority.UseBorders = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader1.Height = 25
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(780, 25)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellSNo, Me.CellGoods, Me.CellGms, Me.CellQty, Me.XrTableCell21, Me.CellUnitRate, Me.CellUnitAmt, Me.CellTaxRate, Me.CellTaxAmt, Me.CellAmount})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(780, 25)
        '
        'CellSNo
        '
        Me.CellSNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellSNo.Location = New System.Drawing.Point(0, 0)
        Me.CellSNo.Name = "CellSNo"
        Me.CellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSNo.Size = New System.Drawing.Size(45, 25)
        Me.CellSNo.StylePriority.UseFont = False
        Me.CellSNo.Text = "SNo"
        '
        'CellGoods
        '
        Me.CellGoods.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellGoods.Location = New System.Drawing.Point(45, 0)
        Me.CellGoods.Name = "CellGoods"
        Me.CellGoods.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGoods.Size = New System.Drawing.Size(217, 25)
        Me.CellGoods.StylePriority.UseFont = False
        Me.CellGoods.Text = "Description of Goods"
        '
        'CellGms
        '
        Me.CellGms.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellGms.Location = New System.Drawing.Point(262, 0)
        Me.CellGms.Name = "CellGms"
        Me.CellGms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGms.Size = New System.Drawing.Size(42, 25)
        Me.CellGms.StylePriority.UseFont = False
        Me.CellGms.StylePriority.UseTextAlignment = False
        Me.CellGms.Text = "Gms"
        Me.CellGms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CellQty
        '
        Me.CellQty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellQty.Location = New System.Drawing.Point(304, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellQty.Size = New System.Drawing.Size(48, 25)
        Me.CellQty.StylePriority.UseFont = False
        Me.CellQty.StylePriority.UseTextAlignment = False
        Me.CellQty.Text = "Qty"
        Me.CellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(352, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(58, 25)
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "MRP"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CellUnitRate
        '
        Me.CellUnitRate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellUnitRate.Location = New System.Drawing.Point(410, 0)
        Me.CellUnitRate.Name = "CellUnitRate"
        Me.CellUnitRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellUnitRate.Size = New System.Drawing.Size(75, 25)
        Me.CellUnitRate.StylePriority.UseFont = False
        Me.CellUnitRate.StylePriority.UseTextAlignment = False
        Me.CellUnitRate.Text = "Unit Rate"
        Me.CellUnitRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CellUnitAmt
        '
        Me.CellUnitAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellUnitAmt.Location = New System.Drawing.Point(485, 0)
        Me.CellUnitAmt.Name = "CellUnitAmt"
        Me.CellUnitAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellUnitAmt.Size = New System.Drawing.Size(72, 25)
        Me.CellUnitAmt.StylePriority.UseFont = False
        Me.CellUnitAmt.StylePriority.UseTextAlignment = False
        Me.CellUnitAmt.Text = "Unit Amt"
        Me.CellUnitAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CellTaxRate
        '
        Me.CellTaxRate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellTaxRate.Location = New System.Drawing.Point(557, 0)
        Me.CellTaxRate.Name = "CellTaxRate"
        Me.CellTaxRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxRate.Size = New System.Drawing.Size(67, 25)
        Me.CellTaxRate.StylePriority.UseFont = False
        Me.CellTaxRate.StylePriority.UseTextAlignment = False
        Me.CellTaxRate.Text = "Tax Rate"
        Me.CellTaxRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CellTaxAmt
        '
        Me.CellTaxAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellTaxAmt.Location = New System.Drawing.Point(624, 0)
        Me.CellTaxAmt.Name = "CellTaxAmt"
        Me.CellTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxAmt.Size = New System.Drawing.Size(71, 25)
        Me.CellTaxAmt.StylePriority.UseFont = False
        Me.CellTaxAmt.StylePriority.UseTextAlignment = False
        Me.CellTaxAmt.Text = "Tax Amt"
        Me.CellTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CellAmount
        '
        Me.CellAmount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CellAmount.Location = New System.Drawing.Point(695, 0)
        Me.CellAmount.Name = "CellAmount"
        Me.CellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmount.Size = New System.Drawing.Size(85, 25)
        Me.CellAmount.StylePriority.UseFont = False
        Me.CellAmount.StylePriority.UseTextAlignment = False
        Me.CellAmount.Text = "Amount"
        Me.CellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.XrTable7, Me.XrTable6})
        Me.GroupFooter1.Height = 94
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Location = New System.Drawing.Point(0, 25)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable8.Size = New System.Drawing.Size(780, 42)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell19})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(780, 42)
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(258, 42)
        Me.XrTableCell17.StylePriority.UseBorders = False
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellRoundOff})
        Me.XrTableCell18.Location = New System.Drawing.Point(258, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(258, 42)
        Me.XrTableCell18.StylePriority.UseBorders = False
        '
        'CellRoundOff
        '
        Me.CellRoundOff.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellRoundOff.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellRoundOff.Location = New System.Drawing.Point(96, 17)
        Me.CellRoundOff.Name = "CellRoundOff"
        Me.CellRoundOff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRoundOff.Size = New System.Drawing.Size(100, 25)
        Me.CellRoundOff.StylePriority.UseBorders = False
        Me.CellRoundOff.StylePriority.UseFont = False
        Me.CellRoundOff.Text = "Round Off(±)"
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell19.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRoundOff})
        Me.XrTableCell19.Location = New System.Drawing.Point(516, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(264, 42)
        Me.XrTableCell19.StylePriority.UseBorders = False
        '
        'lblRoundOff
        '
        Me.lblRoundOff.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRoundOff.Location = New System.Drawing.Point(159, 17)
        Me.lblRoundOff.Name = "lblRoundOff"
        Me.lblRoundOff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRoundOff.Size = New System.Drawing.Size(100, 25)
        Me.lblRoundOff.StylePriority.UseBorders = False
        Me.lblRoundOff.StylePriority.UseTextAlignment = False
        Me.lblRoundOff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTable7.Location = New System.Drawing.Point(0, 67)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable7.Size = New System.Drawing.Size(780, 27)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.lblT1Qty, Me.XrTableCell15, Me.lblT1UnitAmt, Me.XrTableCell16, Me.lblT1TaxAmt, Me.lblT1Amount})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(780, 27)
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(45, 27)
        Me.XrTableCell12.StylePriority.UseBorders = False
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(45, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(210, 27)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell14.Location = New System.Drawing.Point(255, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(44, 27)
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.Text = "Total"
        '
        'lblT1Qty
        '
        Me.lblT1Qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblT1Qty.Location = New System.Drawing.Point(299, 0)
        Me.lblT1Qty.Name = "lblT1Qty"
        Me.lblT1Qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT1Qty.Size = New System.Drawing.Size(57, 27)
        Me.lblT1Qty.StylePriority.UseFont = False
        Me.lblT1Qty.StylePriority.UseTextAlignment = False
        Me.lblT1Qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(356, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(127, 27)
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblT1UnitAmt
        '
        Me.lblT1UnitAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblT1UnitAmt.Location = New System.Drawing.Point(483, 0)
        Me.lblT1UnitAmt.Name = "lblT1UnitAmt"
        Me.lblT1UnitAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT1UnitAmt.Size = New System.Drawing.Size(72, 27)
        Me.lblT1UnitAmt.StylePriority.UseFont = False
        Me.lblT1UnitAmt.StylePriority.UseTextAlignment = False
        Me.lblT1UnitAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(555, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(67, 27)
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblT1TaxAmt
        '
        Me.lblT1TaxAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblT1TaxAmt.Location = New System.Drawing.Point(622, 0)
        Me.lblT1TaxAmt.Name = "lblT1TaxAmt"
        Me.lblT1TaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT1TaxAmt.Size = New System.Drawing.Size(71, 27)
        Me.lblT1TaxAmt.StylePriority.UseFont = False
        Me.lblT1TaxAmt.StylePriority.UseTextAlignment = False
        Me.lblT1TaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblT1Amount
        '
        Me.lblT1Amount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblT1Amount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblT1Amount.Location = New System.Drawing.Point(693, 0)
        Me.lblT1Amount.Name = "lblT1Amount"
        Me.lblT1Amount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblT1Amount.Size = New System.Drawing.Size(87, 27)
        Me.lblT1Amount.StylePriority.UseBorders = False
        Me.lblT1Amount.StylePriority.UseFont = False
        Me.lblT1Amount.StylePriority.UseTextAlignment = False
        Me.lblT1Amount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable6.Size = New System.Drawing.Size(780, 25)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell10, Me.lblTQty, Me.XrTableCell11, Me.lblTUnitAmt, Me.XRTableCellTR, Me.lblTTaxAmt, Me.lblTAmount})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(780, 25)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(45, 25)
        Me.XrTableCell7.StylePriority.UseBorders = False
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(45, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(214, 25)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(259, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(40, 25)
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTQty
        '
        Me.lblTQty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTQty.Location = New System.Drawing.Point(299, 0)
        Me.lblTQty.Name = "lblTQty"
        Me.lblTQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTQty.Size = New System.Drawing.Size(56, 25)
        Me.lblTQty.StylePriority.UseFont = False
        Me.lblTQty.StylePriority.UseTextAlignment = False
        Me.lblTQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(355, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(128, 25)
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTUnitAmt
        '
        Me.lblTUnitAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTUnitAmt.Location = New System.Drawing.Point(483, 0)
        Me.lblTUnitAmt.Name = "lblTUnitAmt"
        Me.lblTUnitAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTUnitAmt.Size = New System.Drawing.Size(72, 25)
        Me.lblTUnitAmt.StylePriority.UseFont = False
        Me.lblTUnitAmt.StylePriority.UseTextAlignment = False
        Me.lblTUnitAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XRTableCellTR
        '
        Me.XRTableCellTR.Location = New System.Drawing.Point(555, 0)
        Me.XRTableCellTR.Name = "XRTableCellTR"
        Me.XRTableCellTR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XRTableCellTR.Size = New System.Drawing.Size(67, 25)
        Me.XRTableCellTR.StylePriority.UseTextAlignment = False
        Me.XRTableCellTR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTTaxAmt
        '
        Me.lblTTaxAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTTaxAmt.Location = New System.Drawing.Point(622, 0)
        Me.lblTTaxAmt.Name = "lblTTaxAmt"
        Me.lblTTaxAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTTaxAmt.Size = New System.Drawing.Size(71, 25)
        Me.lblTTaxAmt.StylePriority.UseFont = False
        Me.lblTTaxAmt.StylePriority.UseTextAlignment = False
        Me.lblTTaxAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTAmount
        '
        Me.lblTAmount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblTAmount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTAmount.Location = New System.Drawing.Point(693, 0)
        Me.lblTAmount.Name = "lblTAmount"
        Me.lblTAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTAmount.Size = New System.Drawing.Size(87, 25)
        Me.lblTAmount.StylePriority.UseBorders = False
        Me.lblTAmount.StylePriority.UseFont = False
        Me.lblTAmount.StylePriority.UseTextAlignment = False
        Me.lblTAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.ReportFooter.Height = 147
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable9
        '
        Me.XrTable9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable9.Location = New System.Drawing.Point(0, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable9.Size = New System.Drawing.Size(780, 145)
        Me.XrTable9.StylePriority.UseBorders = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(780, 145)
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel4, Me.lblWAmount, Me.lblAmtInWords})
        Me.XrTableCell20.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(780, 145)
        Me.XrTableCell20.StylePriority.UseBorders = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.Location = New System.Drawing.Point(490, 18)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(280, 25)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "For Sample Traders Co."
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrLabel11.Location = New System.Drawing.Point(580, 108)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(192, 25)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Company Seal with Signature"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrLabel10.Location = New System.Drawing.Point(1, 91)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(342, 54)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Customer Seal with Signature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note : " & _
            "Goods Once Sold will not be taken back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All disputes subject to realisatio" & _
            "n of cbe jurisdiction only"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.Location = New System.Drawing.Point(1, 18)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(342, 17)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Goods Received In Good Condition"
        '
        'lblWAmount
        '
        Me.lblWAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblWAmount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblWAmount.Location = New System.Drawing.Point(0, 0)
        Me.lblWAmount.Name = "lblWAmount"
        Me.lblWAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWAmount.Size = New System.Drawing.Size(135, 17)
        Me.lblWAmount.StylePriority.UseBorders = False
        Me.lblWAmount.StylePriority.UseFont = False
        Me.lblWAmount.Text = "Amount In Words :"
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblAmtInWords.Location = New System.Drawing.Point(135, 0)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(645, 17)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        '
        'XtraPrint4TelvaLio
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 50, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
