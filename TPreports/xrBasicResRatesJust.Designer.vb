<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xrBasicResRatesJust
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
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
    'It can be modified using the Report Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xrBasicResRatesJust))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcComp = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcDescription = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcUnit = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcSchRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CompId = New DevExpress.XtraReports.UI.XRTableCell
        Me.Description = New DevExpress.XtraReports.UI.XRTableCell
        Me.Unit = New DevExpress.XtraReports.UI.XRTableCell
        Me.Qty = New DevExpress.XtraReports.UI.XRTableCell
        Me.Rate = New DevExpress.XtraReports.UI.XRTableCell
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
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableStamps2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableStamps1 = New DevExpress.XtraReports.UI.XRTable
        Me.xrrTop1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrrTop2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcTopLeft = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcTopRight = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrrBottom1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrrBottom2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcBottomLeft = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcBottomRight = New DevExpress.XtraReports.UI.XRTableCell
        Me.fUnit = New DevExpress.XtraReports.UI.CalculatedField
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentEstDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableStamps2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableStamps1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("cSortBy", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 8.75!)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(667, 25)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcComp, Me.xrcDescription, Me.xrcUnit, Me.xrcSchRate, Me.xrcRate})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(667, 25)
        '
        'xrcComp
        '
        Me.xrcComp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.CompId", "")})
        Me.xrcComp.Location = New System.Drawing.Point(0, 0)
        Me.xrcComp.Name = "xrcComp"
        Me.xrcComp.Size = New System.Drawing.Size(79, 25)
        Me.xrcComp.StylePriority.UseTextAlignment = False
        Me.xrcComp.Text = "xrcComp"
        Me.xrcComp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrcDescription
        '
        Me.xrcDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.CompDesc", "")})
        Me.xrcDescription.Location = New System.Drawing.Point(79, 0)
        Me.xrcDescription.Multiline = True
        Me.xrcDescription.Name = "xrcDescription"
        Me.xrcDescription.Size = New System.Drawing.Size(354, 25)
        Me.xrcDescription.StylePriority.UseTextAlignment = False
        Me.xrcDescription.Text = "xrcDescription"
        Me.xrcDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'xrcUnit
        '
        Me.xrcUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.fUnit", "{0}")})
        Me.xrcUnit.Location = New System.Drawing.Point(433, 0)
        Me.xrcUnit.Name = "xrcUnit"
        Me.xrcUnit.Size = New System.Drawing.Size(71, 25)
        Me.xrcUnit.StylePriority.UseTextAlignment = False
        Me.xrcUnit.Text = "xrcUnit"
        Me.xrcUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcSchRate
        '
        Me.xrcSchRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.DSRrate", "{0:0.00}")})
        Me.xrcSchRate.Location = New System.Drawing.Point(504, 0)
        Me.xrcSchRate.Name = "xrcSchRate"
        Me.xrcSchRate.Size = New System.Drawing.Size(79, 25)
        Me.xrcSchRate.StylePriority.UseTextAlignment = False
        Me.xrcSchRate.Text = "xrcSchRate"
        Me.xrcSchRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcRate
        '
        Me.xrcRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.Rate", "{0:0.00}")})
        Me.xrcRate.Location = New System.Drawing.Point(583, 0)
        Me.xrcRate.Name = "xrcRate"
        Me.xrcRate.Size = New System.Drawing.Size(84, 25)
        Me.xrcRate.StylePriority.UseTextAlignment = False
        Me.xrcRate.Text = "xrcRate"
        Me.xrcRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.XrTable2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CompId, Me.Description, Me.Unit, Me.Qty, Me.Rate})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(667, 17)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'CompId
        '
        Me.CompId.Location = New System.Drawing.Point(0, 0)
        Me.CompId.Name = "CompId"
        Me.CompId.Size = New System.Drawing.Size(83, 17)
        Me.CompId.StylePriority.UseTextAlignment = False
        Me.CompId.Text = "Basic Rate Id"
        Me.CompId.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(83, 0)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(350, 17)
        Me.Description.StylePriority.UseTextAlignment = False
        Me.Description.Text = "Description"
        Me.Description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Unit
        '
        Me.Unit.Location = New System.Drawing.Point(433, 0)
        Me.Unit.Name = "Unit"
        Me.Unit.Size = New System.Drawing.Size(71, 17)
        Me.Unit.Text = "Unit"
        '
        'Qty
        '
        Me.Qty.Location = New System.Drawing.Point(504, 0)
        Me.Qty.Name = "Qty"
        Me.Qty.Size = New System.Drawing.Size(80, 17)
        Me.Qty.Text = "Sch Rate"
        '
        'Rate
        '
        Me.Rate.Location = New System.Drawing.Point(584, 0)
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(83, 17)
        Me.Rate.Text = "Market Rate"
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
        Me.XrLabel1.Size = New System.Drawing.Size(667, 25)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "LIST OF BASIC RATES FOR JUSTIFICATION"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrTableStamps2, Me.XrTableStamps1})
        Me.ReportFooter.Height = 317
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EstData.BasicRatesCertificate", "")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.Location = New System.Drawing.Point(0, 21)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(642, 25)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrTableStamps2
        '
        Me.XrTableStamps2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableStamps2.KeepTogether = True
        Me.XrTableStamps2.Location = New System.Drawing.Point(0, 192)
        Me.XrTableStamps2.Name = "XrTableStamps2"
        Me.XrTableStamps2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12})
        Me.XrTableStamps2.Size = New System.Drawing.Size(667, 125)
        Me.XrTableStamps2.StylePriority.UseFont = False
        Me.XrTableStamps2.Visible = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(667, 71)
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
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(667, 18)
        Me.XrTableRow10.StylePriority.UseFont = False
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
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell22})
        Me.XrTableRow11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(667, 18)
        Me.XrTableRow11.StylePriority.UseFont = False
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
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell24})
        Me.XrTableRow12.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(667, 18)
        Me.XrTableRow12.StylePriority.UseFont = False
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
        Me.XrTableStamps1.Location = New System.Drawing.Point(0, 58)
        Me.XrTableStamps1.Name = "XrTableStamps1"
        Me.XrTableStamps1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.xrrTop1, Me.xrrTop2, Me.xrrBottom1, Me.xrrBottom2})
        Me.XrTableStamps1.Size = New System.Drawing.Size(667, 125)
        Me.XrTableStamps1.StylePriority.UseFont = False
        Me.XrTableStamps1.Visible = False
        '
        'xrrTop1
        '
        Me.xrrTop1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4})
        Me.xrrTop1.Name = "xrrTop1"
        Me.xrrTop1.Size = New System.Drawing.Size(667, 71)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Size = New System.Drawing.Size(325, 71)
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = " "
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Size = New System.Drawing.Size(342, 71)
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = " "
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.xrrBottom1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell6})
        Me.xrrBottom1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.xrrBottom1.Name = "xrrBottom1"
        Me.xrrBottom1.Size = New System.Drawing.Size(667, 18)
        Me.xrrBottom1.StylePriority.UseFont = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Size = New System.Drawing.Size(325, 18)
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = " "
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Size = New System.Drawing.Size(342, 18)
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = " "
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        'fUnit
        '
        Me.fUnit.DataMember = "DSR_BM"
        Me.fUnit.DataSource = Me.CurrentEstDataSet1
        Me.fUnit.Expression = "Iif([nUnit]== 1,[UnitDesc],[nUnit]+ ' ' + [UnitDesc])"
        Me.fUnit.Name = "fUnit"
        '
        'xrBasicResRatesJust
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.fUnit})
        Me.DataMember = "DSR_BM"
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
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentEstDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableStamps2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableStamps1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents CurrentEstDataSet1 As torriVio.CurrentEstDataSet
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
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcComp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcUnit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcSchRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents fUnit As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrTableStamps2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableStamps1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents xrrTop1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrrTop2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcTopLeft As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcTopRight As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrrBottom1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrrBottom2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcBottomLeft As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcBottomRight As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
End Class
