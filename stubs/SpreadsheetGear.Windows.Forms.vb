' Stand-in for SpreadsheetGear's WorkbookDesigner window (namespace SpreadsheetGear.Windows.Forms),
' called by MasterDB.vb: a plain WinForms window showing the first sheet (Sheet1) of the set's
' active workbook in a grid, where cells can be typed in, with a Save button that asks for a file
' name and saves the workbook as .xlsx.
Imports ClosedXML.Excel

Namespace SpreadsheetGear.Windows.Forms

    Public Class WorkbookDesigner
        Inherits Form

        Private ReadOnly workbookSet As WorkbookSet
        Private ReadOnly grid As New DataGridView
        Private ReadOnly saveButton As New Button
        Private shownSheet As IXLWorksheet
        Private filling As Boolean

        ''' <summary>
        ''' The window shows the sheet when it opens and again whenever the set's lock is released.
        ''' </summary>
        Public Sub New(ByVal workbookSet As IWorkbookSet)
            Me.workbookSet = CType(workbookSet, WorkbookSet)
            Text = "Spreadsheet"
            Size = New Size(800, 500)
            saveButton.Name = "saveButton"
            saveButton.Text = "Save"
            saveButton.Dock = DockStyle.Top
            grid.Name = "grid"
            grid.Dock = DockStyle.Fill
            Controls.Add(grid)
            Controls.Add(saveButton)
            AddHandler saveButton.Click, AddressOf SaveClicked
            AddHandler grid.CellValueChanged, AddressOf CellEdited
            AddHandler Me.workbookSet.Released, AddressOf ShowSheet
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            ShowSheet(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Fills the grid with the used part of the sheet, as the cells' formats show it.
        ''' </summary>
        Private Sub ShowSheet(ByVal sender As Object, ByVal e As EventArgs)
            If IsDisposed OrElse workbookSet.ActiveWorkbook Is Nothing Then Return
            shownSheet = workbookSet.ActiveWorkbook.Book.Worksheet(1)
            Text = shownSheet.Name
            filling = True
            Try
                grid.Rows.Clear()
                grid.Columns.Clear()
                If shownSheet.LastCellUsed() Is Nothing Then Return
                Dim lastRow As Integer = shownSheet.LastRowUsed().RowNumber()
                Dim lastColumn As Integer = shownSheet.LastColumnUsed().ColumnNumber()
                For col As Integer = 1 To lastColumn
                    grid.Columns.Add(XLHelper.GetColumnLetterFromNumber(col), XLHelper.GetColumnLetterFromNumber(col))
                Next
                grid.Rows.Add(lastRow)
                For row As Integer = 1 To lastRow
                    grid.Rows(row - 1).HeaderCell.Value = row.ToString()
                    For col As Integer = 1 To lastColumn
                        grid(col - 1, row - 1).Value = shownSheet.Cell(row, col).GetFormattedString()
                    Next
                Next
            Finally
                filling = False
            End Try
        End Sub

        ''' <summary>
        ''' A typed cell goes into the sheet as a typed entry (a number when it reads as one).
        ''' </summary>
        Private Sub CellEdited(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If filling OrElse e.RowIndex < 0 Then Return
            SheetRange.SetEntry(shownSheet.Cell(e.RowIndex + 1, e.ColumnIndex + 1), grid(e.ColumnIndex, e.RowIndex).Value)
        End Sub

        Private Sub SaveClicked(ByVal sender As Object, ByVal e As EventArgs)
            grid.EndEdit()
            Using dialog As New SaveFileDialog
                dialog.Filter = "*.xlsx|*.xlsx"
                dialog.DefaultExt = "xlsx"
                If dialog.ShowDialog(Me) = DialogResult.OK Then
                    workbookSet.ActiveWorkbook.Book.SaveAs(dialog.FileName)
                End If
            End Using
        End Sub

    End Class

End Namespace
