' Table adapters of EstimateFileDataDataSet: each Fill loads one table of
' the estimate file catalogue, connected by EstimateFileDataConnManager.
Namespace EstimateFileDataDataSetTableAdapters

    ''' <summary>
    ''' Each adapter reads the catalogue through EFDconnection, given by the matching
    ''' EstimateFileDataConnManager.SetConnection overload. The backup connection goes only to
    ''' BackUpListTableAdapter.
    ''' </summary>
    Public Class EstimateFilesTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' FillTable clears dataTable and reads its non-expression columns from the table of the
        ''' same name, returning the number of rows loaded. A failing query leaves the table empty.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstimateFileDataDataSet.EstimateFilesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class EstimateFoldersTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstimateFileDataDataSet.EstimateFoldersDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class EstimateTemplateFilesTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstimateFileDataDataSet.EstimateTemplateFilesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class RecentEstimateFilesTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Refilling replaces the rows rather than appending to them.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstimateFileDataDataSet.RecentEstimateFilesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class UsersTableAdapter
        Inherits SqliteTableAdapter
        Public Function Fill(ByVal dataTable As EstimateFileDataDataSet.UsersDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class MasterSORAORTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' MasterSORAOR is read from the catalogue file like the others, not from the master file
        ''' that EstMasterConnManager opens.
        ''' </summary>
        Public Function Fill(ByVal dataTable As EstimateFileDataDataSet.MasterSORAORDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

End Namespace
