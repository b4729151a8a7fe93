<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xrSOR
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xrSOR))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.xrcComp = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcDescription = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcUnit = New DevExpress.XtraReports.UI.XRTableCell
        Me.xrcRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CompId = New DevExpress.XtraReports.UI.XRTableCell
        Me.Description = New DevExpress.XtraReports.UI.XRTableCell
        Me.Unit = New DevExpress.XtraReports.UI.XRTableCell
        Me.Rate = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine
        Me.SubHeadHeader = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.fUnit = New DevExpress.XtraReports.UI.CalculatedField
        Me.EstMasterDataSet1 = New torriVio.EstMasterDataSet
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstMasterDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 23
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
        Me.XrTable1.Size = New System.Drawing.Size(667, 21)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcComp, Me.xrcDescription, Me.xrcUnit, Me.xrcRate})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(667, 21)
        '
        'xrcComp
        '
        Me.xrcComp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR.ItemNum", "")})
        Me.xrcComp.Location = New System.Drawing.Point(0, 0)
        Me.xrcComp.Name = "xrcComp"
        Me.xrcComp.Size = New System.Drawing.Size(79, 21)
        Me.xrcComp.Text = "xrcComp"
        '
        'xrcDescription
        '
        Me.xrcDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR.Description", "")})
        Me.xrcDescription.Location = New System.Drawing.Point(79, 0)
        Me.xrcDescription.Multiline = True
        Me.xrcDescription.Name = "xrcDescription"
        Me.xrcDescription.Size = New System.Drawing.Size(429, 21)
        Me.xrcDescription.StylePriority.UseTextAlignment = False
        Me.xrcDescription.Text = "xrcDescription"
        Me.xrcDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'xrcUnit
        '
        Me.xrcUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR.fUnit", "")})
        Me.xrcUnit.Location = New System.Drawing.Point(508, 0)
        Me.xrcUnit.Name = "xrcUnit"
        Me.xrcUnit.Size = New System.Drawing.Size(79, 21)
        Me.xrcUnit.StylePriority.UseTextAlignment = False
        Me.xrcUnit.Text = "xrcUnit"
        Me.xrcUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'xrcRate
        '
        Me.xrcRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR.Rate", "{0:0.00}")})
        Me.xrcRate.Location = New System.Drawing.Point(587, 0)
        Me.xrcRate.Name = "xrcRate"
        Me.xrcRate.Size = New System.Drawing.Size(80, 21)
        Me.xrcRate.StylePriority.UseTextAlignment = False
        Me.xrcRate.Text = "xrcRate"
        Me.xrcRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.PageHeader.Height = 25
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.LightGray
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTable2.Location = New System.Drawing.Point(0, 4)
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
        Me.XrTableRow2.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CompId, Me.Description, Me.Unit, Me.Rate})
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
        Me.Description.Size = New System.Drawing.Size(441, 17)
        Me.Description.StylePriority.UseTextAlignment = False
        Me.Description.Text = "Description"
        Me.Description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Unit
        '
        Me.Unit.Location = New System.Drawing.Point(508, 0)
        Me.Unit.Name = "Unit"
        Me.Unit.Size = New System.Drawing.Size(75, 17)
        Me.Unit.Text = "Unit"
        '
        'Rate
        '
        Me.Rate.Location = New System.Drawing.Point(583, 0)
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(84, 17)
        Me.Rate.Text = "Rate"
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5, Me.SubHeadHeader, Me.XrLine1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("SubHeadNo", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.Height = 35
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLine5
        '
        Me.XrLine5.Location = New System.Drawing.Point(0, 0)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.Size = New System.Drawing.Size(667, 9)
        '
        'SubHeadHeader
        '
        Me.SubHeadHeader.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.SubHeadHeader.Location = New System.Drawing.Point(0, 9)
        Me.SubHeadHeader.Name = "SubHeadHeader"
        Me.SubHeadHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.SubHeadHeader.Size = New System.Drawing.Size(658, 17)
        Me.SubHeadHeader.StylePriority.UseFont = False
        Me.SubHeadHeader.Text = "SubHeadHeader"
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(0, 26)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(667, 9)
        '
        'fUnit
        '
        Me.fUnit.DataMember = "DSR"
        Me.fUnit.DataSource = Me.EstMasterDataSet1
        Me.fUnit.Expression = "Iif([UnitMod] == 1,[Unit]  ,[UnitMod] + ' ' + [Unit])"
        Me.fUnit.Name = "fUnit"
        '
        'EstMasterDataSet1
        '
        Me.EstMasterDataSet1.DataSetName = "EstMasterDataSet"
        Me.EstMasterDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormattingRule1
        '
        Me.FormattingRule1.DataSource = Me.EstMasterDataSet1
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
        Me.XrLabel1.Text = "SCHEDULE OF RATES"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrSOR
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.ReportHeader})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.fUnit})
        Me.DataMember = "DSR"
        Me.DataSource = Me.EstMasterDataSet1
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
        CType(Me.EstMasterDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents fUnit As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CompId As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Rate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SubHeadHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcComp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcUnit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents EstMasterDataSet1 As torriVio.EstMasterDataSet

End Class
