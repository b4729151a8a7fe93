Imports Mono.Data.Sqlite

' Test databases: SQLite files made from torriVio's schema scripts (schema\<name>.sql beside the test dll).
Public Module TestDb

    ' Creates (overwriting) an SQLite file at path from schema\<schemaName>.sql (Estimate, Master,
    ' EstimateFileData or BackUp) and returns path.
    Public Function MakeDb(path As String, schemaName As String) As String
        Dim script = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema", schemaName & ".sql"))
        IO.File.Delete(path)
        Using conn As New SqliteConnection("Data Source=" & path.Replace("\", "/"))
            conn.Open()
            Using cmd As New SqliteCommand(script, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return path
    End Function

    ' Inserts one row: columns comma-separated, values in the same order, passed as parameters.
    Public Sub Insert(dbPath As String, table As String, columns As String, ParamArray values() As Object)
        Dim names = columns.Split(","c).Select(Function(c) "[" & c.Trim() & "]")
        Using conn As New SqliteConnection("Data Source=" & dbPath.Replace("\", "/"))
            conn.Open()
            Using cmd As New SqliteCommand("INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" &
                                           String.Join(", ", names.Select(Function(c, i) "@p" & i)) & ")", conn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.Add(New SqliteParameter("@p" & i, values(i)))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Module
