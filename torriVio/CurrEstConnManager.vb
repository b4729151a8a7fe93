' Manages one SQLite connection to the current estimate database and hands it to every typed table
' adapter of the current estimate data set. Setting the path property builds the connection string
' and a new connection object, so it must run before OpenConnection, CloseConnection or any
' SetConnection call, which all read CEconnection and would otherwise meet Nothing. The adapters
' share that single connection object, so opening or closing it here affects all adapters assigned
' to it.
Imports Mono.Data.Sqlite

Public Class CurrEstConnManager

    'Current Estiamte Current Connection 
    Public CurrEstConnStr As String
    Public CEconnection As SqliteConnection

    Public Sub OpenConnection()
        ' Open is called only when the state is something other than Open, because ADO.NET
        ' connections throw when opened twice.
        If CEconnection.State <> ConnectionState.Open Then
            CEconnection.Open()
        End If
    End Sub
    Public Sub CloseConnection()
        ' Closes from any state other than Closed, so calling this repeatedly is harmless.
        If CEconnection.State <> ConnectionState.Closed Then
            CEconnection.Close()
        End If
    End Sub
    Public Property CurrEstConnStrProperty() As String
        Get
            ' Returns the full connection string with its prefix, not the bare path that was
            ' assigned.
            Return CurrEstConnStr
        End Get
        Set(ByVal Value As String)
            ' Backslashes become forward slashes, so C:\Est\job.db gives "Data
            ' Source=C:/Est/job.db".
            CurrEstConnStr = "Data Source=" & Value.Replace("\", "/")
            ' A fresh connection object replaces the old reference, so adapters given the earlier
            ' object keep it until SetConnection is called again.
            CEconnection = New SqliteConnection(CurrEstConnStr)
        End Set
    End Property

    ' Sets the connection and then re-writes the Command objects
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.CurrentEstDataSetTableAdapters.DSRTableAdapter)
        ' Each adapter type needs its own overload because the generated adapters share no common
        ' type exposing Connection; each one receives the same CEconnection.
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.CurrentEstDataSetTableAdapters.DSR_RATableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.CurrentEstDataSetTableAdapters.DSR_BMTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
       torriVio.CurrentEstDataSetTableAdapters.BML_BMTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
       torriVio.CurrentEstDataSetTableAdapters.SubHeadsTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
      torriVio.CurrentEstDataSetTableAdapters.ItemsTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
          torriVio.CurrentEstDataSetTableAdapters.EstTotalsTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
         torriVio.CurrentEstDataSetTableAdapters.EstDataTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
         torriVio.CurrentEstDataSetTableAdapters.StampsForReportTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
      torriVio.CurrentEstDataSetTableAdapters.TenderersTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
     torriVio.CurrentEstDataSetTableAdapters.TendersTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
     torriVio.CurrentEstDataSetTableAdapters.ItemFullDescTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
      torriVio.CurrentEstDataSetTableAdapters.RepParametersTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
       torriVio.CurrentEstDataSetTableAdapters.NSitemsTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
       torriVio.CurrentEstDataSetTableAdapters.NS_RATableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
       torriVio.CurrentEstDataSetTableAdapters.NS_BMTableAdapter)
        Adapter.Connection = CEconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
       torriVio.CurrentEstDataSetTableAdapters.BasicMatLabTableAdapter)
        Adapter.Connection = CEconnection
    End Sub

End Class
