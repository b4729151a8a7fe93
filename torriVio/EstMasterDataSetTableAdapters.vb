' Table adapters of EstMasterDataSet: each Fill loads one table of
' the estimate master (masterSORAOR.tpm), connected by EstMasterConnManager.
Namespace EstMasterDataSetTableAdapters

    ''' <summary>
    ''' These adapters share class names with those in CurrentEstDataSetTableAdapters, but
    ''' EstMasterConnManager.SetConnection points them at the master file. So DSR here reads the DSR
    ''' table of the master, not of the current estimate.
    ''' </summary>
    Public Class DSRTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Each Fill clears dataTable, then selects every non-expression column of the table named
        ''' by dataTable.TableName and returns the number of rows loaded.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstMasterDataSet.DSRDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class DSR_RATableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstMasterDataSet.DSR_RADataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class DSR_BMTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstMasterDataSet.DSR_BMDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class ItemFullDescTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstMasterDataSet.ItemFullDescDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class LKItemTypeTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Fill needs Connection set through EstMasterConnManager.SetConnection after
        ''' EstMasterConnStrProperty. A later Set makes a new connection that this adapter does not
        ''' see.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstMasterDataSet.LKItemTypeDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class SubHeadsTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstMasterDataSet.SubHeadsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class LKunitTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstMasterDataSet.LKunitDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class LKContingenciesTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Calling Fill again replaces the rows rather than adding to them, because the table is
        ''' cleared first.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstMasterDataSet.LKContingenciesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class LKCostIndexTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' The data adapter opens a closed connection just for the read and closes it afterwards. A
        ''' connection that is already open stays open.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstMasterDataSet.LKCostIndexDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class StampsTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstMasterDataSet.StampsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class ContractorsTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' If the query fails, the exception reaches the caller with dataTable already emptied.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstMasterDataSet.ContractorsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

End Namespace
