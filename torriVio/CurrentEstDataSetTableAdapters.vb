' Table adapters of CurrentEstDataSet: each Fill loads one table of
' the current estimate file (.est), connected by CurrEstConnManager.
Namespace CurrentEstDataSetTableAdapters

    ''' <summary>
    ''' Each adapter here gets its connection from the matching CurrEstConnManager.SetConnection
    ''' overload. That call must come after CurrEstConnStrProperty is set, since a later Set makes a
    ''' new connection that the adapter never sees.
    ''' </summary>
    Public Class DSRTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' FillTable clears dataTable and then reads the database table named by
        ''' dataTable.TableName, so the DataSet table name must match a table in the estimate file.
        ''' </summary>
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.DSRDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class DSR_RATableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' The returned count is the number of rows loaded. Since the table is cleared first, it
        ''' equals the rows now in the DataTable.
        ''' </summary>
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.DSR_RADataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class DSR_BMTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' If the SELECT fails, for example because the file lacks this table, dataTable has
        ''' already been cleared and stays empty while the exception reaches the caller.
        ''' </summary>
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.DSR_BMDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class BML_BMTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Expression columns are left out of the SELECT and computed by the DataSet. A table with
        ''' columns ID, Qty, Rate and an expression column Amount would read only [ID], [Qty] and
        ''' [Rate].
        ''' </summary>
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.BML_BMDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class ItemFullDescTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.ItemFullDescDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class SubHeadsTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.SubHeadsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class ItemsTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' The data adapter opens a closed connection for the read and closes it again afterwards.
        ''' A connection opened first by CurrEstConnManager.OpenConnection stays open.
        ''' </summary>
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.ItemsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class EstTotalsTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.EstTotalsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class EstDataTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Calling Fill twice reloads the table rather than appending to it, because of the clear.
        ''' </summary>
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.EstDataDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class StampsForReportTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.StampsForReportDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class TenderersTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.TenderersDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class TendersTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.TendersDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class RepParametersTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.RepParametersDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class NSitemsTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.NSitemsDataTable) As Integer
            ' Columns are selected by their DataTable names, so a stored column missing from the
            ' file makes the SELECT fail.
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class NS_RATableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.NS_RADataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class NS_BMTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.NS_BMDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class BasicMatLabTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As CurrentEstDataSet.BasicMatLabDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

End Namespace
