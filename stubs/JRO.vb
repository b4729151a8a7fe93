' Stand-in for JRO (Microsoft Jet and Replication Objects, COM interop), called by
' blEstimateCalc.compactRepairMDB: CompactDatabase compacts the SQLite file named in the source
' connection string into a new file named in the destination connection string (VACUUM INTO).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace JRO

    Public Class JetEngineClass

        ''' <summary>
        ''' Both arguments are connection strings. Only their Data Source parts are used: the Jet
        ''' provider and password keys have no meaning for SQLite. As with Jet, the destination file
        ''' must not exist yet.
        ''' </summary>
        Public Sub CompactDatabase(ByVal source As String, ByVal destination As String)
            Using conn As New SqliteConnection("Data Source=" & DataSourceOf(source))
                conn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO ?", conn)
                    cmd.Parameters.Add(New SqliteParameter With {.Value = DataSourceOf(destination)})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' The Data Source of a connection string, with "\" turned into "/" because SQLite opens the
        ''' path natively.
        ''' </summary>
        Private Shared Function DataSourceOf(ByVal connectionString As String) As String
            Dim builder As New DbConnectionStringBuilder
            builder.ConnectionString = connectionString
            Return CStr(builder("Data Source")).Replace("\", "/")
        End Function

    End Class

End Namespace
