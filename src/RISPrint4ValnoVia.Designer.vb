<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RISPrint4ValnoVia
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Page Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Page Designer
    'It can be modified using the Page Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellProductCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnits = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.txtBillDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtISN = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreAddress2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreAddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtReceiverName = New DevExpress.XtraReports.UI.XRLabel
        Me.txtReceiverAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.txtInvNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtDCNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.txtGPNo = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossTaxAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable12
        '
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable12.Location = New System.Drawing.Point(17, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable12.Size = New System.Drawing.Size(758, 20)
        Me.XrTable12.StylePriority.UseBorders = False
        Me.XrTable12.StylePriority.UseFont = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellProductCode, Me.cellProductName, Me.cellUnits, Me.cellQty, Me.cellRate, Me.cellAmount, Me.cellTax, Me.cellTaxAmount, Me.cellTotalAmount})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(758, 20)
        '
        'cellProductCode
        '
        Me.cellProductCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellProductCode.Location = New System.Drawing.Point(0, 0)
        Me.cellProductCode.Name = "cellProductCode"
        Me.cellProductCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductCode.Size = New System.Drawing.Size(67, 20)
        Me.cellProductCode.StylePriority.UseBorders = False
        Me.cellProductCode.StylePriority.UseTextAlignment = False
        Me.cellProductCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellProductName
        '
        Me.cellProductName.BorderColor = System.Drawing.SystemColors.ControlText
        Me.cellProductName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellProductName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellProductName.Location = New System.Drawing.Point(67, 0)
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(141, 20)
        Me.cellProductName.StylePriority.UseBorderColor = False
        Me.cellProductName.StylePriority.UseBorders = False
        Me.cellProductName.StylePriority.UseFont = False
        Me.cellProductName.StylePriority.UseTextAlignment = False
        Me.cellProductName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellUnits
        '
        Me.cellUnits.BorderColor = System.Drawing.SystemColors.ControlText
        Me.cellUnits.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellUnits.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnits.Location = New System.Drawing.Point(208, 0)
        Me.cellUnits.Name = "cellUnits"
        Me.cellUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnits.Size = New System.Drawing.Size(50, 20)
        Me.cellUnits.StylePriority.UseBorderColor = False
        Me.cellUnits.StylePriority.UseBorders = False
        Me.cellUnits.StylePriority.UseFont = False
        Me.cellUnits.StylePriority.UseTextAlignment = False
        Me.cellUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellQty
        '
        Me.cellQty.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQty.Location = New System.Drawing.Point(258, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(50, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.BorderColor = System.Drawing.SystemColors.ControlText
        Me.cellRate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRate.Location = New System.Drawing.Point(308, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(58, 20)
        Me.cellRate.StylePriority.UseBorderColor = False
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.BorderColor = System.Drawing.SystemColors.ControlText
        Me.cellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmount.Location = New System.Drawing.Point(366, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(75, 20)
        Me.cellAmount.StylePriority.UseBorderColor = False
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseFont = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTax
        '
        Me.cellTax.BorderColor = System.Drawing.SystemColors.ControlText
        Me.cellTax.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTax.Location = New System.Drawing.Point(441, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(75, 20)
        Me.cellTax.StylePriority.UseBorderColor = False
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseFont = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTaxAmount
        '
        Me.cellTaxAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTaxAmount.Location = New System.Drawing.Point(516, 0)
        Me.cellTaxAmount.Name = "cellTaxAmount"
        Me.cellTaxAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxAmount.Size = New System.Drawing.Size(108, 20)
        Me.cellTaxAmount.StylePriority.UseBorders = False
        Me.cellTaxAmount.StylePriority.UseTextAlignment = False
        Me.cellTaxAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.BorderColor = System.Drawing.SystemColors.ControlText
        Me.cellTotalAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmount.Location = New System.Drawing.Point(624, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(134, 20)
        Me.cellTotalAmount.StylePriority.UseBorderColor = False
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 325
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Location = New System.Drawing.Point(17, 8)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(758, 317)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(758, 317)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtBillDate, Me.XrLabel18, Me.txtISN, Me.XrLabel17, Me.XrLabel2, Me.lblStoreAddress2, Me.lblStoreAddress1, Me.lblStoreName, Me.XrLabel8, Me.txtReceiverName, Me.txtReceiverAddress, Me.txtInvNo, Me.XrLabel14, Me.XrLabel15, Me.txtDCNo, Me.XrLabel16, Me.txtGPNo})
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(758, 317)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Text = "XrTableCell2"
        '
        'txtBillDate
        '
        Me.txtBillDate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtBillDate.Location = New System.Drawing.Point(675, 217)
        Me.txtBillDate.Name = "txtBillDate"
        Me.txtBillDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBillDate.Size = New System.Drawing.Size(83, 25)
        Me.txtBillDate.StylePriority.UseBorders = False
        Me.txtBillDate.StylePriority.UseTextAlignment = False
        Me.txtBillDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.Location = New System.Drawing.Point(617, 217)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(58, 25)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "DATE:"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtISN
        '
        Me.txtISN.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtISN.Location = New System.Drawing.Point(675, 192)
        Me.txtISN.Name = "txtISN"
        Me.txtISN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtISN.Size = New System.Drawing.Size(83, 25)
        Me.txtISN.StylePriority.UseBorders = False
        Me.txtISN.StylePriority.UseTextAlignment = False
        Me.txtISN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel17.Location = New System.Drawing.Point(617, 192)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(58, 25)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "ISN NO."
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(208, 142)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(367, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "INTERNAL SALES NOTE"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStoreAddress2
        '
        Me.lblStoreAddress2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAddress2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAddress2.Location = New System.Drawing.Point(108, 75)
        Me.lblStoreAddress2.Multiline = True
        Me.lblStoreAddress2.Name = "lblStoreAddress2"
        Me.lblStoreAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAddress2.Size = New System.Drawing.Size(533, 33)
        Me.lblStoreAddress2.StylePriority.UseBorders = False
        Me.lblStoreAddress2.StylePriority.UseFont = False
        Me.lblStoreAddress2.StylePriority.UseTextAlignment = False
        Me.lblStoreAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStoreAddress1
        '
        Me.lblStoreAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAddress1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAddress1.Location = New System.Drawing.Point(108, 42)
        Me.lblStoreAddress1.Multiline = True
        Me.lblStoreAddress1.Name = "lblStoreAddress1"
        Me.lblStoreAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAddress1.Size = New System.Drawing.Size(533, 33)
        Me.lblStoreAddress1.StylePriority.UseBorders = False
        Me.lblStoreAddress1.StylePriority.UseFont = False
        Me.lblStoreAddress1.StylePriority.UseTextAlignment = False
        Me.lblStoreAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStoreName
        '
        Me.lblStoreName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreName.Location = New System.Drawing.Point(108, 17)
        Me.lblStoreName.Multiline = True
        Me.lblStoreName.Name = "lblStoreName"
        Me.lblStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreName.Size = New System.Drawing.Size(534, 25)
        Me.lblStoreName.StylePriority.UseBorders = False
        Me.lblStoreName.StylePriority.UseFont = False
        Me.lblStoreName.StylePriority.UseTextAlignment = False
        Me.lblStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel8.Location = New System.Drawing.Point(0, 192)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(133, 50)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "RECEIVER'S NAME:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtReceiverName
        '
        Me.txtReceiverName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.txtReceiverName.Location = New System.Drawing.Point(133, 192)
        Me.txtReceiverName.Name = "txtReceiverName"
        Me.txtReceiverName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtReceiverName.Size = New System.Drawing.Size(350, 25)
        Me.txtReceiverName.StylePriority.UseBorders = False
        Me.txtReceiverName.StylePriority.UseTextAlignment = False
        Me.txtReceiverName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtReceiverAddress
        '
        Me.txtReceiverAddress.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtReceiverAddress.Location = New System.Drawing.Point(133, 217)
        Me.txtReceiverAddress.Name = "txtReceiverAddress"
        Me.txtReceiverAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtReceiverAddress.Size = New System.Drawing.Size(350, 25)
        Me.txtReceiverAddress.StylePriority.UseBorders = False
        Me.txtReceiverAddress.StylePriority.UseTextAlignment = False
        Me.txtReceiverAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtInvNo
        '
        Me.txtInvNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtInvNo.Location = New System.Drawing.Point(133, 242)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtInvNo.Size = New System.Drawing.Size(350, 25)
        Me.txtInvNo.StylePriority.UseBorders = False
        Me.txtInvNo.StylePriority.UseTextAlignment = False
        Me.txtInvNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.Location = New System.Drawing.Point(0, 242)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "INV NO.& DATE:"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.Location = New System.Drawing.Point(0, 267)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "D.C NO & DATE :"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtDCNo
        '
        Me.txtDCNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDCNo.Location = New System.Drawing.Point(133, 267)
        Me.txtDCNo.Name = "txtDCNo"
        Me.txtDCNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDCNo.Size = New System.Drawing.Size(350, 25)
        Me.txtDCNo.StylePriority.UseBorders = False
        Me.txtDCNo.StylePriority.UseTextAlignment = False
        Me.txtDCNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.Location = New System.Drawing.Point(0, 292)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(133, 25)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "G.P NO & DATE:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtGPNo
        '
        Me.txtGPNo.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.txtGPNo.Location = New System.Drawing.Point(133, 292)
        Me.txtGPNo.Name = "txtGPNo"
        Me.txtGPNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtGPNo.Size = New System.Drawing.Size(350, 25)
        Me.txtGPNo.StylePriority.UseBorders = False
        Me.txtGPNo.StylePriority.UseTextAlignment = False
        Me.txtGPNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 25
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.Location = New System.Drawing.Point(17, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(758, 25)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell4, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(758, 25)
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(67, 25)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = "CODE"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(67, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(141, 25)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "ITEM DESCRIPTION"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(208, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(50, 25)
        Me.XrTableCell5.Text = "UNITS"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(258, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(50, 25)
        Me.XrTableCell4.Text = "QTY"
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(308, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(58, 25)
        Me.XrTableCell6.Text = "RATE"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(366, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(75, 25)
        Me.XrTableCell7.Text = "AMOUNT"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(441, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(75, 25)
        Me.XrTableCell8.Text = "TAX"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(516, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(108, 25)
        Me.XrTableCell9.Text = "TAX AMOUNT"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(624, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(134, 25)
        Me.XrTableCell10.Text = "TOTAL AMOUNT"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.ReportFooter.Height = 25
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable4.Location = New System.Drawing.Point(17, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(758, 25)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.cellGrossAmount, Me.XrTableCell12, Me.cellGrossTaxAmount, Me.cellGrossTotalAmount})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(758, 25)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(366, 25)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "TOTAL"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellGrossAmount
        '
        Me.cellGrossAmount.Location = New System.Drawing.Point(366, 0)
        Me.cellGrossAmount.Name = "cellGrossAmount"
        Me.cellGrossAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmount.Size = New System.Drawing.Size(75, 25)
        Me.cellGrossAmount.StylePriority.UseTextAlignment = False
        Me.cellGrossAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(441, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(75, 25)
        Me.XrTableCell12.StylePriority.UseBorders = False
        '
        'cellGrossTaxAmount
        '
        Me.cellGrossTaxAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossTaxAmount.Location = New System.Drawing.Point(516, 0)
        Me.cellGrossTaxAmount.Name = "cellGrossTaxAmount"
        Me.cellGrossTaxAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossTaxAmount.Size = New System.Drawing.Size(108, 25)
        Me.cellGrossTaxAmount.StylePriority.UseBorders = False
        Me.cellGrossTaxAmount.StylePriority.UseTextAlignment = False
        Me.cellGrossTaxAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGrossTotalAmount
        '
        Me.cellGrossTotalAmount.Location = New System.Drawing.Point(624, 0)
        Me.cellGrossTotalAmount.Name = "cellGrossTotalAmount"
        Me.cellGrossTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossTotalAmount.Size = New System.Drawing.Size(134, 25)
        Me.cellGrossTotalAmount.StylePriority.UseTextAlignment = False
        Me.cellGrossTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RISPrint4ValnoVia
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 44, 20, 20)
        Me.Version = "8.2"
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblStoreAddress1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable12 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellProductName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreAddress2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBillDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtISN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtGPNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDCNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtInvNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtReceiverAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtReceiverName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTaxAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrossTaxAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrossTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellGrossAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProductCode As DevExpress.XtraReports.UI.XRTableCell
End Class
