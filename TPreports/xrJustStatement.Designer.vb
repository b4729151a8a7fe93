Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports ComponentModel = System.ComponentModel

Partial Public Class xrJustStatement
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(xrJustStatement))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLineItem = New DevExpress.XtraReports.UI.XRLine()
        Me.xrTableItem = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcComp = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.EstItemNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.SchItemNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcUnit = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.CurrentEstDataSet1 = New torriVio.CurrentEstDataSet()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.SubHeadHeader = New DevExpress.XtraReports.UI.XRLabel()
        Me.fUnit = New DevExpress.XtraReports.UI.CalculatedField()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fSchItemNo = New DevExpress.XtraReports.UI.CalculatedField()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell83 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell85 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrTableRowRebate = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRowNetAmt = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableStamps2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableStamps1 = New DevExpress.XtraReports.UI.XRTable()
        Me.xrrTop1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrrTop2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcTopLeft = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcTopRight = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrrBottom1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrrBottom2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcBottomLeft = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcBottomRight = New DevExpress.XtraReports.UI.XRTableCell()
        Me.fRebate = New DevExpress.XtraReports.UI.CalculatedField()
        Me.fJperLabel = New DevExpress.XtraReports.UI.CalculatedField()
        Me.fJperECPT = New DevExpress.XtraReports.UI.CalculatedField()
        Me.fL1perECPT = New DevExpress.XtraReports.UI.CalculatedField()
        Me.fL1perJust = New DevExpress.XtraReports.UI.CalculatedField()
        Me.fL1ECPTperLabel = New DevExpress.XtraReports.UI.CalculatedField()
        Me.fL1JustPerLabel = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me.xrTableItem, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentEstDataSet1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableStamps2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableStamps1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLineItem, Me.xrTableItem})
        Me.Detail.Height = 42
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Sortby", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.StylePriority.UsePadding = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLineItem
        '
        Me.XrLineItem.Location = New System.Drawing.Point(0, 33)
        Me.XrLineItem.Name = "XrLineItem"
        Me.XrLineItem.Size = New System.Drawing.Size(1046, 9)
        '
        'xrTableItem
        '
        Me.xrTableItem.Font = New System.Drawing.Font("Arial", 8.75!)
        Me.xrTableItem.Location = New System.Drawing.Point(1, 0)
        Me.xrTableItem.Name = "xrTableItem"
        Me.xrTableItem.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.xrTableItem.Size = New System.Drawing.Size(1046, 28)
        Me.xrTableItem.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcComp, Me.xrcDescription, Me.xrcUnit, Me.xrcQty, Me.xrcRate, Me.XrTableCell31, Me.xrcAmount, Me.XrTableCell30, Me.XrTableCell29, Me.XrTableCell32, Me.XrTableCell33})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1046, 28)
        '
        'xrcComp
        '
        Me.xrcComp.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.xrcComp.Location = New System.Drawing.Point(0, 0)
        Me.xrcComp.Name = "xrcComp"
        Me.xrcComp.Size = New System.Drawing.Size(76, 28)
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4})
        Me.XrTable3.Size = New System.Drawing.Size(75, 28)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.EstItemNo})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(75, 14)
        '
        'EstItemNo
        '
        Me.EstItemNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EstItemNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.EstItemNum", "")})
        Me.EstItemNo.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Underline)
        Me.EstItemNo.Location = New System.Drawing.Point(0, 0)
        Me.EstItemNo.Name = "EstItemNo"
        Me.EstItemNo.Size = New System.Drawing.Size(75, 14)
        Me.EstItemNo.StylePriority.UseBorders = False
        Me.EstItemNo.StylePriority.UseFont = False
        Me.EstItemNo.StylePriority.UseTextAlignment = False
        Me.EstItemNo.Text = "EstItemNo"
        Me.EstItemNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.SchItemNo})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(75, 14)
        '
        'SchItemNo
        '
        Me.SchItemNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.fSchItemNo", "")})
        Me.SchItemNo.Font = New System.Drawing.Font("Times New Roman", 8.75!, System.Drawing.FontStyle.Italic)
        Me.SchItemNo.Location = New System.Drawing.Point(0, 0)
        Me.SchItemNo.Name = "SchItemNo"
        Me.SchItemNo.Size = New System.Drawing.Size(75, 14)
        Me.SchItemNo.StylePriority.UseFont = False
        Me.SchItemNo.Text = "SchItemNo"
        '
        'xrcDescription
        '
        Me.xrcDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Description", "")})
        Me.xrcDescription.Location = New System.Drawing.Point(76, 0)
        Me.xrcDescription.Multiline = True
        Me.xrcDescription.Name = "xrcDescription"
        Me.xrcDescription.Size = New System.Drawing.Size(273, 28)
        Me.xrcDescription.StylePriority.UseTextAlignment = False
        Me.xrcDescription.Text = "xrcDescription"
        Me.xrcDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomJustify
        '
        'xrcUnit
        '
        Me.xrcUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.fUnit", "{0}")})
        Me.xrcUnit.Location = New System.Drawing.Point(349, 0)
        Me.xrcUnit.Name = "xrcUnit"
        Me.xrcUnit.Size = New System.Drawing.Size(77, 28)
        Me.xrcUnit.StylePriority.UseTextAlignment = False
        Me.xrcUnit.Text = "xrcUnit"
        Me.xrcUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcQty
        '
        Me.xrcQty.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Quantity", "{0}")})
        Me.xrcQty.Location = New System.Drawing.Point(426, 0)
        Me.xrcQty.Name = "xrcQty"
        Me.xrcQty.Size = New System.Drawing.Size(75, 28)
        Me.xrcQty.StylePriority.UseTextAlignment = False
        Me.xrcQty.Text = "xrcQty"
        Me.xrcQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcRate
        '
        Me.xrcRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Rate", "{0:0.00}")})
        Me.xrcRate.Location = New System.Drawing.Point(501, 0)
        Me.xrcRate.Name = "xrcRate"
        Me.xrcRate.Size = New System.Drawing.Size(75, 28)
        Me.xrcRate.StylePriority.UseTextAlignment = False
        Me.xrcRate.Text = "xrcRate"
        Me.xrcRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell31
        '
        Me.XrTableCell31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Amount", "{0:#,#}")})
        Me.XrTableCell31.Location = New System.Drawing.Point(576, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Size = New System.Drawing.Size(81, 28)
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcAmount
        '
        Me.xrcAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.EstAmtForJust", "{0:#,#}")})
        Me.xrcAmount.Location = New System.Drawing.Point(657, 0)
        Me.xrcAmount.Name = "xrcAmount"
        Me.xrcAmount.Size = New System.Drawing.Size(79, 28)
        Me.xrcAmount.StylePriority.UseTextAlignment = False
        Me.xrcAmount.Text = "xrcAmount"
        Me.xrcAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell30
        '
        Me.XrTableCell30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.JustRate", "{0:0.00}")})
        Me.XrTableCell30.Location = New System.Drawing.Point(736, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Size = New System.Drawing.Size(75, 28)
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = "XrTableCell30"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell29
        '
        Me.XrTableCell29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.JustAmt", "{0:#,#}")})
        Me.XrTableCell29.Location = New System.Drawing.Point(811, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Size = New System.Drawing.Size(80, 28)
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "XrTableCell29"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell32
        '
        Me.XrTableCell32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.L1Rate", "{0:0.00}")})
        Me.XrTableCell32.Location = New System.Drawing.Point(891, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Size = New System.Drawing.Size(75, 28)
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "XrTableCell32"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell33
        '
        Me.XrTableCell33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.L1Amt", "{0:#,#}")})
        Me.XrTableCell33.Location = New System.Drawing.Point(966, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Size = New System.Drawing.Size(80, 28)
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = "XrTableCell33"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.XrTable6})
        Me.PageHeader.Height = 60
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable4.Size = New System.Drawing.Size(1046, 17)
        Me.XrTable4.StylePriority.UsePadding = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell34, Me.XrTableCell2})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(1046, 17)
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell34.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Size = New System.Drawing.Size(37, 17)
        Me.XrTableCell34.StylePriority.UseFont = False
        Me.XrTableCell34.Text = "N/W:"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstData.NameOfWork", "")})
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell2.Location = New System.Drawing.Point(37, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Size = New System.Drawing.Size(1009, 17)
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomJustify
        '
        'XrTable6
        '
        Me.XrTable6.BackColor = System.Drawing.Color.LightGray
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTable6.Location = New System.Drawing.Point(0, 25)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow15})
        Me.XrTable6.Size = New System.Drawing.Size(1046, 34)
        Me.XrTable6.StylePriority.UseBackColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46, Me.XrTableCell47, Me.XrTableCell48, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell55})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(1046, 17)
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell46.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Size = New System.Drawing.Size(79, 17)
        Me.XrTableCell46.StylePriority.UseBorders = False
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell47.Location = New System.Drawing.Point(79, 0)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Size = New System.Drawing.Size(273, 17)
        Me.XrTableCell47.StylePriority.UseBorders = False
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell48.Location = New System.Drawing.Point(352, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Size = New System.Drawing.Size(77, 17)
        Me.XrTableCell48.StylePriority.UseBorders = False
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell49.Location = New System.Drawing.Point(429, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Size = New System.Drawing.Size(75, 17)
        Me.XrTableCell49.StylePriority.UseBorders = False
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Location = New System.Drawing.Point(504, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Size = New System.Drawing.Size(154, 17)
        Me.XrTableCell50.StylePriority.UseTextAlignment = False
        Me.XrTableCell50.Text = "Estimate"
        Me.XrTableCell50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell52.Location = New System.Drawing.Point(658, 0)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.StylePriority.UseTextAlignment = False
        Me.XrTableCell52.Text = "Est Amt Taken"
        Me.XrTableCell52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Location = New System.Drawing.Point(741, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Size = New System.Drawing.Size(148, 17)
        Me.XrTableCell53.StylePriority.UseTextAlignment = False
        Me.XrTableCell53.Text = "Justification"
        Me.XrTableCell53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Location = New System.Drawing.Point(889, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Size = New System.Drawing.Size(157, 17)
        Me.XrTableCell55.StylePriority.UseTextAlignment = False
        Me.XrTableCell55.Text = "Lowest Tender"
        Me.XrTableCell55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell35, Me.XrTableCell37, Me.XrTableCell36, Me.XrTableCell38, Me.XrTableCell39})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(1046, 17)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Size = New System.Drawing.Size(79, 17)
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "Item No."
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(79, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Size = New System.Drawing.Size(273, 17)
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Description"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Location = New System.Drawing.Point(352, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Size = New System.Drawing.Size(77, 17)
        Me.XrTableCell25.Text = "Unit"
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Location = New System.Drawing.Point(429, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Size = New System.Drawing.Size(75, 17)
        Me.XrTableCell26.Text = "Quantity"
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Location = New System.Drawing.Point(504, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Size = New System.Drawing.Size(75, 17)
        Me.XrTableCell27.Text = "Rate"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Location = New System.Drawing.Point(579, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Size = New System.Drawing.Size(79, 17)
        Me.XrTableCell28.Text = "Amount"
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Location = New System.Drawing.Point(658, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        Me.XrTableCell35.Text = "for Justification"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Location = New System.Drawing.Point(741, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Size = New System.Drawing.Size(68, 17)
        Me.XrTableCell37.Text = "Rate"
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Location = New System.Drawing.Point(809, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Size = New System.Drawing.Size(80, 17)
        Me.XrTableCell36.Text = "Amount"
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Location = New System.Drawing.Point(889, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Size = New System.Drawing.Size(75, 17)
        Me.XrTableCell38.Text = "Rate"
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Location = New System.Drawing.Point(964, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Size = New System.Drawing.Size(82, 17)
        Me.XrTableCell39.Text = "Amount"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.XrLabel6, Me.XrPageInfo1})
        Me.PageFooter.Height = 27
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine4
        '
        Me.XrLine4.Location = New System.Drawing.Point(0, 0)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.Size = New System.Drawing.Size(1046, 9)
        '
        'XrLabel6
        '
        Me.XrLabel6.Location = New System.Drawing.Point(464, 10)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(58, 17)
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Page:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "{0}/{N}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(526, 10)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(58, 17)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CurrentEstDataSet1
        '
        Me.CurrentEstDataSet1.DataSetName = "CurrentEstDataSet"
        Me.CurrentEstDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.SubHeadHeader})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("SubHeadNo", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.Height = 26
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'SubHeadHeader
        '
        Me.SubHeadHeader.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.SubHeadHeader.Location = New System.Drawing.Point(0, 3)
        Me.SubHeadHeader.Name = "SubHeadHeader"
        Me.SubHeadHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SubHeadHeader.Size = New System.Drawing.Size(1046, 17)
        Me.SubHeadHeader.StylePriority.UseFont = False
        Me.SubHeadHeader.Text = "SubHeadHeader"
        '
        'fUnit
        '
        Me.fUnit.DataMember = "Items"
        Me.fUnit.DataSource = Me.CurrentEstDataSet1
        Me.fUnit.Expression = "Iif([UnitMod] == 1,[Unit]  ,[UnitMod] + ' ' + [Unit])"
        Me.fUnit.Name = "fUnit"
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.ReportHeader.Height = 27
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(1046, 25)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "JUSTIFICATION STATEMENT"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fSchItemNo
        '
        Me.fSchItemNo.DataMember = "Items"
        Me.fSchItemNo.DataSource = Me.CurrentEstDataSet1
        Me.fSchItemNo.Expression = "Iif([ItemTyp] == 2,'M' + [ItemNum]  ,Iif([ItemTyp] == 3,'NS' + [ItemNum]  ,[ItemN" & _
            "um] ) )"
        Me.fSchItemNo.Name = "fSchItemNo"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 1
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrTable2, Me.XrTableStamps2, Me.XrTableStamps1})
        Me.ReportFooter.Height = 479
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTable1.KeepTogether = True
        Me.XrTable1.Location = New System.Drawing.Point(4, 79)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow16, Me.XrTableRow10})
        Me.XrTable1.Size = New System.Drawing.Size(1043, 120)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell45, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(1043, 20)
        Me.XrTableRow5.StylePriority.UseTextAlignment = False
        Me.XrTableRow5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Size = New System.Drawing.Size(303, 20)
        Me.XrTableCell1.Text = "Estimated Cost Put to Tender :"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.TotalAmount", "Rs. {0:#,#}")})
        Me.XrTableCell3.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Size = New System.Drawing.Size(109, 20)
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Size = New System.Drawing.Size(27, 20)
        Me.XrTableCell45.Text = " "
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Size = New System.Drawing.Size(318, 20)
        Me.XrTableCell4.Text = "Justification amount for the ECPT on prorata basis:"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.JustAmtForTotalEC", "Rs. {0:#,#}")})
        Me.XrTableCell5.Location = New System.Drawing.Point(757, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Size = New System.Drawing.Size(114, 20)
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(871, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Size = New System.Drawing.Size(172, 20)
        Me.XrTableCell6.Text = " "
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.XrTableCell54, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell60, Me.XrTableCell61})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(1043, 20)
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Size = New System.Drawing.Size(303, 20)
        Me.XrTableCell51.Text = "Estimated Cost considered for justification:"
        '
        'XrTableCell54
        '
        Me.XrTableCell54.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.jTotalAmount", "Rs. {0:#,#}")})
        Me.XrTableCell54.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Size = New System.Drawing.Size(109, 20)
        Me.XrTableCell54.StylePriority.UseTextAlignment = False
        Me.XrTableCell54.Text = "XrTableCell54"
        Me.XrTableCell54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Size = New System.Drawing.Size(27, 20)
        Me.XrTableCell56.Text = " "
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Size = New System.Drawing.Size(318, 20)
        Me.XrTableCell57.Text = "Justification percentage on ECPT:"
        '
        'XrTableCell60
        '
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fJperECPT", "")})
        Me.XrTableCell60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell60.Location = New System.Drawing.Point(757, 0)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Size = New System.Drawing.Size(114, 20)
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        Me.XrTableCell60.Text = "XrTableCell60"
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell61
        '
        Me.XrTableCell61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fJperLabel", "")})
        Me.XrTableCell61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell61.Location = New System.Drawing.Point(871, 0)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Size = New System.Drawing.Size(172, 20)
        Me.XrTableCell61.StylePriority.UseFont = False
        Me.XrTableCell61.Text = "XrTableCell61"
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.XrTableCell65, Me.XrTableCell66, Me.XrTableCell67})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(1043, 20)
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Size = New System.Drawing.Size(303, 20)
        Me.XrTableCell62.Text = "%ge of Estimated Cost considered for justification:"
        '
        'XrTableCell63
        '
        Me.XrTableCell63.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.TotalPer", "{0:0.00}%")})
        Me.XrTableCell63.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Size = New System.Drawing.Size(109, 20)
        Me.XrTableCell63.StylePriority.UseTextAlignment = False
        Me.XrTableCell63.Text = "XrTableCell63"
        Me.XrTableCell63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Size = New System.Drawing.Size(27, 20)
        Me.XrTableCell64.Text = " "
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Size = New System.Drawing.Size(318, 20)
        Me.XrTableCell65.StylePriority.UseTextAlignment = False
        Me.XrTableCell65.Text = "Tender amount of the lowest tenderer:"
        Me.XrTableCell65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableCell66
        '
        Me.XrTableCell66.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.L1NetAmt", "Rs. {0:#,#}")})
        Me.XrTableCell66.Location = New System.Drawing.Point(757, 0)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Size = New System.Drawing.Size(114, 20)
        Me.XrTableCell66.StylePriority.UseTextAlignment = False
        Me.XrTableCell66.Text = "XrTableCell66"
        Me.XrTableCell66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Location = New System.Drawing.Point(871, 0)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Size = New System.Drawing.Size(172, 20)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70, Me.XrTableCell71, Me.XrTableCell72, Me.XrTableCell73})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(1043, 20)
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Size = New System.Drawing.Size(303, 20)
        Me.XrTableCell68.Text = "Justification amount for the estimated cost cosidered for justification:"
        '
        'XrTableCell69
        '
        Me.XrTableCell69.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.JustAmt", "Rs. {0:#,#}")})
        Me.XrTableCell69.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Size = New System.Drawing.Size(109, 20)
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.Text = "XrTableCell69"
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell70
        '
        Me.XrTableCell70.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Size = New System.Drawing.Size(27, 20)
        Me.XrTableCell70.Text = " "
        '
        'XrTableCell71
        '
        Me.XrTableCell71.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.L1name", "")})
        Me.XrTableCell71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell71.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Size = New System.Drawing.Size(318, 20)
        Me.XrTableCell71.StylePriority.UseFont = False
        Me.XrTableCell71.StylePriority.UseTextAlignment = False
        Me.XrTableCell71.Text = "XrTableCell71"
        Me.XrTableCell71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Location = New System.Drawing.Point(757, 0)
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Size = New System.Drawing.Size(114, 20)
        Me.XrTableCell72.StylePriority.UseTextAlignment = False
        Me.XrTableCell72.Text = " "
        Me.XrTableCell72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Location = New System.Drawing.Point(871, 0)
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Size = New System.Drawing.Size(172, 20)
        Me.XrTableCell73.Text = " "
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83, Me.XrTableCell84, Me.XrTableCell85})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(1043, 20)
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Size = New System.Drawing.Size(303, 20)
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Size = New System.Drawing.Size(109, 20)
        Me.XrTableCell81.StylePriority.UseTextAlignment = False
        Me.XrTableCell81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Size = New System.Drawing.Size(27, 20)
        Me.XrTableCell82.Text = " "
        '
        'XrTableCell83
        '
        Me.XrTableCell83.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Size = New System.Drawing.Size(318, 20)
        Me.XrTableCell83.Text = "Position of lowest tender on Estimated Cost for Tender :"
        '
        'XrTableCell84
        '
        Me.XrTableCell84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fL1perECPT", "")})
        Me.XrTableCell84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell84.Location = New System.Drawing.Point(757, 0)
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Size = New System.Drawing.Size(114, 20)
        Me.XrTableCell84.StylePriority.UseFont = False
        Me.XrTableCell84.StylePriority.UseTextAlignment = False
        Me.XrTableCell84.Text = "XrTableCell84"
        Me.XrTableCell84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell85
        '
        Me.XrTableCell85.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fL1ECPTperLabel", "")})
        Me.XrTableCell85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell85.Location = New System.Drawing.Point(871, 0)
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Size = New System.Drawing.Size(172, 20)
        Me.XrTableCell85.StylePriority.UseFont = False
        Me.XrTableCell85.Text = "XrTableCell85"
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell77, Me.XrTableCell78, Me.XrTableCell79})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(1043, 20)
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Size = New System.Drawing.Size(303, 20)
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Location = New System.Drawing.Point(303, 0)
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Size = New System.Drawing.Size(109, 20)
        Me.XrTableCell75.StylePriority.UseTextAlignment = False
        Me.XrTableCell75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell76
        '
        Me.XrTableCell76.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Size = New System.Drawing.Size(27, 20)
        Me.XrTableCell76.Text = " "
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Size = New System.Drawing.Size(318, 20)
        Me.XrTableCell77.Text = "Position of lowest tender on Justified Amount:"
        '
        'XrTableCell78
        '
        Me.XrTableCell78.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fL1perJust", "")})
        Me.XrTableCell78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell78.Location = New System.Drawing.Point(757, 0)
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Size = New System.Drawing.Size(114, 20)
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.StylePriority.UseTextAlignment = False
        Me.XrTableCell78.Text = "XrTableCell78"
        Me.XrTableCell78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell79
        '
        Me.XrTableCell79.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fL1JustPerLabel", "")})
        Me.XrTableCell79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell79.Location = New System.Drawing.Point(871, 0)
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Size = New System.Drawing.Size(172, 20)
        Me.XrTableCell79.StylePriority.UseFont = False
        Me.XrTableCell79.Text = "XrTableCell79"
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 8.75!)
        Me.XrTable2.KeepTogether = True
        Me.XrTable2.Location = New System.Drawing.Point(0, 4)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.xrTableRowRebate, Me.XrTableRowNetAmt})
        Me.XrTable2.Size = New System.Drawing.Size(1046, 60)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(1046, 20)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Size = New System.Drawing.Size(562, 20)
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Total :  "
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell9
        '
        Me.XrTableCell9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.TotalAmount", "{0:#,#}")})
        Me.XrTableCell9.Location = New System.Drawing.Point(562, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Size = New System.Drawing.Size(96, 20)
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell10
        '
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.jTotalAmount", "{0:#,#}")})
        Me.XrTableCell10.Location = New System.Drawing.Point(658, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Size = New System.Drawing.Size(81, 20)
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Location = New System.Drawing.Point(739, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Size = New System.Drawing.Size(57, 20)
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell41
        '
        Me.XrTableCell41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.JustAmt", "{0:#,#}")})
        Me.XrTableCell41.Location = New System.Drawing.Point(796, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Size = New System.Drawing.Size(96, 20)
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.Text = "XrTableCell41"
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Location = New System.Drawing.Point(892, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Size = New System.Drawing.Size(62, 20)
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell43
        '
        Me.XrTableCell43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.L1Amt", "{0:#,#}")})
        Me.XrTableCell43.Location = New System.Drawing.Point(954, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Size = New System.Drawing.Size(92, 20)
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        Me.XrTableCell43.Text = "XrTableCell43"
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrTableRowRebate
        '
        Me.xrTableRowRebate.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell44})
        Me.xrTableRowRebate.Name = "xrTableRowRebate"
        Me.xrTableRowRebate.Size = New System.Drawing.Size(1046, 20)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.fRebate", "")})
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Size = New System.Drawing.Size(954, 20)
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell44
        '
        Me.XrTableCell44.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.L1RebateAmt", "(-){0:#,#}")})
        Me.XrTableCell44.Location = New System.Drawing.Point(954, 0)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Size = New System.Drawing.Size(92, 20)
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        Me.XrTableCell44.Text = "XrTableCell44"
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRowNetAmt
        '
        Me.XrTableRowNetAmt.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59})
        Me.XrTableRowNetAmt.Name = "XrTableRowNetAmt"
        Me.XrTableRowNetAmt.Size = New System.Drawing.Size(1046, 20)
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Size = New System.Drawing.Size(954, 20)
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.L1NetAmt", "{0:#,#}")})
        Me.XrTableCell59.Location = New System.Drawing.Point(954, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Size = New System.Drawing.Size(92, 20)
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "XrTableCell59"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableStamps2
        '
        Me.XrTableStamps2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableStamps2.KeepTogether = True
        Me.XrTableStamps2.Location = New System.Drawing.Point(192, 354)
        Me.XrTableStamps2.Name = "XrTableStamps2"
        Me.XrTableStamps2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTableStamps2.Size = New System.Drawing.Size(667, 125)
        Me.XrTableStamps2.StylePriority.UseFont = False
        Me.XrTableStamps2.StylePriority.UseTextAlignment = False
        Me.XrTableStamps2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableStamps2.Visible = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(667, 71)
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Size = New System.Drawing.Size(325, 71)
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = " "
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Size = New System.Drawing.Size(342, 71)
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = " "
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow12.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(667, 18)
        Me.XrTableRow12.StylePriority.UseFont = False
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Multiline = True
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Size = New System.Drawing.Size(325, 18)
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = " "
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableCell20.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Size = New System.Drawing.Size(342, 18)
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = " "
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell22})
        Me.XrTableRow13.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(667, 18)
        Me.XrTableRow13.StylePriority.UseFont = False
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Size = New System.Drawing.Size(325, 18)
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = " "
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Size = New System.Drawing.Size(342, 18)
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = " "
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell24})
        Me.XrTableRow14.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(667, 18)
        Me.XrTableRow14.StylePriority.UseFont = False
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Size = New System.Drawing.Size(325, 18)
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = " "
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Size = New System.Drawing.Size(342, 18)
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = " "
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableStamps1
        '
        Me.XrTableStamps1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableStamps1.KeepTogether = True
        Me.XrTableStamps1.Location = New System.Drawing.Point(192, 221)
        Me.XrTableStamps1.Name = "XrTableStamps1"
        Me.XrTableStamps1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.xrrTop1, Me.xrrTop2, Me.xrrBottom1, Me.xrrBottom2})
        Me.XrTableStamps1.Size = New System.Drawing.Size(667, 125)
        Me.XrTableStamps1.StylePriority.UseFont = False
        Me.XrTableStamps1.StylePriority.UseTextAlignment = False
        Me.XrTableStamps1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableStamps1.Visible = False
        '
        'xrrTop1
        '
        Me.xrrTop1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell12})
        Me.xrrTop1.Name = "xrrTop1"
        Me.xrrTop1.Size = New System.Drawing.Size(667, 71)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Size = New System.Drawing.Size(325, 71)
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = " "
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Size = New System.Drawing.Size(342, 71)
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = " "
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrrTop2
        '
        Me.xrrTop2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcTopLeft, Me.xrcTopRight})
        Me.xrrTop2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrrTop2.Name = "xrrTop2"
        Me.xrrTop2.Size = New System.Drawing.Size(667, 18)
        Me.xrrTop2.StylePriority.UseFont = False
        '
        'xrcTopLeft
        '
        Me.xrcTopLeft.Location = New System.Drawing.Point(0, 0)
        Me.xrcTopLeft.Multiline = True
        Me.xrcTopLeft.Name = "xrcTopLeft"
        Me.xrcTopLeft.Size = New System.Drawing.Size(325, 18)
        Me.xrcTopLeft.StylePriority.UseTextAlignment = False
        Me.xrcTopLeft.Text = " "
        Me.xrcTopLeft.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrcTopRight
        '
        Me.xrcTopRight.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrcTopRight.Location = New System.Drawing.Point(325, 0)
        Me.xrcTopRight.Name = "xrcTopRight"
        Me.xrcTopRight.Size = New System.Drawing.Size(342, 18)
        Me.xrcTopRight.StylePriority.UseFont = False
        Me.xrcTopRight.StylePriority.UseTextAlignment = False
        Me.xrcTopRight.Text = " "
        Me.xrcTopRight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrrBottom1
        '
        Me.xrrBottom1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14})
        Me.xrrBottom1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrrBottom1.Name = "xrrBottom1"
        Me.xrrBottom1.Size = New System.Drawing.Size(667, 18)
        Me.xrrBottom1.StylePriority.UseFont = False
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Size = New System.Drawing.Size(325, 18)
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = " "
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Size = New System.Drawing.Size(342, 18)
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = " "
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrrBottom2
        '
        Me.xrrBottom2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcBottomLeft, Me.xrcBottomRight})
        Me.xrrBottom2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrrBottom2.Name = "xrrBottom2"
        Me.xrrBottom2.Size = New System.Drawing.Size(667, 18)
        Me.xrrBottom2.StylePriority.UseFont = False
        '
        'xrcBottomLeft
        '
        Me.xrcBottomLeft.Location = New System.Drawing.Point(0, 0)
        Me.xrcBottomLeft.Name = "xrcBottomLeft"
        Me.xrcBottomLeft.Size = New System.Drawing.Size(325, 18)
        Me.xrcBottomLeft.StylePriority.UseTextAlignment = False
        Me.xrcBottomLeft.Text = " "
        Me.xrcBottomLeft.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrcBottomRight
        '
        Me.xrcBottomRight.Location = New System.Drawing.Point(325, 0)
        Me.xrcBottomRight.Name = "xrcBottomRight"
        Me.xrcBottomRight.Size = New System.Drawing.Size(342, 18)
        Me.xrcBottomRight.StylePriority.UseTextAlignment = False
        Me.xrcBottomRight.Text = " "
        Me.xrcBottomRight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fRebate
        '
        Me.fRebate.DataMember = "EstTotals"
        Me.fRebate.DataSource = Me.CurrentEstDataSet1
        Me.fRebate.Expression = "'Less rebate @ ' + [L1Rebate] + '% on Rs. ' + [L1Amt] + ' = '"
        Me.fRebate.Name = "fRebate"
        '
        'fJperLabel
        '
        Me.fJperLabel.DataMember = "EstTotals"
        Me.fJperLabel.DataSource = Me.CurrentEstDataSet1
        Me.fJperLabel.Expression = "Iif([JustPer] < 0,' below ECPT'  ,' above ECPT' )"
        Me.fJperLabel.Name = "fJperLabel"
        '
        'fJperECPT
        '
        Me.fJperECPT.DataMember = "EstTotals"
        Me.fJperECPT.DataSource = Me.CurrentEstDataSet1
        Me.fJperECPT.Expression = "Iif([JustPer]<0,(0-[JustPer]) + '%'  ,[JustPer] + '%' )"
        Me.fJperECPT.Name = "fJperECPT"
        '
        'fL1perECPT
        '
        Me.fL1perECPT.DataMember = "EstTotals"
        Me.fL1perECPT.DataSource = Me.CurrentEstDataSet1
        Me.fL1perECPT.Expression = "Iif([L1TenderPer]<0,(0- [L1TenderPer]) + '%' ,[L1TenderPer]+ '%' )"
        Me.fL1perECPT.Name = "fL1perECPT"
        '
        'fL1perJust
        '
        Me.fL1perJust.DataMember = "EstTotals"
        Me.fL1perJust.DataSource = Me.CurrentEstDataSet1
        Me.fL1perJust.Expression = "Iif([L1TenderPeronJper]<0,(0- [L1TenderPeronJper]) + '%' ,[L1TenderPeronJper]+ '%' )"
        Me.fL1perJust.Name = "fL1perJust"
        '
        'fL1ECPTperLabel
        '
        Me.fL1ECPTperLabel.DataMember = "EstTotals"
        Me.fL1ECPTperLabel.DataSource = Me.CurrentEstDataSet1
        Me.fL1ECPTperLabel.Expression = "Iif([L1TenderPer]<0,' below ECPT'  ,' above ECPT' )"
        Me.fL1ECPTperLabel.Name = "fL1ECPTperLabel"
        '
        'fL1JustPerLabel
        '
        Me.fL1JustPerLabel.DataMember = "EstTotals"
        Me.fL1JustPerLabel.DataSource = Me.CurrentEstDataSet1
        Me.fL1JustPerLabel.Expression = "Iif([L1TenderPeronJper]<0,' below Justified Amount'  ,' above Justified Amount' )"
        Me.fL1JustPerLabel.Name = "fL1JustPerLabel"
        '
        'xrJustStatement
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.ReportHeader, Me.GroupFooter1, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.fUnit, Me.fSchItemNo, Me.fRebate, Me.fJperLabel, Me.fJperECPT, Me.fL1perECPT, Me.fL1perJust, Me.fL1ECPTperLabel, Me.fL1JustPerLabel})
        Me.DataMember = "Items"
        Me.DataSource = Me.CurrentEstDataSet1
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.GridSize = New System.Drawing.Size(5, 5)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(60, 60, 80, 80)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.3"
        CType(Me.xrTableItem, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentEstDataSet1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableStamps2, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableStamps1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me, ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
