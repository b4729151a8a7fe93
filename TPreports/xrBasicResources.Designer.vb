<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class xrBasicResources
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

    'The master's basic resources list: modelled on xrBasicResRatesJust, bound to the master's DSR_BM
    '(the caller sets DataSource to dsEstMaster). The master has no DSRrate, EstData or
    'StampsForReport, so there is no schedule-rate column, name-of-work line or stamp footer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.fUnit = New DevExpress.XtraReports.UI.CalculatedField
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("cSortBy", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 8.75!)
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(667, 25)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcComp, Me.xrcDescription, Me.xrcUnit, Me.xrcRate})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(667, 25)
        '
        'xrcComp
        '
        Me.xrcComp.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.CompId", "")})
        Me.xrcComp.Location = New System.Drawing.Point(0, 0)
        Me.xrcComp.Name = "xrcComp"
        Me.xrcComp.Size = New System.Drawing.Size(79, 25)
        '
        'xrcDescription
        '
        Me.xrcDescription.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.CompDesc", "")})
        Me.xrcDescription.Location = New System.Drawing.Point(79, 0)
        Me.xrcDescription.Multiline = True
        Me.xrcDescription.Name = "xrcDescription"
        Me.xrcDescription.Size = New System.Drawing.Size(434, 25)
        '
        'xrcUnit
        '
        Me.xrcUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.fUnit", "{0}")})
        Me.xrcUnit.Location = New System.Drawing.Point(513, 0)
        Me.xrcUnit.Name = "xrcUnit"
        Me.xrcUnit.Size = New System.Drawing.Size(71, 25)
        '
        'xrcRate
        '
        Me.xrcRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DSR_BM.Rate", "{0:0.00}")})
        Me.xrcRate.Location = New System.Drawing.Point(584, 0)
        Me.xrcRate.Name = "xrcRate"
        Me.xrcRate.Size = New System.Drawing.Size(83, 25)
        Me.xrcRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.PageHeader.Height = 20
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.LightGray
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(667, 17)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CompId, Me.Description, Me.Unit, Me.Rate})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(667, 17)
        '
        'CompId
        '
        Me.CompId.Location = New System.Drawing.Point(0, 0)
        Me.CompId.Name = "CompId"
        Me.CompId.Size = New System.Drawing.Size(79, 17)
        Me.CompId.Text = "Basic Rate Id"
        '
        'Description
        '
        Me.Description.Location = New System.Drawing.Point(79, 0)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(434, 17)
        Me.Description.Text = "Description"
        '
        'Unit
        '
        Me.Unit.Location = New System.Drawing.Point(513, 0)
        Me.Unit.Name = "Unit"
        Me.Unit.Size = New System.Drawing.Size(71, 17)
        Me.Unit.Text = "Unit"
        '
        'Rate
        '
        Me.Rate.Location = New System.Drawing.Point(584, 0)
        Me.Rate.Name = "Rate"
        Me.Rate.Size = New System.Drawing.Size(83, 17)
        Me.Rate.Text = "Rate"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrPageInfo1})
        Me.PageFooter.Height = 27
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLabel6
        '
        Me.XrLabel6.Location = New System.Drawing.Point(283, 9)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Size = New System.Drawing.Size(58, 17)
        Me.XrLabel6.Text = "Page:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "{0}/{N}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(342, 9)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Size = New System.Drawing.Size(58, 17)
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
        Me.XrLabel1.Size = New System.Drawing.Size(667, 25)
        Me.XrLabel1.Text = "LIST OF BASIC RESOURCES"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fUnit
        '
        Me.fUnit.DataMember = "DSR_BM"
        Me.fUnit.Expression = "Iif([nUnit]== 1,[UnitDesc],[nUnit]+ ' ' + [UnitDesc])"
        Me.fUnit.Name = "fUnit"
        '
        'xrBasicResources
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.fUnit})
        Me.DataMember = "DSR_BM"
        Me.Margins = New System.Drawing.Printing.Margins(80, 80, 80, 80)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcComp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcUnit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CompId As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Description As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Unit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Rate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fUnit As DevExpress.XtraReports.UI.CalculatedField
End Class
