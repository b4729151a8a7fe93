Imports Mono.Data.Sqlite

''' <summary>
''' Holds the single connection shared by every table adapter of the estimate master
''' (masterSORAOR.tpm), so they all read the same database file.
''' </summary>
Public Class EstMasterConnManager

    'Estimate Master Connection
    Public EstMasterConnStr As String
    Public EMconnection As SqliteConnection
    ' The master file's path as it was given to EstMasterConnStrProperty
    Public MasterDBfilename As String

    ''' <summary>
    ''' EMconnection is Nothing until EstMasterConnStrProperty is set, so this throws before that.
    ''' </summary>
    Public Sub OpenConnection()
        If EMconnection.State <> ConnectionState.Open Then
            EMconnection.Open()
        End If
    End Sub
    Public Sub CloseConnection()
        If EMconnection.State <> ConnectionState.Closed Then
            EMconnection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Set takes the master file's path; Get returns the full connection string.
    ''' </summary>
    Public Property EstMasterConnStrProperty() As String
        Get
            Return EstMasterConnStr
        End Get
        Set(ByVal Value As String)
            MasterDBfilename = Value
            EstMasterConnStr = "Data Source=" & Value.Replace("\", "/")
            ' A new connection each Set: close first, then call SetConnection again.
            EMconnection = New SqliteConnection(EstMasterConnStr)
        End Set
    End Property

    ' Sets the connection of each adapter
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.DSRTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.DSR_RATableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.DSR_BMTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.ItemFullDescTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.LKItemTypeTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.SubHeadsTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.LKunitTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.LKContingenciesTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.LKCostIndexTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.StampsTableAdapter)
        Adapter.Connection = EMconnection
    End Sub
    Public Sub SetConnection(ByVal Adapter As _
        torriVio.EstMasterDataSetTableAdapters.ContractorsTableAdapter)
        Adapter.Connection = EMconnection
    End Sub

End Class
