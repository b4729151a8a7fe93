<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xrDetEst
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xrDetEst))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcComp = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.EstItemNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.SchItemNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcDescription = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcUnit = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CompId = New DevExpress.XtraReports.UI.XRTableCell
        Me.Description = New DevExpress.XtraReports.UI.XRTableCell
        Me.Unit = New DevExpress.XtraReports.UI.XRTableCell
        Me.Qty = New DevExpress.XtraReports.UI.XRTableCell
        Me.Rate = New DevExpress.XtraReports.UI.XRTableCell
        Me.Amount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.CurrentEstDataSet1 = New torriVio.CurrentEstDataSet
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.SubHeadHeader = New DevExpress.XtraReports.UI.XRLabel
        Me.fUnit = New DevExpress.XtraReports.UI.CalculatedField
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabelHeading = New DevExpress.XtraReports.UI.XRLabel
        Me.fSchItemNo = New DevExpress.XtraReports.UI.CalculatedField
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.xrLblSubHeadTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine
        Me.SubHeadFooter = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTableStamps2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableStamps1 = New DevExpress.XtraReports.UI.XRTable
        Me.xrrTop1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrrTop2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcTopLeft = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcTopRight = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrrBottom1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrrBottom2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcBottomLeft = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcBottomRight = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrlTSstatement = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcCIlabel = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcConLabel = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentEstDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableStamps2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableStamps1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 34
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Sortby", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 8.75!)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(667, 28)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcComp, Me.xrcDescription, Me.xrcUnit, Me.xrcQty, Me.xrcRate, Me.xrcAmount})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 1, 2, 1, 100.0!)
        Me.XrTableRow1.Size = New System.Drawing.Size(667, 28)
        Me.XrTableRow1.StylePriority.UsePadding = False
        '
        'xrcComp
        '
        Me.xrcComp.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.xrcComp.Location = New System.Drawing.Point(0, 0)
        Me.xrcComp.Name = "xrcComp"
        Me.xrcComp.Size = New System.Drawing.Size(79, 28)
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4})
        Me.XrTable3.Size = New System.Drawing.Size(75, 28)
        Me.XrTable3.StylePriority.UsePadding = False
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
        Me.xrcDescription.Location = New System.Drawing.Point(79, 0)
        Me.xrcDescription.Multiline = True
        Me.xrcDescription.Name = "xrcDescription"
        Me.xrcDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.xrcDescription.Size = New System.Drawing.Size(279, 28)
        Me.xrcDescription.StylePriority.UsePadding = False
        Me.xrcDescription.StylePriority.UseTextAlignment = False
        Me.xrcDescription.Text = "xrcDescription"
        Me.xrcDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'xrcUnit
        '
        Me.xrcUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.fUnit", "{0}")})
        Me.xrcUnit.Location = New System.Drawing.Point(358, 0)
        Me.xrcUnit.Name = "xrcUnit"
        Me.xrcUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.xrcUnit.Size = New System.Drawing.Size(74, 28)
        Me.xrcUnit.StylePriority.UsePadding = False
        Me.xrcUnit.StylePriority.UseTextAlignment = False
        Me.xrcUnit.Text = "xrcUnit"
        Me.xrcUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcQty
        '
        Me.xrcQty.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Quantity", "{0}")})
        Me.xrcQty.Location = New System.Drawing.Point(432, 0)
        Me.xrcQty.Name = "xrcQty"
        Me.xrcQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.xrcQty.Size = New System.Drawing.Size(75, 28)
        Me.xrcQty.StylePriority.UsePadding = False
        Me.xrcQty.StylePriority.UseTextAlignment = False
        Me.xrcQty.Text = "xrcQty"
        Me.xrcQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcRate
        '
        Me.xrcRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Rate", "{0:0.00}")})
        Me.xrcRate.Location = New System.Drawing.Point(507, 0)
        Me.xrcRate.Name = "xrcRate"
        Me.xrcRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.xrcRate.Size = New System.Drawing.Size(76, 28)
        Me.xrcRate.StylePriority.UsePadding = False
        Me.xrcRate.StylePriority.UseTextAlignment = False
        Me.xrcRate.Text = "xrcRate"
        Me.xrcRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcAmount
        '
        Me.xrcAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Items.Amount", "{0:#,0}")})
        Me.xrcAmount.Location = New System.Drawing.Point(583, 0)
        Me.xrcAmount.Name = "xrcAmount"
        Me.xrcAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.xrcAmount.Size = New System.Drawing.Size(84, 28)
        Me.xrcAmount.StylePriority.UsePadding = False
        Me.xrcAmount.StylePriority.UseTextAlignment = False
        Me.xrcAmount.Text = "xrcAmount"
        Me.xrcAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrLine3, Me.XrTable4})
        Me.PageHeader.Height = 48
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.LightGray
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTable2.Location = New System.Drawing.Point(0, 27)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(667, 17)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CompId, Me.Description, Me.Unit, Me.Qty, Me.Rate, Me.Amount})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(667, 17)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'CompId
        '
        Me.CompId.Location = New System.Drawing.Point(0, 0)
        Me.CompId.Name = "CompId"
        Me.CompId.Size = New System.Drawing.Size(67, 17)
        Me.CompId.StylePriority.UseTextAlignment = False
        Me.CompId.Text = "Item No."
        Me.CompId.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(67, 0)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(291, 17)
        Me.Description.StylePriority.UseTextAlignment = False
        Me.Description.Text = "Description"
        Me.Description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Unit
        '
        Me.Unit.Location = New System.Drawing.Point(358, 0)
        Me.Unit.Name = "Unit"
        Me.Unit.Size = New System.Drawing.Size(74, 17)
        Me.Unit.Text = "Unit"
        '
        'Qty
        '
        Me.Qty.Location = New System.Drawing.Point(432, 0)
        Me.Qty.Name = "Qty"
        Me.Qty.Size = New System.Drawing.Size(75, 17)
        Me.Qty.Text = "Quantity"
        '
        'Rate
        '
        Me.Rate.Location = New System.Drawing.Point(507, 0)
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(68, 17)
        Me.Rate.Text = "Rate"
        '
        'Amount
        '
        Me.Amount.Location = New System.Drawing.Point(575, 0)
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(92, 17)
        Me.Amount.Text = "Amount"
        '
        'XrLine3
        '
        Me.XrLine3.Location = New System.Drawing.Point(0, 17)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(667, 9)
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable4.Size = New System.Drawing.Size(658, 17)
        Me.XrTable4.StylePriority.UsePadding = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(658, 17)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Size = New System.Drawing.Size(33, 17)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = "N/W:"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstData.NameOfWork", "")})
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTableCell2.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Size = New System.Drawing.Size(625, 17)
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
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
        Me.XrLine4.Size = New System.Drawing.Size(667, 9)
        '
        'XrLabel6
        '
        Me.XrLabel6.Location = New System.Drawing.Point(283, 9)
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
        Me.XrPageInfo1.Location = New System.Drawing.Point(342, 9)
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
        Me.GroupHeader1.Height = 34
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'SubHeadHeader
        '
        Me.SubHeadHeader.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.SubHeadHeader.Location = New System.Drawing.Point(0, 6)
        Me.SubHeadHeader.Name = "SubHeadHeader"
        Me.SubHeadHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SubHeadHeader.Size = New System.Drawing.Size(658, 17)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelHeading})
        Me.ReportHeader.Height = 27
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabelHeading
        '
        Me.XrLabelHeading.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelHeading.Location = New System.Drawing.Point(0, 0)
        Me.XrLabelHeading.Name = "XrLabelHeading"
        Me.XrLabelHeading.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelHeading.Size = New System.Drawing.Size(667, 25)
        Me.XrLabelHeading.StylePriority.UseFont = False
        Me.XrLabelHeading.StylePriority.UseTextAlignment = False
        Me.XrLabelHeading.Text = "DETAILED ESTIMATE"
        Me.XrLabelHeading.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrLblSubHeadTotal, Me.XrLine6, Me.SubHeadFooter, Me.XrLine2})
        Me.GroupFooter1.Height = 35
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'xrLblSubHeadTotal
        '
        Me.xrLblSubHeadTotal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xrLblSubHeadTotal.Location = New System.Drawing.Point(583, 9)
        Me.xrLblSubHeadTotal.Name = "xrLblSubHeadTotal"
        Me.xrLblSubHeadTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrLblSubHeadTotal.Size = New System.Drawing.Size(83, 17)
        Me.xrLblSubHeadTotal.StylePriority.UseFont = False
        Me.xrLblSubHeadTotal.StylePriority.UseTextAlignment = False
        Me.xrLblSubHeadTotal.Text = "xrLblSubHeadTotal"
        Me.xrLblSubHeadTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine6
        '
        Me.XrLine6.Location = New System.Drawing.Point(0, 0)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.Size = New System.Drawing.Size(667, 9)
        '
        'SubHeadFooter
        '
        Me.SubHeadFooter.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SubHeadFooter.Location = New System.Drawing.Point(0, 9)
        Me.SubHeadFooter.Name = "SubHeadFooter"
        Me.SubHeadFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SubHeadFooter.Size = New System.Drawing.Size(558, 17)
        Me.SubHeadFooter.StylePriority.UseFont = False
        Me.SubHeadFooter.StylePriority.UseTextAlignment = False
        Me.SubHeadFooter.Text = "SubHeadFooter"
        Me.SubHeadFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(0, 26)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(667, 9)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableStamps2, Me.XrTableStamps1, Me.xrlTSstatement, Me.XrTable5})
        Me.ReportFooter.Height = 421
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTableStamps2
        '
        Me.XrTableStamps2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableStamps2.KeepTogether = True
        Me.XrTableStamps2.Location = New System.Drawing.Point(0, 296)
        Me.XrTableStamps2.Name = "XrTableStamps2"
        Me.XrTableStamps2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTableStamps2.Size = New System.Drawing.Size(667, 125)
        Me.XrTableStamps2.StylePriority.UseFont = False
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
        Me.XrTableStamps1.Location = New System.Drawing.Point(0, 162)
        Me.XrTableStamps1.Name = "XrTableStamps1"
        Me.XrTableStamps1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.xrrTop1, Me.xrrTop2, Me.xrrBottom1, Me.xrrBottom2})
        Me.XrTableStamps1.Size = New System.Drawing.Size(667, 125)
        Me.XrTableStamps1.StylePriority.UseFont = False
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
        'xrlTSstatement
        '
        Me.xrlTSstatement.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrlTSstatement.Location = New System.Drawing.Point(0, 113)
        Me.xrlTSstatement.Name = "xrlTSstatement"
        Me.xrlTSstatement.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlTSstatement.Size = New System.Drawing.Size(667, 25)
        Me.xrlTSstatement.StylePriority.UseFont = False
        Me.xrlTSstatement.Text = "xrlTSstatement"
        '
        'XrTable5
        '
        Me.XrTable5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable5.Location = New System.Drawing.Point(0, 4)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable5.Size = New System.Drawing.Size(667, 100)
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UsePadding = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(667, 20)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Size = New System.Drawing.Size(559, 20)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Total: "
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell4
        '
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.TotalAmount", "{0:#,#}")})
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell4.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Size = New System.Drawing.Size(108, 20)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcCIlabel, Me.XrTableCell5})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(667, 20)
        '
        'xrcCIlabel
        '
        Me.xrcCIlabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrcCIlabel.Location = New System.Drawing.Point(0, 0)
        Me.xrcCIlabel.Name = "xrcCIlabel"
        Me.xrcCIlabel.Size = New System.Drawing.Size(559, 20)
        Me.xrcCIlabel.StylePriority.UseFont = False
        Me.xrcCIlabel.StylePriority.UseTextAlignment = False
        Me.xrcCIlabel.Text = "xrcCIlabel"
        Me.xrcCIlabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.CIamt", "{0:#,#}")})
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell5.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Size = New System.Drawing.Size(108, 20)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "XrTableCell4"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(667, 20)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Size = New System.Drawing.Size(559, 20)
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "Total: "
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell8
        '
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.ECwithCI", "{0:#,#}")})
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Size = New System.Drawing.Size(108, 20)
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcConLabel, Me.XrTableCell6})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(667, 20)
        '
        'xrcConLabel
        '
        Me.xrcConLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrcConLabel.Location = New System.Drawing.Point(0, 0)
        Me.xrcConLabel.Name = "xrcConLabel"
        Me.xrcConLabel.Size = New System.Drawing.Size(559, 20)
        Me.xrcConLabel.StylePriority.UseFont = False
        Me.xrcConLabel.StylePriority.UseTextAlignment = False
        Me.xrcConLabel.Text = "xrcConLabel"
        Me.xrcConLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.ConAmt", "{0:#,#}")})
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell6.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Size = New System.Drawing.Size(108, 20)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(667, 20)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Size = New System.Drawing.Size(559, 20)
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Total Estimate Cost in Rupees: "
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstTotals.ECwithCIandCon", "{0:#,#}")})
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell10.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Size = New System.Drawing.Size(108, 20)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrDetEst
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.ReportHeader, Me.GroupFooter1, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.fUnit, Me.fSchItemNo})
        Me.DataMember = "Items"
        Me.DataSource = Me.CurrentEstDataSet1
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.GridSize = New System.Drawing.Size(4, 4)
        Me.Margins = New System.Drawing.Printing.Margins(80, 80, 80, 80)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.3"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentEstDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableStamps2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableStamps1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents CurrentEstDataSet1 As torriVio.CurrentEstDataSet
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents fUnit As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CompId As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Qty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Rate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Amount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelHeading As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SubHeadHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcComp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcUnit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents EstItemNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents SchItemNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents fSchItemNo As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents SubHeadFooter As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrLblSubHeadTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents xrlTSstatement As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcCIlabel As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcConLabel As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableStamps2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableStamps1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents xrrTop1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrrTop2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcTopLeft As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcTopRight As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrrBottom1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrrBottom2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcBottomLeft As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcBottomRight As DevExpress.XtraReports.UI.XRTableCell
End Class
