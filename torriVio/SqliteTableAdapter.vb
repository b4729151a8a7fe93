Imports Mono.Data.Sqlite

''' <summary>
''' Common code of the table adapters. Each adapter reads one DataSet table from the database table
''' of the same name, through the connection that a connection manager gives it.
''' </summary>
Public MustInherit Class SqliteTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private _connection As SqliteConnection

    Public Property Connection() As SqliteConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As SqliteConnection)
            _connection = value
        End Set
    End Property

    ' The columns kept in the database: all but the expression columns, which the DataSet computes.
    Private Shared Function StoredColumns(ByVal dataTable As DataTable) As List(Of String)
        Dim names As New List(Of String)
        For Each col As DataColumn In dataTable.Columns
            If col.Expression = "" Then names.Add(col.ColumnName)
        Next
        Return names
    End Function

    ''' <summary>
    ''' Clears dataTable, then loads every row of its database table. Returns the number of rows.
    ''' </summary>
    Protected Function FillTable(ByVal dataTable As DataTable) As Integer
        Dim cols As List(Of String) = StoredColumns(dataTable)
        Dim adapter As New SqliteDataAdapter("SELECT [" & String.Join("], [", cols) & "] FROM [" & _
            dataTable.TableName & "]", _connection)
        dataTable.Clear()
        Return adapter.Fill(dataTable)
    End Function

    ''' <summary>
    ''' Writes dataRows (all of one table) to the database: added rows are inserted, modified rows
    ''' updated and deleted rows deleted, both found by the original value of keyColumn.
    ''' </summary>
    Protected Function UpdateRows(ByVal dataRows() As DataRow, ByVal keyColumn As String) As Integer
        If dataRows.Length = 0 Then Return 0
        Dim table As DataTable = dataRows(0).Table
        Dim cols As List(Of String) = StoredColumns(table)
        Dim adapter As New SqliteDataAdapter()
        Dim sets As New List(Of String)
        For Each c As String In cols
            sets.Add("[" & c & "] = @" & c)
        Next
        adapter.InsertCommand = New SqliteCommand("INSERT INTO [" & table.TableName & "] ([" & _
            String.Join("], [", cols) & "]) VALUES (@" & String.Join(", @", cols) & ")", _connection)
        adapter.UpdateCommand = New SqliteCommand("UPDATE [" & table.TableName & "] SET " & _
            String.Join(", ", sets) & " WHERE [" & keyColumn & "] = @Original_" & keyColumn, _connection)
        adapter.DeleteCommand = New SqliteCommand("DELETE FROM [" & table.TableName & "] WHERE [" & _
            keyColumn & "] = @Original_" & keyColumn, _connection)
        For Each c As String In cols
            adapter.InsertCommand.Parameters.Add(New SqliteParameter("@" & c) With {.SourceColumn = c})
            adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@" & c) With {.SourceColumn = c})
        Next
        adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@Original_" & keyColumn) With _
            {.SourceColumn = keyColumn, .SourceVersion = DataRowVersion.Original})
        adapter.DeleteCommand.Parameters.Add(New SqliteParameter("@Original_" & keyColumn) With _
            {.SourceColumn = keyColumn, .SourceVersion = DataRowVersion.Original})
        Return adapter.Update(dataRows)
    End Function

End Class
