' Stand-in for the DevExpress XtraReports report designer and renderer used by TPreports: a
' plain stand-in. Reports, bands, tables, labels and bindings are plain properties and collections;
' ShowPreviewDialog lays the report out as plain text and shows it in a modal window
' (ReportPreviewForm) in place of the print preview:
'   the watermark text, the report header, the page header, then for each row of the DataMember
'   table's DefaultView (as the caller filtered and sorted it): the group headers whose group
'   changes, the detail band, the detail-report bands over the row's child rows (sorted by the
'   detail report's group and sort fields), the group footers whose group ends; then the report
'   footer and the page footer.
' Each band raises BeforePrint before and AfterPrint after it is laid out, with GetCurrentRow() on
' the current DataRowView. Bound controls get their Text from their XRBinding; each visible band
' prints one line of its visible labels' and cells' texts (" | " between them).
' Calculated fields, the sort fields of the report's own detail band, page layout, fonts, borders
' and formatting rules are only kept, not drawn; a binding to a calculated field leaves the text
' empty.

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Friend currentRowView As DataRowView

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
        Public ReadOnly Property FormattingRuleSheet As New List(Of FormattingRule)
        Public ReadOnly Property PrintingSystem As New PrintingSystem
        Public ReadOnly Property Watermark As New Watermark
        Public Property Name As String = ""
        Public Property DataMember As String = ""
        Public Property DataSource As Object
        Public Property DataSourceSchema As String
        Public Property BackColor As Color
        Public Property GridSize As Size
        Public Property Landscape As Boolean
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String

        ''' <summary>The row of DataMember being laid out (a DataRowView), Nothing outside the rows.</summary>
        Public Function GetCurrentRow() As Object
            Return currentRowView
        End Function

        ''' <summary>Lays the report out as text and shows it in a modal window; returns when it closes.</summary>
        Public Sub ShowPreviewDialog()
            Dim text As String = New ReportLayout(TryCast(DataSource, DataSet)).LayOut(Me)
            Using preview As New ReportPreviewForm(Name, text)
                preview.ShowDialog()
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The modal preview window: the laid-out report in a read-only TextBox named "txtReport".</summary>
    Public Class ReportPreviewForm
        Inherits Form

        Private ReadOnly txtReport As New TextBox

        Public Sub New(ByVal title As String, ByVal reportText As String)
            Me.Text = title
            Me.Size = New Size(900, 600)
            txtReport.Name = "txtReport"
            txtReport.Multiline = True
            txtReport.ReadOnly = True
            txtReport.WordWrap = False
            txtReport.ScrollBars = ScrollBars.Both
            txtReport.Font = New Font(FontFamily.GenericMonospace, 9)
            txtReport.Dock = DockStyle.Fill
            txtReport.Text = reportText
            Controls.Add(txtReport)
        End Sub

        ''' <summary>The laid-out report, one line per printed band (lines end with CR LF).</summary>
        Public ReadOnly Property ReportText As String
            Get
                Return txtReport.Text
            End Get
        End Property
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    Public MustInherit Class XRControl
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property BackColor As Color
        Public Property Borders As BorderSide
        Public Property KeepTogether As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New List(Of XRBinding)

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler

        Friend Sub RaiseBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs)
        End Sub

        Friend Sub RaiseAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The controls inside this one, in print order.</summary>
        Friend Overridable Function Parts() As IEnumerable(Of XRControl)
            Return Controls
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
        Public Property CanGrow As Boolean = True
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Friend Overrides Function Parts() As IEnumerable(Of XRControl)
            Return Cells
        End Function
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)
        Public Property AnchorVertical As VerticalAnchorStyles

        Friend Overrides Function Parts() As IEnumerable(Of XRControl)
            Return Rows
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLine
        Inherits XRControl
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property Format As String
    End Class

    Public MustInherit Class Band
        Inherits XRControl
        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New List(Of GroupField)
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        ''' <summary>Groups of a higher level enclose those of a lower one.</summary>
        Public Property Level As Integer
        Public Property PageBreak As PageBreak
    End Class

    Public Class GroupFooterBand
        Inherits Band
        ''' <summary>Closes the group of the header with the same level.</summary>
        Public Property Level As Integer
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    ''' <summary>Bands printed for each child row of the report's current row; DataMember is the
    ''' report's DataMember followed by the relation names, e.g. "DSR.DSRDSR_RA".</summary>
    Public Class DetailReportBand
        Inherits Band

        Friend currentRowView As DataRowView

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property DataMember As String = ""
        Public Property DataSource As Object

        Public Function GetCurrentRow() As Object
            Return currentRowView
        End Function
    End Class

    ''' <summary>Binds a property (always "Text") to a data path: a column of the report's table,
    ''' of a related row through relation names, or of the first row of another table.</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Enum XRColumnSortOrder
        Ascending
        Descending
    End Enum

    Public Class GroupField
        Public ReadOnly Property FieldName As String
        Public ReadOnly Property SortOrder As XRColumnSortOrder

        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class CalculatedField
        Public Property Name As String
        Public Property DataMember As String
        Public Property DataSource As Object
        Public Property Expression As String
    End Class

    Public Class FormattingRule
        Public Property Name As String
        Public Property DataSource As Object
    End Class

    Public Enum PageBreak
        None
        BeforeBand
    End Enum

    Public Enum VerticalAnchorStyles
        None
        Top
    End Enum

    ''' <summary>Lays one report out as text (see the top of this file).</summary>
    Friend NotInheritable Class ReportLayout

        ''' <summary>A data member being walked and its current row.</summary>
        Private Class DataContext
            Public Member As String
            Public Row As DataRowView
        End Class

        Private ReadOnly source As DataSet
        Private ReadOnly contexts As New List(Of DataContext)
        Private ReadOnly lines As New List(Of String)

        Public Sub New(ByVal source As DataSet)
            Me.source = source
        End Sub

        Public Function LayOut(ByVal report As XtraReport) As String
            If Not String.IsNullOrEmpty(report.Watermark.Text) Then lines.Add(report.Watermark.Text)
            Dim rows As New List(Of DataRowView)
            If source IsNot Nothing AndAlso source.Tables.Contains(report.DataMember) Then
                rows.AddRange(source.Tables(report.DataMember).DefaultView.Cast(Of DataRowView))
            End If
            Dim context As New DataContext With {.Member = report.DataMember, .Row = rows.FirstOrDefault()}
            report.currentRowView = context.Row
            contexts.Add(context)
            PrintBands(report.Bands.OfType(Of ReportHeaderBand))
            PrintBands(report.Bands.OfType(Of PageHeaderBand))
            PrintRows(report.Bands, rows, context, Sub(row) report.currentRowView = row)
            PrintBands(report.Bands.OfType(Of ReportFooterBand))
            PrintBands(report.Bands.OfType(Of PageFooterBand))
            contexts.Remove(context)
            Return String.Join(vbCrLf, lines)
        End Function

        Private Sub PrintRows(ByVal bands As List(Of Band), ByVal rows As List(Of DataRowView), ByVal context As DataContext, ByVal setCurrentRow As Action(Of DataRowView))
            ' Headers from the outermost group in, footers from the innermost group out.
            Dim headers As List(Of GroupHeaderBand) = bands.OfType(Of GroupHeaderBand).OrderByDescending(Function(h) h.Level).ToList()
            Dim footers As List(Of GroupFooterBand) = bands.OfType(Of GroupFooterBand).OrderBy(Function(f) f.Level).ToList()
            For i As Integer = 0 To rows.Count - 1
                context.Row = rows(i)
                setCurrentRow(rows(i))
                For Each header As GroupHeaderBand In headers
                    If i = 0 OrElse Not SameGroup(bands, header.Level, rows(i - 1), rows(i)) Then PrintBand(header)
                Next
                PrintBands(bands.OfType(Of DetailBand))
                For Each detailReport As DetailReportBand In bands.OfType(Of DetailReportBand)
                    PrintDetailReport(detailReport, context)
                Next
                For Each footer As GroupFooterBand In footers
                    If i = rows.Count - 1 OrElse Not SameGroup(bands, footer.Level, rows(i), rows(i + 1)) Then PrintBand(footer)
                Next
            Next
        End Sub

        ''' <summary>Whether two rows are in one group of the given level: the group fields of that
        ''' level and of every enclosing level agree. A level without group fields is one group.</summary>
        Private Function SameGroup(ByVal bands As List(Of Band), ByVal level As Integer, ByVal a As DataRowView, ByVal b As DataRowView) As Boolean
            For Each header As GroupHeaderBand In bands.OfType(Of GroupHeaderBand)
                If header.Level >= level Then
                    For Each field As GroupField In header.GroupFields
                        If Not Object.Equals(FieldValue(a.Row, field.FieldName), FieldValue(b.Row, field.FieldName)) Then Return False
                    Next
                End If
            Next
            Return True
        End Function

        Private Sub PrintDetailReport(ByVal detailReport As DetailReportBand, ByVal parent As DataContext)
            Dim path As String = detailReport.DataMember
            If path.StartsWith(parent.Member & ".", StringComparison.OrdinalIgnoreCase) Then path = path.Substring(parent.Member.Length + 1)
            ' The child rows are sorted by the detail report's group fields, then its detail band's sort fields.
            Dim sortFields As List(Of GroupField) = detailReport.Bands.OfType(Of GroupHeaderBand).OrderByDescending(Function(h) h.Level).SelectMany(Function(h) h.GroupFields) _
                .Concat(detailReport.Bands.OfType(Of DetailBand).SelectMany(Function(d) d.SortFields)).ToList()
            Dim rows As New List(Of DataRowView) From {parent.Row}
            For Each relation As String In path.Split("."c)
                rows = rows.SelectMany(Function(r) SortedView(r.CreateChildView(relation), sortFields).Cast(Of DataRowView)).ToList()
            Next
            Dim context As New DataContext With {.Member = detailReport.DataMember}
            contexts.Add(context)
            PrintRows(detailReport.Bands, rows, context, Sub(row) detailReport.currentRowView = row)
            contexts.Remove(context)
        End Sub

        Private Function SortedView(ByVal view As DataView, ByVal sortFields As List(Of GroupField)) As DataView
            view.Sort = String.Join(",", sortFields.Where(Function(f) view.Table.Columns.Contains(f.FieldName)) _
                .Select(Function(f) "[" & f.FieldName & "]" & If(f.SortOrder = XRColumnSortOrder.Descending, " DESC", "")))
            Return view
        End Function

        Private Sub PrintBands(ByVal bands As IEnumerable(Of Band))
            For Each band As Band In bands
                PrintBand(band)
            Next
        End Sub

        Private Sub PrintBand(ByVal band As Band)
            Bind(band)
            band.RaiseBeforePrint()
            If band.Visible Then
                Dim texts As New List(Of String)
                CollectTexts(band, texts)
                If texts.Count > 0 Then lines.Add(String.Join(" | ", texts))
            End If
            band.RaiseAfterPrint()
        End Sub

        Private Sub Bind(ByVal control As XRControl)
            For Each binding As XRBinding In control.DataBindings
                If binding.PropertyName = "Text" Then control.Text = BoundText(binding)
            Next
            For Each part As XRControl In control.Parts()
                Bind(part)
            Next
        End Sub

        Private Sub CollectTexts(ByVal control As XRControl, ByVal texts As List(Of String))
            If Not control.Visible Then Return
            If TypeOf control Is XRLabel AndAlso control.Text IsNot Nothing Then
                Dim text As String = control.Text.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Trim()
                If text <> "" Then texts.Add(text)
            End If
            For Each part As XRControl In control.Parts()
                CollectTexts(part, texts)
            Next
        End Sub

        Private Function BoundText(ByVal binding As XRBinding) As String
            Dim value As Object = Resolve(binding.DataMember)
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If String.IsNullOrEmpty(binding.FormatString) Then Return Convert.ToString(value)
            Return String.Format(binding.FormatString, value)
        End Function

        ''' <summary>The value at a binding path: the innermost data member it starts with gives the
        ''' row (else a table of the data set, its first row); the names between are relations; the
        ''' last is a column. Nothing when a row or a column (e.g. a calculated field) is missing.</summary>
        Private Function Resolve(ByVal path As String) As Object
            Dim row As DataRow = Nothing
            Dim rest As String = Nothing
            For i As Integer = contexts.Count - 1 To 0 Step -1
                If path.StartsWith(contexts(i).Member & ".", StringComparison.OrdinalIgnoreCase) Then
                    If contexts(i).Row IsNot Nothing Then row = contexts(i).Row.Row
                    rest = path.Substring(contexts(i).Member.Length + 1)
                    Exit For
                End If
            Next
            If rest Is Nothing Then
                Dim dot As Integer = path.IndexOf("."c)
                If dot <= 0 OrElse source Is Nothing OrElse Not source.Tables.Contains(path.Substring(0, dot)) Then Return Nothing
                Dim table As DataTable = source.Tables(path.Substring(0, dot))
                If table.Rows.Count > 0 Then row = table.Rows(0)
                rest = path.Substring(dot + 1)
            End If
            Dim names() As String = rest.Split("."c)
            For k As Integer = 0 To names.Length - 2
                If row Is Nothing Then Return Nothing
                row = RelatedRow(row, names(k))
            Next
            If row Is Nothing Then Return Nothing
            Return FieldValue(row, names(names.Length - 1))
        End Function

        ''' <summary>Through a relation: the first child row, or the parent row when the row is the child.</summary>
        Private Function RelatedRow(ByVal row As DataRow, ByVal relationName As String) As DataRow
            If Not row.Table.DataSet.Relations.Contains(relationName) Then Return Nothing
            Dim relation As DataRelation = row.Table.DataSet.Relations(relationName)
            If relation.ParentTable Is row.Table Then
                Dim children() As DataRow = row.GetChildRows(relation)
                If children.Length = 0 Then Return Nothing
                Return children(0)
            End If
            Return row.GetParentRow(relation)
        End Function

        Private Function FieldValue(ByVal row As DataRow, ByVal name As String) As Object
            If Not row.Table.Columns.Contains(name) Then Return Nothing
            Return row(name)
        End Function
    End Class

End Namespace
