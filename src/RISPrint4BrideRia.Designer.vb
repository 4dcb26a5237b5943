<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RISPrint4BrideRia
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.tblProduct = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSerialNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTaxDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellTaxVal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblISDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblToStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFrmStore = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblISNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStrBrandName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellToStore = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellHead = New DevExpress.XtraReports.UI.XRTableCell()
        Me.pbLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellTransType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellFromStore = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRQAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellunitcap = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellAmtinWords = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGrandTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblTaxBreakup = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellTaxBreakup = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rowSample = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGrossbrkup = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Precision = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTaxBreakup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProduct})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        '
        'tblProduct
        '
        Me.tblProduct.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.tblProduct.Location = New System.Drawing.Point(0, 0)
        Me.tblProduct.Name = "tblProduct"
        Me.tblProduct.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.tblProduct.Size = New System.Drawing.Size(750, 25)
        Me.tblProduct.StylePriority.UseFont = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSerialNo, Me.cellPName, Me.cellUDesc, Me.CellQty, Me.CellRate, Me.cellAmt, Me.CellTaxDesc, Me.CellTaxVal, Me.cellTotal})
        Me.XrTableRow6.Font = New System.Drawing.Font("Tahoma", 9.2!)
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(750, 25)
        Me.XrTableRow6.StylePriority.UseBorders = False
        Me.XrTableRow6.StylePriority.UseFont = False
        '
        'cellSerialNo
        '
        Me.cellSerialNo.BorderColor = System.Drawing.Color.Black
        Me.cellSerialNo.BorderWidth = 1
        Me.cellSerialNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSerialNo.Name = "cellSerialNo"
        Me.cellSerialNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSerialNo.Size = New System.Drawing.Size(38, 25)
        Me.cellSerialNo.StylePriority.UseBorderColor = False
        Me.cellSerialNo.StylePriority.UseBorders = False
        Me.cellSerialNo.StylePriority.UseBorderWidth = False
        Me.cellSerialNo.StylePriority.UseTextAlignment = False
        Me.cellSerialNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPName
        '
        Me.cellPName.Location = New System.Drawing.Point(38, 0)
        Me.cellPName.Name = "cellPName"
        Me.cellPName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPName.Size = New System.Drawing.Size(200, 25)
        Me.cellPName.StylePriority.UsePadding = False
        Me.cellPName.StylePriority.UseTextAlignment = False
        Me.cellPName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellUDesc
        '
        Me.cellUDesc.Location = New System.Drawing.Point(238, 0)
        Me.cellUDesc.Name = "cellUDesc"
        Me.cellUDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUDesc.Size = New System.Drawing.Size(63, 25)
        Me.cellUDesc.StylePriority.UseTextAlignment = False
        Me.cellUDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellQty
        '
        Me.CellQty.Location = New System.Drawing.Point(301, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellQty.Size = New System.Drawing.Size(63, 25)
        Me.CellQty.StylePriority.UseTextAlignment = False
        Me.CellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellRate
        '
        Me.CellRate.Location = New System.Drawing.Point(364, 0)
        Me.CellRate.Name = "CellRate"
        Me.CellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRate.Size = New System.Drawing.Size(63, 25)
        Me.CellRate.StylePriority.UseTextAlignment = False
        Me.CellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmt
        '
        Me.cellAmt.Location = New System.Drawing.Point(427, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(100, 25)
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTaxDesc
        '
        Me.CellTaxDesc.Location = New System.Drawing.Point(527, 0)
        Me.CellTaxDesc.Name = "CellTaxDesc"
        Me.CellTaxDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxDesc.Size = New System.Drawing.Size(63, 25)
        Me.CellTaxDesc.StylePriority.UseTextAlignment = False
        Me.CellTaxDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellTaxVal
        '
        Me.CellTaxVal.Location = New System.Drawing.Point(590, 0)
        Me.CellTaxVal.Name = "CellTaxVal"
        Me.CellTaxVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxVal.Size = New System.Drawing.Size(70, 25)
        Me.CellTaxVal.StylePriority.UseTextAlignment = False
        Me.CellTaxVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotal
        '
        Me.cellTotal.Location = New System.Drawing.Point(660, 0)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotal.Size = New System.Drawing.Size(90, 25)
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.XrTable1})
        Me.ReportHeader.Height = 251
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 175)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(750, 76)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(750, 76)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel13, Me.lblISDate, Me.lblToStore, Me.XrLabel7, Me.XrLabel8, Me.lblFrmStore, Me.lblISNo})
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(750, 76)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel13.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Bill Number "
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblISDate
        '
        Me.lblISDate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblISDate.Location = New System.Drawing.Point(558, 5)
        Me.lblISDate.Name = "lblISDate"
        Me.lblISDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblISDate.Size = New System.Drawing.Size(192, 23)
        Me.lblISDate.StylePriority.UseBorders = False
        Me.lblISDate.StylePriority.UseFont = False
        Me.lblISDate.StylePriority.UseTextAlignment = False
        Me.lblISDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblToStore
        '
        Me.lblToStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStore.Location = New System.Drawing.Point(125, 52)
        Me.lblToStore.Name = "lblToStore"
        Me.lblToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStore.Size = New System.Drawing.Size(325, 20)
        Me.lblToStore.StylePriority.UseBorders = False
        Me.lblToStore.StylePriority.UseFont = False
        Me.lblToStore.StylePriority.UseTextAlignment = False
        Me.lblToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel7.Location = New System.Drawing.Point(0, 52)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(108, 21)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "To Store            "
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel8.Location = New System.Drawing.Point(0, 27)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "From Store            "
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFrmStore
        '
        Me.lblFrmStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStore.Location = New System.Drawing.Point(125, 27)
        Me.lblFrmStore.Name = "lblFrmStore"
        Me.lblFrmStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStore.Size = New System.Drawing.Size(325, 20)
        Me.lblFrmStore.StylePriority.UseBorders = False
        Me.lblFrmStore.StylePriority.UseFont = False
        Me.lblFrmStore.StylePriority.UseTextAlignment = False
        Me.lblFrmStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblISNo
        '
        Me.lblISNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblISNo.Location = New System.Drawing.Point(125, 0)
        Me.lblISNo.Name = "lblISNo"
        Me.lblISNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblISNo.Size = New System.Drawing.Size(208, 23)
        Me.lblISNo.StylePriority.UseBorders = False
        Me.lblISNo.StylePriority.UseFont = False
        Me.lblISNo.StylePriority.UseTextAlignment = False
        Me.lblISNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(750, 175)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStrBrandName})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(750, 33)
        '
        'cellStrBrandName
        '
        Me.cellStrBrandName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellStrBrandName.Location = New System.Drawing.Point(0, 0)
        Me.cellStrBrandName.Name = "cellStrBrandName"
        Me.cellStrBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStrBrandName.Size = New System.Drawing.Size(750, 33)
        Me.cellStrBrandName.StylePriority.UseFont = False
        Me.cellStrBrandName.StylePriority.UseTextAlignment = False
        Me.cellStrBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cellStrBrandName.Visible = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellToStore, Me.cellHead, Me.CellFromStore})
        Me.XrTableRow1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(750, 142)
        Me.XrTableRow1.StylePriority.UseBorderColor = False
        Me.XrTableRow1.StylePriority.UseBorders = False
        Me.XrTableRow1.StylePriority.UseFont = False
        '
        'CellToStore
        '
        Me.CellToStore.BorderColor = System.Drawing.Color.Black
        Me.CellToStore.Location = New System.Drawing.Point(0, 0)
        Me.CellToStore.Multiline = True
        Me.CellToStore.Name = "CellToStore"
        Me.CellToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellToStore.Size = New System.Drawing.Size(258, 142)
        Me.CellToStore.StylePriority.UseBorderColor = False
        Me.CellToStore.StylePriority.UseBorders = False
        '
        'cellHead
        '
        Me.cellHead.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pbLogo, Me.XrTable2})
        Me.cellHead.Location = New System.Drawing.Point(258, 0)
        Me.cellHead.Multiline = True
        Me.cellHead.Name = "cellHead"
        Me.cellHead.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHead.Size = New System.Drawing.Size(234, 142)
        Me.cellHead.StylePriority.UseBorders = False
        Me.cellHead.StylePriority.UseTextAlignment = False
        Me.cellHead.Text = "cellHead"
        '
        'pbLogo
        '
        Me.pbLogo.Location = New System.Drawing.Point(6, 3)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(218, 105)
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(6, 108)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(218, 25)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTransType})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(218, 25)
        '
        'cellTransType
        '
        Me.cellTransType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTransType.Location = New System.Drawing.Point(0, 0)
        Me.cellTransType.Multiline = True
        Me.cellTransType.Name = "cellTransType"
        Me.cellTransType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTransType.Size = New System.Drawing.Size(218, 25)
        Me.cellTransType.StylePriority.UseBorders = False
        Me.cellTransType.StylePriority.UseFont = False
        Me.cellTransType.StylePriority.UseTextAlignment = False
        Me.cellTransType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CellFromStore
        '
        Me.CellFromStore.Location = New System.Drawing.Point(492, 0)
        Me.CellFromStore.Multiline = True
        Me.CellFromStore.Name = "CellFromStore"
        Me.CellFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellFromStore.Size = New System.Drawing.Size(258, 142)
        Me.CellFromStore.StylePriority.UseBorders = False
        Me.CellFromStore.StylePriority.UseTextAlignment = False
        Me.CellFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(308, 120)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(150, 120)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable5
        '
        Me.XrTable5.BorderColor = System.Drawing.Color.Black
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.Size = New System.Drawing.Size(750, 23)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell15, Me.XrTableCell21, Me.XrTableCell8, Me.XrTableCell11, Me.cellRQAmount, Me.XrTableCell7, Me.XrTableCell9, Me.cellunitcap})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(750, 23)
        Me.XrTableRow5.StylePriority.UseBorders = False
        Me.XrTableRow5.StylePriority.UseTextAlignment = False
        Me.XrTableRow5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(38, 23)
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "S.NO"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(38, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(199, 23)
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "PRODUCT NAME"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Location = New System.Drawing.Point(237, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(63, 23)
        Me.XrTableCell21.Text = "UDesc"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(300, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(63, 23)
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "QTY"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(363, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(63, 23)
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "RATE"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRQAmount
        '
        Me.cellRQAmount.Location = New System.Drawing.Point(426, 0)
        Me.cellRQAmount.Name = "cellRQAmount"
        Me.cellRQAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRQAmount.Size = New System.Drawing.Size(100, 23)
        Me.cellRQAmount.StylePriority.UseTextAlignment = False
        Me.cellRQAmount.Text = "AMOUNT"
        Me.cellRQAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Location = New System.Drawing.Point(526, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(63, 23)
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "TAX"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(589, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(70, 23)
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "TAX VAL"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellunitcap
        '
        Me.cellunitcap.BorderColor = System.Drawing.Color.Black
        Me.cellunitcap.BorderWidth = 1
        Me.cellunitcap.Location = New System.Drawing.Point(659, 0)
        Me.cellunitcap.Name = "cellunitcap"
        Me.cellunitcap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellunitcap.Size = New System.Drawing.Size(91, 23)
        Me.cellunitcap.StylePriority.UseBorderColor = False
        Me.cellunitcap.StylePriority.UseBorders = False
        Me.cellunitcap.StylePriority.UseBorderWidth = False
        Me.cellunitcap.StylePriority.UseTextAlignment = False
        Me.cellunitcap.Text = "TOTAL"
        Me.cellunitcap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblTotal})
        Me.GroupFooter1.Height = 63
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'tblTotal
        '
        Me.tblTotal.BorderColor = System.Drawing.Color.Black
        Me.tblTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTotal.Location = New System.Drawing.Point(0, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13, Me.XrTableRow7, Me.XrTableRow10})
        Me.tblTotal.Size = New System.Drawing.Size(751, 63)
        Me.tblTotal.StylePriority.UseBorderColor = False
        Me.tblTotal.StylePriority.UseBorders = False
        Me.tblTotal.StylePriority.UseFont = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell25, Me.XrTableCell28, Me.XrTableCell29})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(751, 21)
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(547, 21)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Location = New System.Drawing.Point(547, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(97, 21)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Location = New System.Drawing.Point(644, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(17, 21)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Location = New System.Drawing.Point(661, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(90, 21)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellAmtinWords, Me.cellGrandTotal, Me.XrTableCell17, Me.cellTotalAmount})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(751, 21)
        Me.XrTableRow7.StylePriority.UseBorderColor = False
        Me.XrTableRow7.StylePriority.UseBorders = False
        '
        'cellAmtinWords
        '
        Me.cellAmtinWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellAmtinWords.Location = New System.Drawing.Point(0, 0)
        Me.cellAmtinWords.Multiline = True
        Me.cellAmtinWords.Name = "cellAmtinWords"
        Me.cellAmtinWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmtinWords.Size = New System.Drawing.Size(547, 21)
        Me.cellAmtinWords.StylePriority.UseBorders = False
        Me.cellAmtinWords.StylePriority.UseFont = False
        Me.cellAmtinWords.StylePriority.UseTextAlignment = False
        Me.cellAmtinWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellGrandTotal
        '
        Me.cellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGrandTotal.Location = New System.Drawing.Point(547, 0)
        Me.cellGrandTotal.Name = "cellGrandTotal"
        Me.cellGrandTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrandTotal.Size = New System.Drawing.Size(97, 21)
        Me.cellGrandTotal.StylePriority.UseFont = False
        Me.cellGrandTotal.StylePriority.UseTextAlignment = False
        Me.cellGrandTotal.Text = "Grand Total :"
        Me.cellGrandTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(644, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(17, 21)
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTotalAmount.Location = New System.Drawing.Point(661, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(90, 21)
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:#.00}"
        Me.cellTotalAmount.Summary = XrSummary1
        Me.cellTotalAmount.Text = "cellTotalAmount"
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell16})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(751, 21)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(547, 21)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(547, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(97, 21)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(644, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(17, 21)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(661, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(90, 21)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.Height = 351
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow11, Me.XrTableRow12})
        Me.XrTable3.Size = New System.Drawing.Size(756, 202)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(756, 117)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblTaxBreakup})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(756, 117)
        Me.XrTableCell4.Text = "XrTableCell4"
        '
        'tblTaxBreakup
        '
        Me.tblTaxBreakup.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.tblTaxBreakup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTaxBreakup.Location = New System.Drawing.Point(0, 0)
        Me.tblTaxBreakup.Name = "tblTaxBreakup"
        Me.tblTaxBreakup.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.rowSample})
        Me.tblTaxBreakup.Size = New System.Drawing.Size(332, 34)
        Me.tblTaxBreakup.StylePriority.UseBorderColor = False
        Me.tblTaxBreakup.StylePriority.UseFont = False
        Me.tblTaxBreakup.StylePriority.UseTextAlignment = False
        Me.tblTaxBreakup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTaxBreakup, Me.XrTableCell6, Me.cellTax, Me.cellNet})
        Me.XrTableRow8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(332, 17)
        Me.XrTableRow8.StylePriority.UseFont = False
        '
        'cellTaxBreakup
        '
        Me.cellTaxBreakup.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellTaxBreakup.Location = New System.Drawing.Point(0, 0)
        Me.cellTaxBreakup.Name = "cellTaxBreakup"
        Me.cellTaxBreakup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxBreakup.Size = New System.Drawing.Size(86, 17)
        Me.cellTaxBreakup.StylePriority.UseBorders = False
        Me.cellTaxBreakup.StylePriority.UseTextAlignment = False
        Me.cellTaxBreakup.Text = "Tas Desc"
        Me.cellTaxBreakup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Location = New System.Drawing.Point(86, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(90, 17)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Gross"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTax
        '
        Me.cellTax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTax.Location = New System.Drawing.Point(176, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(74, 17)
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.Text = "Tax"
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellNet
        '
        Me.cellNet.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellNet.Location = New System.Drawing.Point(250, 0)
        Me.cellNet.Name = "cellNet"
        Me.cellNet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNet.Size = New System.Drawing.Size(82, 17)
        Me.cellNet.StylePriority.UseBorders = False
        Me.cellNet.StylePriority.UseTextAlignment = False
        Me.cellNet.Text = "Net"
        Me.cellNet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rowSample
        '
        Me.rowSample.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.cellGrossbrkup, Me.XrTableCell18, Me.XrTableCell20})
        Me.rowSample.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowSample.Name = "rowSample"
        Me.rowSample.Size = New System.Drawing.Size(332, 17)
        Me.rowSample.StylePriority.UseFont = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(86, 17)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellGrossbrkup
        '
        Me.cellGrossbrkup.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossbrkup.Location = New System.Drawing.Point(86, 0)
        Me.cellGrossbrkup.Name = "cellGrossbrkup"
        Me.cellGrossbrkup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossbrkup.Size = New System.Drawing.Size(90, 17)
        Me.cellGrossbrkup.StylePriority.UseBorders = False
        Me.cellGrossbrkup.Text = "cellGrossbrkup"
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Location = New System.Drawing.Point(176, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(74, 17)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.Text = "XrTableCell18"
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(82, 17)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "XrTableCell20"
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell22})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(756, 25)
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(540, 25)
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "For"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(540, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(216, 25)
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "EXAMPLE TRADING CO"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26, Me.XrTableCell27})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(756, 60)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(540, 60)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Location = New System.Drawing.Point(540, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(216, 60)
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Authorized"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'Precision
        '
        Me.Precision.Name = "Precision"
        Me.Precision.Value = ""
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(110, 23)
        '
        'RISPrint4BrideRia
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(55, 16, 55, 55)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Precision})
        Me.Version = "8.2"
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTaxBreakup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellToStore As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHead As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellFromStore As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTransType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblISDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblToStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblISNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellunitcap As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblProduct As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSerialNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Precision As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents pbLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStrBrandName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTaxDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblTaxBreakup As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellTaxBreakup As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rowSample As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrossbrkup As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellAmtinWords As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTaxVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrandTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRQAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
End Class
