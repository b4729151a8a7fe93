' Keeps two independent SQLite connections: one for the estimate file catalogue and one for a
' backup database. Each has its own path property that builds a "Data Source=" string and a new
' connection, open and close helpers that act only when the state needs changing, and
' SetConnection overloads that attach the matching connection to typed table adapters. The path
' property for each connection must be set before its open, close or SetConnection calls, since
' those dereference the connection field.
Imports Mono.Data.Sqlite

''' <summary>
''' Holds the estimate file catalogue connection and a separate backup connection. Each gets its own
''' path.
''' </summary>
Public Class EstimateFileDataConnManager

    ' Estimate File Data Connection 
    Public EstimateFileDataConnStr As String
    Public EFDconnection As SqliteConnection


    Public Sub OpenConnection()
        ' Skips Open when already open, avoiding the exception a second Open raises.
        If EFDconnection.State <> ConnectionState.Open Then
            EFDconnection.Open()
        End If
    End Sub
    Public Sub CloseConnection()
        If EFDconnection.State <> ConnectionState.Closed Then
            EFDconnection.Close()
        End If
    End Sub
    Public Property EstimateFileDataConnStrProperty() As String
        Get
            Return EstimateFileDataConnStr
        End Get
        Set(ByVal Value As String)
            ' For example, D:\Data\files.db becomes "Data Source=D:/Data/files.db".
            EstimateFileDataConnStr = "Data Source=" & Value.Replace("\", "/")
            EFDconnection = New SqliteConnection(EstimateFileDataConnStr)
        End Set
    End Property

    ' Sets the connection and then re-writes the Command objects
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstimateFileDataDataSetTableAdapters.EstimateFilesTableAdapter)
        ' Every catalogue adapter overload hands over the same EFDconnection object.
        Adapter.Connection = EFDconnection
    End Sub

    Public Sub SetConnection(ByVal Adapter As _
       torriVio.EstimateFileDataDataSetTableAdapters.EstimateFoldersTableAdapter)
        Adapter.Connection = EFDconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstimateFileDataDataSetTableAdapters.EstimateTemplateFilesTableAdapter)
        Adapter.Connection = EFDconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
    torriVio.EstimateFileDataDataSetTableAdapters.RecentEstimateFilesTableAdapter)
        Adapter.Connection = EFDconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
    torriVio.EstimateFileDataDataSetTableAdapters.UsersTableAdapter)
        Adapter.Connection = EFDconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
   torriVio.EstimateFileDataDataSetTableAdapters.MasterSORAORTableAdapter)
        Adapter.Connection = EFDconnection
    End Sub


    Public BackUpConnStr As String
    Public BackUpconnection As SqliteConnection


    ''' <summary>
    ''' Uses BackUpconnection, which is separate from EFDconnection, so the backup and catalogue
    ''' databases open and close independently.
    ''' </summary>
    Public Sub BackupOpenConnection()
        If BackUpconnection.State <> ConnectionState.Open Then
            BackUpconnection.Open()
        End If
    End Sub
    Public Sub BackupCloseConnection()
        If BackUpconnection.State <> ConnectionState.Closed Then
            BackUpconnection.Close()
        End If
    End Sub
    Public Property BackUpConnStrProperty() As String
        Get
            Return BackUpConnStr
        End Get
        Set(ByVal Value As String)
            ' An empty path clears the string but leaves BackUpconnection as it was, either the
            ' earlier connection object or Nothing if none was ever made.
            If Value = "" Then BackUpConnStr = "" : Exit Property
            BackUpConnStr = "Data Source=" & Value.Replace("\", "/")
            BackUpconnection = New SqliteConnection(BackUpConnStr)
        End Set
    End Property

    ' Sets the connection for Backup Data Set and then re-writes the Command objects
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.BackUpDataSetTableAdapters.BackUpListTableAdapter)
        ' The backup adapter gets BackUpconnection, not the catalogue connection.
        Adapter.Connection = BackUpconnection
    End Sub

End Class
