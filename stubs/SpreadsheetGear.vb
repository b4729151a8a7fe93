' Stand-in for the SpreadsheetGear spreadsheet library (namespace SpreadsheetGear), called by
' MasterDB.vb: workbook sets, workbooks, worksheets, ranges and their formats, kept in ClosedXML
' workbooks, so workbooks are opened from and saved to real .xlsx files. Only the members MasterDB
' calls are here. The window (WorkbookDesigner) is in SpreadsheetGear.Windows.Forms.vb.
'
' Indexes, as MasterDB uses them: Cells(row, col) and Range(row1, col1, row2, col2) are 0-based
' (row 0 is sheet row 1, column 0 is column A); addresses such as "A1:B2", "A:B" and "1:1" are the
' usual 1-based sheet addresses; Workbooks(0) is the first workbook.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Threading
Imports ClosedXML.Excel

Namespace SpreadsheetGear

    Public Enum BordersIndex
        EdgeLeft
        EdgeRight
        EdgeTop
        EdgeBottom
        InsideVertical
        InsideHorizontal
    End Enum

    Public Enum BorderWeight
        Hairline
    End Enum

    ''' <summary>
    ''' MasterDB also assigns bare numbers: 3 to the merged cells it centres across two columns, and
    ''' 1 to the "Rate in Words" column after the columns around it were right-aligned. So Left is
    ''' 1 and Center is 3; the other values are free.
    ''' </summary>
    Public Enum HAlign
        Left = 1
        Right = 2
        Center = 3
        Justify = 4
    End Enum

    Public Enum VAlign
        Top
    End Enum

    Public Enum PageOrientation
        Portrait
        Landscape
    End Enum

    Public NotInheritable Class Factory

        Public Shared Function GetWorkbookSet() As IWorkbookSet
            Return New WorkbookSet
        End Function

    End Class

    Public Interface IWorkbookSet
        Sub GetLock()
        Sub ReleaseLock()
        ReadOnly Property Workbooks As IWorkbooks
    End Interface

    Public Interface IWorkbooks
        Function Add() As IWorkbook
        Function Open(ByVal fileName As String) As IWorkbook
        Default ReadOnly Property Item(ByVal index As Integer) As IWorkbook
    End Interface

    Public Interface IWorkbook
        ReadOnly Property Worksheets As IWorksheets
    End Interface

    Public Interface IWorksheets
        Default ReadOnly Property Item(ByVal name As String) As IWorksheet
    End Interface

    Public Interface IWorksheet
        ReadOnly Property Cells As IRange
        Function Range(ByVal address As String) As IRange
        Function Range(ByVal row1 As Integer, ByVal column1 As Integer, ByVal row2 As Integer, ByVal column2 As Integer) As IRange
        ReadOnly Property PageSetup As IPageSetup
    End Interface

    Public Interface IRange
        Default ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As IRange
        Default ReadOnly Property Item(ByVal address As String) As IRange
        ReadOnly Property Columns As IRange
        ReadOnly Property Rows As IRange
        Property Value As Object
        WriteOnly Property WrapText As Boolean
        WriteOnly Property HorizontalAlignment As HAlign
        WriteOnly Property VerticalAlignment As VAlign
        WriteOnly Property Orientation As Integer
        WriteOnly Property AddIndent As Boolean
        WriteOnly Property ShrinkToFit As Boolean
        WriteOnly Property MergeCells As Boolean
        Sub Merge()
        WriteOnly Property ColumnWidth As Double
        WriteOnly Property NumberFormat As String
        ReadOnly Property Interior As IInterior
        ReadOnly Property Font As IFont
        ReadOnly Property Borders(ByVal index As BordersIndex) As IBorder
        Sub AutoFit()
    End Interface

    Public Interface IInterior
        WriteOnly Property ColorIndex As Integer
    End Interface

    Public Interface IFont
        WriteOnly Property Bold As Boolean
    End Interface

    Public Interface IBorder
        WriteOnly Property Weight As BorderWeight
    End Interface

    Public Interface IPageSetup
        WriteOnly Property PrintTitleRows As String
        WriteOnly Property PrintTitleColumns As String
        WriteOnly Property LeftHeader As String
        WriteOnly Property CenterHeader As String
        WriteOnly Property RightHeader As String
        WriteOnly Property LeftFooter As String
        WriteOnly Property CenterFooter As String
        WriteOnly Property Orientation As PageOrientation
    End Interface

    ''' <summary>
    ''' A set of workbooks with one lock. It is also its own IWorkbooks list.
    ''' </summary>
    Friend Class WorkbookSet
        Implements IWorkbookSet, IWorkbooks

        Private ReadOnly books As New List(Of Workbook)
        Private ReadOnly gate As New Object

        ''' <summary>
        ''' Raised when the last lock is released, so the window shows the changed sheet.
        ''' </summary>
        Friend Event Released As EventHandler

        Public Sub GetLock() Implements IWorkbookSet.GetLock
            Monitor.Enter(gate)
        End Sub

        ''' <summary>
        ''' Throws SynchronizationLockException when the set is not locked by this thread.
        ''' </summary>
        Public Sub ReleaseLock() Implements IWorkbookSet.ReleaseLock
            Monitor.Exit(gate)
            If Not Monitor.IsEntered(gate) Then RaiseEvent Released(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Workbooks As IWorkbooks Implements IWorkbookSet.Workbooks
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' A new workbook holds one empty sheet, "Sheet1".
        ''' </summary>
        Public Function Add() As IWorkbook Implements IWorkbooks.Add
            Dim book As New XLWorkbook
            book.AddWorksheet("Sheet1")
            books.Add(New Workbook(book))
            Return books(books.Count - 1)
        End Function

        ''' <summary>
        ''' Reads an .xlsx file; other formats throw.
        ''' </summary>
        Public Function Open(ByVal fileName As String) As IWorkbook Implements IWorkbooks.Open
            books.Add(New Workbook(New XLWorkbook(fileName)))
            Return books(books.Count - 1)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As IWorkbook Implements IWorkbooks.Item
            Get
                Return books(index)
            End Get
        End Property

        ''' <summary>
        ''' The workbook added or opened last, or Nothing.
        ''' </summary>
        Friend ReadOnly Property ActiveWorkbook As Workbook
            Get
                If books.Count = 0 Then Return Nothing
                Return books(books.Count - 1)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A ClosedXML workbook. It is also its own IWorksheets list.
    ''' </summary>
    Friend Class Workbook
        Implements IWorkbook, IWorksheets

        Friend ReadOnly Book As XLWorkbook

        Friend Sub New(ByVal book As XLWorkbook)
            Me.Book = book
        End Sub

        Public ReadOnly Property Worksheets As IWorksheets Implements IWorkbook.Worksheets
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Throws when the workbook has no sheet of that name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As IWorksheet Implements IWorksheets.Item
            Get
                Return New Worksheet(Book.Worksheet(name))
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A ClosedXML worksheet. It is also its own IPageSetup.
    ''' </summary>
    Friend Class Worksheet
        Implements IWorksheet, IPageSetup

        Private ReadOnly sheet As IXLWorksheet

        Friend Sub New(ByVal sheet As IXLWorksheet)
            Me.sheet = sheet
        End Sub

        Public ReadOnly Property Cells As IRange Implements IWorksheet.Cells
            Get
                Return New SheetRange(sheet, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, SheetRange.Kind.Cells)
            End Get
        End Property

        Public Function Range(ByVal address As String) As IRange Implements IWorksheet.Range
            Return Cells(address)
        End Function

        ''' <summary>
        ''' 0-based, both corners included.
        ''' </summary>
        Public Function Range(ByVal row1 As Integer, ByVal column1 As Integer, ByVal row2 As Integer, ByVal column2 As Integer) As IRange Implements IWorksheet.Range
            Return New SheetRange(sheet, row1 + 1, column1 + 1, row2 + 1, column2 + 1, SheetRange.Kind.Cells)
        End Function

        Public ReadOnly Property PageSetup As IPageSetup Implements IWorksheet.PageSetup
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Rows such as "$1:$2"; "" sets none (a new sheet has none).
        ''' </summary>
        Private WriteOnly Property PrintTitleRows As String Implements IPageSetup.PrintTitleRows
            Set(ByVal value As String)
                If value <> "" Then sheet.PageSetup.SetRowsToRepeatAtTop(value.Replace("$", ""))
            End Set
        End Property

        ''' <summary>
        ''' Columns such as "$A:$B"; "" sets none (a new sheet has none).
        ''' </summary>
        Private WriteOnly Property PrintTitleColumns As String Implements IPageSetup.PrintTitleColumns
            Set(ByVal value As String)
                If value <> "" Then sheet.PageSetup.SetColumnsToRepeatAtLeft(value.Replace("$", ""))
            End Set
        End Property

        Private WriteOnly Property LeftHeader As String Implements IPageSetup.LeftHeader
            Set(ByVal value As String)
                SetHeaderFooter(sheet.PageSetup.Header.Left, value)
            End Set
        End Property

        Private WriteOnly Property CenterHeader As String Implements IPageSetup.CenterHeader
            Set(ByVal value As String)
                SetHeaderFooter(sheet.PageSetup.Header.Center, value)
            End Set
        End Property

        Private WriteOnly Property RightHeader As String Implements IPageSetup.RightHeader
            Set(ByVal value As String)
                SetHeaderFooter(sheet.PageSetup.Header.Right, value)
            End Set
        End Property

        Private WriteOnly Property LeftFooter As String Implements IPageSetup.LeftFooter
            Set(ByVal value As String)
                SetHeaderFooter(sheet.PageSetup.Footer.Left, value)
            End Set
        End Property

        Private WriteOnly Property CenterFooter As String Implements IPageSetup.CenterFooter
            Set(ByVal value As String)
                SetHeaderFooter(sheet.PageSetup.Footer.Center, value)
            End Set
        End Property

        Private WriteOnly Property PageSetupOrientation As PageOrientation Implements IPageSetup.Orientation
            Set(ByVal value As PageOrientation)
                If value = PageOrientation.Landscape Then
                    sheet.PageSetup.PageOrientation = XLPageOrientation.Landscape
                Else
                    sheet.PageSetup.PageOrientation = XLPageOrientation.Portrait
                End If
            End Set
        End Property

        Private Shared Sub SetHeaderFooter(ByVal item As IXLHFItem, ByVal text As String)
            item.Clear()
            If text <> "" Then item.AddText(text)
        End Sub

    End Class

    ''' <summary>
    ''' A block of cells of one sheet, rows r1 to r2 and columns c1 to c2 (1-based, as ClosedXML
    ''' counts). A block taken through Rows or Columns remembers it, for AutoFit. The range is also
    ''' its own IInterior and IFont.
    ''' </summary>
    Friend Class SheetRange
        Implements IRange, IInterior, IFont

        Friend Enum Kind
            Cells
            Rows
            Columns
        End Enum

        Private ReadOnly sheet As IXLWorksheet
        Private ReadOnly r1, c1, r2, c2 As Integer
        Private ReadOnly rangeKind As Kind

        Friend Sub New(ByVal sheet As IXLWorksheet, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, ByVal rangeKind As Kind)
            Me.sheet = sheet
            Me.r1 = r1
            Me.c1 = c1
            Me.r2 = r2
            Me.c2 = c2
            Me.rangeKind = rangeKind
        End Sub

        ''' <summary>
        ''' The cell at 0-based row and column from the range's top left cell.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As IRange Implements IRange.Item
            Get
                Return New SheetRange(sheet, r1 + row, c1 + column, r1 + row, c1 + column, Kind.Cells)
            End Get
        End Property

        ''' <summary>
        ''' An address such as "A1:B2", "A:B" (whole columns) or "1:2" (whole rows), taken from the
        ''' range's top left cell, so on Cells it is the sheet address.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal address As String) As IRange Implements IRange.Item
            Get
                Dim corners() As String = address.Split(":"c)
                Dim first As Match = Regex.Match(corners(0), "^([A-Za-z]*)([0-9]*)$")
                Dim last As Match = Regex.Match(corners(corners.Length - 1), "^([A-Za-z]*)([0-9]*)$")
                If Not first.Success OrElse Not last.Success Then Throw New ArgumentException("Not a range address: " & address)
                Dim row1 As Integer = 1, col1 As Integer = 1, row2 As Integer = r2 - r1 + 1, col2 As Integer = c2 - c1 + 1
                If first.Groups(1).Value <> "" Then col1 = XLHelper.GetColumnNumberFromLetter(first.Groups(1).Value)
                If first.Groups(2).Value <> "" Then row1 = CInt(first.Groups(2).Value)
                If last.Groups(1).Value <> "" Then col2 = XLHelper.GetColumnNumberFromLetter(last.Groups(1).Value)
                If last.Groups(2).Value <> "" Then row2 = CInt(last.Groups(2).Value)
                Return New SheetRange(sheet, r1 + row1 - 1, c1 + col1 - 1, r1 + row2 - 1, c1 + col2 - 1, rangeKind)
            End Get
        End Property

        Public ReadOnly Property Columns As IRange Implements IRange.Columns
            Get
                Return New SheetRange(sheet, r1, c1, r2, c2, Kind.Columns)
            End Get
        End Property

        Public ReadOnly Property Rows As IRange Implements IRange.Rows
            Get
                Return New SheetRange(sheet, r1, c1, r2, c2, Kind.Rows)
            End Get
        End Property

        ''' <summary>
        ''' Get: the top left cell's value, Nothing when it is empty, else a Double, String,
        ''' Boolean, DateTime or TimeSpan. Set: every cell of the range, as if typed (see SetEntry).
        ''' </summary>
        Public Property Value As Object Implements IRange.Value
            Get
                Dim cellValue As XLCellValue = sheet.Cell(r1, c1).Value
                Select Case cellValue.Type
                    Case XLDataType.Blank
                        Return Nothing
                    Case XLDataType.Number
                        Return cellValue.GetNumber()
                    Case XLDataType.Text
                        Return cellValue.GetText()
                    Case XLDataType.Boolean
                        Return cellValue.GetBoolean()
                    Case XLDataType.DateTime
                        Return cellValue.GetDateTime()
                    Case XLDataType.TimeSpan
                        Return cellValue.GetTimeSpan()
                    Case Else
                        Return cellValue.ToString()
                End Select
            End Get
            Set(ByVal value As Object)
                For Each cell As IXLCell In sheet.Range(r1, c1, r2, c2).Cells()
                    SetEntry(cell, value)
                Next
            End Set
        End Property

        ''' <summary>
        ''' Puts a value into a cell the way a typed entry goes in, as MasterDB expects: a String is
        ''' read as a number when it is one ("0007" becomes 7), a leading apostrophe keeps the rest
        ''' as text ("'12.10" stays "12.10"), and "" empties the cell, as do Nothing and DBNull.
        ''' Other values go in as they are. Dates, percentages and TRUE/FALSE typed as text stay
        ''' text.
        ''' </summary>
        Friend Shared Sub SetEntry(ByVal cell As IXLCell, ByVal value As Object)
            Dim number As Double
            cell.Style.IncludeQuotePrefix = TypeOf value Is String AndAlso CStr(value).StartsWith("'")
            If value Is Nothing OrElse value Is DBNull.Value OrElse "".Equals(value) Then
                cell.Value = Blank.Value
            ElseIf TypeOf value Is String Then
                Dim text As String = CStr(value)
                If text.StartsWith("'") Then
                    cell.Value = text.Substring(1)
                ElseIf Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, number) Then
                    cell.Value = number
                Else
                    cell.Value = text
                End If
            Else
                cell.Value = XLCellValue.FromObject(value, CultureInfo.CurrentCulture)
            End If
        End Sub

        Public WriteOnly Property WrapText As Boolean Implements IRange.WrapText
            Set(ByVal value As Boolean)
                Style().Alignment.WrapText = value
            End Set
        End Property

        Public WriteOnly Property HorizontalAlignment As HAlign Implements IRange.HorizontalAlignment
            Set(ByVal value As HAlign)
                Select Case value
                    Case HAlign.Left
                        Style().Alignment.Horizontal = XLAlignmentHorizontalValues.Left
                    Case HAlign.Right
                        Style().Alignment.Horizontal = XLAlignmentHorizontalValues.Right
                    Case HAlign.Center
                        Style().Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                    Case HAlign.Justify
                        Style().Alignment.Horizontal = XLAlignmentHorizontalValues.Justify
                    Case Else
                        Style().Alignment.Horizontal = XLAlignmentHorizontalValues.General
                End Select
            End Set
        End Property

        Public WriteOnly Property VerticalAlignment As VAlign Implements IRange.VerticalAlignment
            Set(ByVal value As VAlign)
                Select Case value
                    Case VAlign.Top
                        Style().Alignment.Vertical = XLAlignmentVerticalValues.Top
                End Select
            End Set
        End Property

        ''' <summary>
        ''' The text's angle in degrees.
        ''' </summary>
        Public WriteOnly Property Orientation As Integer Implements IRange.Orientation
            Set(ByVal value As Integer)
                Style().Alignment.TextRotation = value
            End Set
        End Property

        ''' <summary>
        ''' ClosedXML's cell alignment has no such setting, so this changes nothing. MasterDB sets it
        ''' only to False, which is what a cell has anyway.
        ''' </summary>
        Public WriteOnly Property AddIndent As Boolean Implements IRange.AddIndent
            Set(ByVal value As Boolean)
            End Set
        End Property

        Public WriteOnly Property ShrinkToFit As Boolean Implements IRange.ShrinkToFit
            Set(ByVal value As Boolean)
                Style().Alignment.ShrinkToFit = value
            End Set
        End Property

        ''' <summary>
        ''' True merges the range; False undoes the merged areas within it.
        ''' </summary>
        Public WriteOnly Property MergeCells As Boolean Implements IRange.MergeCells
            Set(ByVal value As Boolean)
                If value Then
                    Merge()
                Else
                    sheet.Range(r1, c1, r2, c2).Unmerge()
                End If
            End Set
        End Property

        ''' <summary>
        ''' The merged cell keeps the top left cell's value.
        ''' </summary>
        Public Sub Merge() Implements IRange.Merge
            sheet.Range(r1, c1, r2, c2).Merge()
        End Sub

        ''' <summary>
        ''' Width of the range's columns, in characters.
        ''' </summary>
        Public WriteOnly Property ColumnWidth As Double Implements IRange.ColumnWidth
            Set(ByVal value As Double)
                sheet.Columns(c1, c2).Width = value
            End Set
        End Property

        Public WriteOnly Property NumberFormat As String Implements IRange.NumberFormat
            Set(ByVal value As String)
                Style().NumberFormat.Format = value
            End Set
        End Property

        Public ReadOnly Property Interior As IInterior Implements IRange.Interior
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Fills the range with colour number 1 to 56 of the usual spreadsheet palette (33 is sky
        ''' blue). These are entries 8 to 63 of the .xlsx indexed colours.
        ''' </summary>
        Private WriteOnly Property ColorIndex As Integer Implements IInterior.ColorIndex
            Set(ByVal value As Integer)
                Style().Fill.BackgroundColor = XLColor.FromIndex(value + 7)
            End Set
        End Property

        Public ReadOnly Property Font As IFont Implements IRange.Font
            Get
                Return Me
            End Get
        End Property

        Private WriteOnly Property Bold As Boolean Implements IFont.Bold
            Set(ByVal value As Boolean)
                Style().Font.Bold = value
            End Set
        End Property

        Public ReadOnly Property Borders(ByVal index As BordersIndex) As IBorder Implements IRange.Borders
            Get
                Return New RangeBorder(Me, index)
            End Get
        End Property

        ''' <summary>
        ''' Draws one border of the range: an outer edge, or the lines between its columns
        ''' (InsideVertical) or rows (InsideHorizontal).
        ''' </summary>
        Friend Sub SetBorder(ByVal index As BordersIndex, ByVal lineStyle As XLBorderStyleValues)
            Select Case index
                Case BordersIndex.EdgeLeft
                    Part(r1, c1, r2, c1).Style().Border.LeftBorder = lineStyle
                Case BordersIndex.EdgeRight
                    Part(r1, c2, r2, c2).Style().Border.RightBorder = lineStyle
                Case BordersIndex.EdgeTop
                    Part(r1, c1, r1, c2).Style().Border.TopBorder = lineStyle
                Case BordersIndex.EdgeBottom
                    Part(r2, c1, r2, c2).Style().Border.BottomBorder = lineStyle
                Case BordersIndex.InsideVertical
                    If c2 > c1 Then Part(r1, c1, r2, c2 - 1).Style().Border.RightBorder = lineStyle
                Case BordersIndex.InsideHorizontal
                    If r2 > r1 Then Part(r1, c1, r2 - 1, c2).Style().Border.BottomBorder = lineStyle
            End Select
        End Sub

        ''' <summary>
        ''' Fits the column widths (a range taken through Columns, or a plain one) or the row
        ''' heights (a range taken through Rows) to the cells of the range.
        ''' </summary>
        Public Sub AutoFit() Implements IRange.AutoFit
            If rangeKind = Kind.Rows Then
                sheet.Rows(r1, r2).AdjustToContents(c1, c2)
            Else
                sheet.Columns(c1, c2).AdjustToContents(r1, r2)
            End If
        End Sub

        Private Function Part(ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer) As SheetRange
            Return New SheetRange(sheet, row1, col1, row2, col2, rangeKind)
        End Function

        ''' <summary>
        ''' The style of the range. Whole columns and whole rows are styled as columns and rows, so
        ''' ClosedXML does not make every cell of them.
        ''' </summary>
        Private Function Style() As IXLStyle
            If r1 = 1 AndAlso r2 = XLHelper.MaxRowNumber Then Return sheet.Columns(c1, c2).Style
            If c1 = 1 AndAlso c2 = XLHelper.MaxColumnNumber Then Return sheet.Rows(r1, r2).Style
            Return sheet.Range(r1, c1, r2, c2).Style
        End Function

    End Class

    Friend Class RangeBorder
        Implements IBorder

        Private ReadOnly range As SheetRange
        Private ReadOnly index As BordersIndex

        Friend Sub New(ByVal range As SheetRange, ByVal index As BordersIndex)
            Me.range = range
            Me.index = index
        End Sub

        Public WriteOnly Property Weight As BorderWeight Implements IBorder.Weight
            Set(ByVal value As BorderWeight)
                Select Case value
                    Case BorderWeight.Hairline
                        range.SetBorder(index, XLBorderStyleValues.Hair)
                End Select
            End Set
        End Property

    End Class

End Namespace
