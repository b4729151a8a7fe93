' Table adapters of BackUpDataSet: each Fill loads one table of
' the backup list (backup.mdb), connected by EstimateFileDataConnManager.
Namespace BackUpDataSetTableAdapters

    Public Class BackUpListTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As BackUpDataSet.BackUpListDataTable) As Integer
            Return FillTable(dataTable)
        End Function
        ''' <summary>
        ''' Inserts, updates or deletes each row by its state; ID is the key.
        ''' </summary>
        Public Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return UpdateRows(dataRows, "ID")
        End Function
    End Class

End Namespace
