Imports Mono.Data.Sqlite
Imports torriVio
Imports CE = torriVio.CurrentEstDataSetTableAdapters
Imports EM = torriVio.EstMasterDataSetTableAdapters
Imports EF = torriVio.EstimateFileDataDataSetTableAdapters
Imports Xunit

' torriVio as blEstimateCalc uses it: a connection manager given a file path (Windows style, as the
' code builds it), SetConnection on each adapter, OpenConnection, Fill, CloseConnection.
Public Class DataLayerTests

    ''' <summary>
    ''' One shared temp folder holds every file these tests make. CreateDirectory returns the
    ''' existing folder if it is already there.
    ''' </summary>
    Private Shared ReadOnly Folder As String =
        IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "DataLayerTests")).FullName

    ' Each adapter fills the DataSet table its class is named after.
    Private Shared Sub FillAll(manager As Object, ds As DataSet, ParamArray adapters() As Object)
        ' Every adapter is given the manager's connection before the single OpenConnection, so all
        ' Fill calls share it.
        For Each ta In adapters
            manager.SetConnection(ta)
        Next
        manager.OpenConnection()
        ' BeginLoadData suspends notifications, index upkeep and constraint checks while filling.
        ' EndLoadData turns them back on and checks the constraints.
        For Each t As DataTable In ds.Tables
            t.BeginLoadData()
        Next
        For Each ta In adapters
            ' The target table comes from the adapter's class name, so DSRTableAdapter fills
            ' "DSR". Each adapter therefore needs a table of exactly that name.
            ta.Fill(ds.Tables(ta.GetType().Name.Replace("TableAdapter", "")))
        Next
        For Each t As DataTable In ds.Tables
            t.EndLoadData()
        Next
        ' Marks all filled rows Unchanged, so a later Update sends only edits made after this
        ' point.
        ds.AcceptChanges()
        manager.CloseConnection()
    End Sub

    <Fact>
    Public Sub SchemaScriptsGiveEveryStoredColumnItsDataSetType()
        For Each kv In New Dictionary(Of String, DataSet) From {{"Estimate", New CurrentEstDataSet}, {"Master", New EstMasterDataSet},
                                                               {"EstimateFileData", New EstimateFileDataDataSet}, {"BackUp", New BackUpDataSet}}
            ' Each schema is built into the same file path in turn, and MakeDb returns the path
            ' that the connection string uses.
            Using conn As New SqliteConnection("Data Source=" & MakeDb(Folder & "/types.db", kv.Key))
                conn.Open()
                For Each t As DataTable In kv.Value.Tables
                    ' Columns with an Expression are computed by the DataSet and are not stored,
                    ' so they are left out of the expected list.
                    Dim expected = t.Columns.Cast(Of DataColumn).Where(Function(c) c.Expression = "").
                        Select(Function(c) c.ColumnName & ":" & c.DataType.Name)
                    Using r = New SqliteCommand("SELECT * FROM [" & t.TableName & "]", conn).ExecuteReader()
                        Dim actual = Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetName(i) & ":" & r.GetFieldType(i).Name)
                        ' Comparing joined name:type lists checks column order as well as types.
                        ' The table-name prefix makes a failure show which table differs.
                        Assert.Equal(t.TableName & " " & String.Join(",", expected), t.TableName & " " & String.Join(",", actual))
                    End Using
                Next
            End Using
        Next
    End Sub

    <Fact>
    Public Sub EstimateFillsTypedItemsAndTendersWithTheirItemsValues()
        Dim db = MakeDb(Folder & "/Job1.est", "Estimate")
        Insert(db, "Items", "ItemNum, EstItemNum, Description, Unit, UnitMod, Rate, IsRateItem, SubHeadNo, Quantity, Amount, Sortby",
               "2.1", "1", "Brick work", "cum", 10, 120.75D, True, 3, 3.3, 398.475, "0002.0001")
        Insert(db, "Tenderers", "ContractorID, TendererNum, Name, Limit, RegDate", "K1", 1.5F, "Builders", 500000, New Date(2020, 1, 2))
        Insert(db, "Tenders", "TenderID, ContractorID, ItemNum, SortBy, Rate, Amount", "K12.1", "K1", "2.1", "0002.0001", 110D, 363D)
        ' 10 of 40 gives the NSItemsPer of 25 asserted below.
        Insert(db, "SubHeads", "SubHeadNo, SubHeadName, NSItemsAmt, Amount", 3, "Masonry", 10.0, 40.0)
        Dim ds As New CurrentEstDataSet
        Dim m As New CurrEstConnManager
        ' The file was made with a forward-slash path but is given to the manager with
        ' backslashes, the form it expects.
        m.CurrEstConnStrProperty = Folder & "\Job1.est"
        FillAll(m, ds, New CE.DSRTableAdapter, New CE.DSR_RATableAdapter, New CE.DSR_BMTableAdapter,
                New CE.BML_BMTableAdapter, New CE.ItemFullDescTableAdapter, New CE.SubHeadsTableAdapter,
                New CE.ItemsTableAdapter, New CE.EstTotalsTableAdapter, New CE.EstDataTableAdapter,
                New CE.StampsForReportTableAdapter, New CE.TenderersTableAdapter, New CE.TendersTableAdapter,
                New CE.RepParametersTableAdapter, New CE.NSitemsTableAdapter, New CE.NS_RATableAdapter,
                New CE.NS_BMTableAdapter, New CE.BasicMatLabTableAdapter)

        Dim item As CurrentEstDataSet.ItemsRow = ds.Items.FindByItemNum("2.1")
        Assert.Equal(("Brick work", 3.3, 120.75D, 3S, 10), (item.Description, item.Quantity, item.Rate, item.SubHeadNo, item.UnitMod))
        Dim tender = ds.Tenders.FindByTenderID("K12.1")
        ' Quantity, EstRate and EstAmount come from item 2.1's Items row, 3.3, 120.75 and 398.475,
        ' not from the tender's own Rate and Amount of 110 and 363.
        Assert.Equal((3.3, 120.75D, 110D, 398.475D), (tender.Quantity, tender.EstRate, tender.Rate, tender.EstAmount))
        Assert.Equal(("Brick work", "cum", "1", 3S, True), (tender.Description, tender.Unit, tender.EstItemNum, tender.SubHeadNo, tender.IsRateItem))
        Assert.Same(ds.Tenderers.FindByContractorID("K1"), tender.TenderersRow)
        Assert.Equal(1.5F, tender.TenderersRow.TendererNum)
        Assert.Equal(25.0, ds.SubHeads.FindBySubHeadNo(3).NSItemsPer)
        ' An added tender (as AddTenderForaTenderer makes it) shows its item's values at once.
        Dim added = ds.Tenders.NewTendersRow()
        added.TenderID = "K22.1" : added.ContractorID = "K2" : added.ItemNum = "2.1"
        ds.Tenders.AddTendersRow(added)
        ' The row was never filled, yet EstRate shows item 2.1's rate once it is added with
        ' ItemNum 2.1.
        Assert.Equal(120.75D, added.EstRate)
    End Sub

    <Fact>
    Public Sub MasterAndCatalogueFillTypedRows()
        Dim master = MakeDb(Folder & "/masterSORAOR.tpm", "Master")
        Insert(master, "DSR", "ItemNum, Description, Rate, SubHeadNo, Quantity", "1.1", "Excavation", 55.5D, 1, 0.1)
        Insert(master, "ItemFullDesc", "ItemNum, ItemNum1", "1.1", "1.1")
        Insert(master, "LKCostIndex", "CIid, CostIndex, wefDate, Approved", "C1", 1.25, New Date(2021, 3, 4), True)
        Insert(master, "Contractors", "ContractorID, Name, Limit", "K1", "Builders", 500000)
        Dim ds As New EstMasterDataSet
        Dim m As New EstMasterConnManager
        m.EstMasterConnStrProperty = Folder & "\masterSORAOR.tpm"
        Assert.Equal(Folder & "\masterSORAOR.tpm", m.MasterDBfilename)
        ' Constraints are checked only after every table is filled. Setting EnforceConstraints
        ' back to True throws if any filled row breaks one.
        ds.EnforceConstraints = False
        FillAll(m, ds, New EM.DSRTableAdapter, New EM.DSR_RATableAdapter, New EM.DSR_BMTableAdapter,
                New EM.ItemFullDescTableAdapter, New EM.LKItemTypeTableAdapter, New EM.LKunitTableAdapter,
                New EM.SubHeadsTableAdapter, New EM.LKContingenciesTableAdapter, New EM.LKCostIndexTableAdapter,
                New EM.StampsTableAdapter, New EM.ContractorsTableAdapter)
        ds.EnforceConstraints = True
        Assert.Equal(0.1, ds.DSR.FindByItemNum("1.1").Quantity)
        ' Desc1 was not inserted. It shows DSR item 1.1's description, reached through the
        ' ItemFullDesc row's ItemNum.
        Assert.Equal("Excavation", ds.ItemFullDesc.FindByItemNum("1.1").Desc1)
        Dim ci = ds.LKCostIndex.FindByCIid("C1")
        Assert.Equal((1.25, New Date(2021, 3, 4), True), (ci.CostIndex, ci.wefDate, ci.Approved))
        Assert.Equal(500000, ds.Contractors.FindByContractorID("K1").Limit)

        Dim catalogue = MakeDb(Folder & "/EstimateFileData.tpm", "EstimateFileData")
        Insert(catalogue, "EstimateFolders", "EstFolderID, EstimateFolder", "F1", "C:\Estimates")
        Insert(catalogue, "EstimateFiles", "ID, EstFolderID, EstimateID, EstimateCost, Date", "E1", "F1", "Job1", 1234.5D, New Date(2022, 5, 6))
        Insert(catalogue, "Users", "UserName, PassWord, Type", "admin", "x", 2)
        Dim efd As New EstimateFileDataDataSet
        Dim fm As New EstimateFileDataConnManager
        fm.EstimateFileDataConnStrProperty = Folder & "\EstimateFileData.tpm"
        FillAll(fm, efd, New EF.EstimateFilesTableAdapter, New EF.EstimateFoldersTableAdapter,
                New EF.EstimateTemplateFilesTableAdapter, New EF.RecentEstimateFilesTableAdapter, New EF.UsersTableAdapter,
                New EF.MasterSORAORTableAdapter)
        Dim est = efd.EstimateFiles.FindByID("E1")
        ' The column stored as Date is read as _Date. The folder path is reached through
        ' EstFolderID F1.
        Assert.Equal((1234.5D, New Date(2022, 5, 6), "C:\Estimates"), (est.EstimateCost, est._Date, est.EstimateFoldersRow.EstimateFolder))
        Assert.Equal(2S, efd.Users.FindByUserName("admin").Type)
    End Sub

    <Fact>
    Public Sub BackUpListUpdateWritesAddedChangedAndDeletedRows()
        IO.Directory.CreateDirectory(Folder & "/Job1/BackUp")
        Dim db = MakeDb(Folder & "/Job1/BackUp/backup.mdb", "BackUp")
        Insert(db, "BackUpList", "ID, FileName, Description, Date", "B1", "Job1_1.est", "first", New Date(2023, 1, 1))
        Insert(db, "BackUpList", "ID, FileName, Description, Date", "B2", "Job1_2.est", "second", New Date(2023, 1, 2))
        Dim m As New EstimateFileDataConnManager
        m.BackUpConnStrProperty = Folder & "\Job1\BackUp\backup.mdb"
        Dim ta As New BackUpDataSetTableAdapters.BackUpListTableAdapter
        m.SetConnection(ta)
        Dim ds As New BackUpDataSet
        ' The backup file uses BackupOpenConnection and BackupCloseConnection rather than
        ' OpenConnection and CloseConnection.
        m.BackupOpenConnection()
        ta.Fill(ds.BackUpList)
        ds.AcceptChanges()
        ds.BackUpList.FindByID("B1").Description = "first, renamed"
        ' Delete on an Unchanged row only marks it Deleted, and the row stays in the table until
        ' Update sends the delete.
        ds.BackUpList.FindByID("B2").Delete()
        ds.BackUpList.AddBackUpListRow("B3", "Job1_3.est", "third", New Date(2023, 1, 3))
        ' The batches SaveTable sends: deleted, added, then modified rows.
        For Each state In {DataViewRowState.Deleted, DataViewRowState.Added, DataViewRowState.ModifiedCurrent}
            ' Each state selects exactly one row, and Update returns the number of rows it
            ' affected in the file.
            Assert.Equal(1, ta.Update(ds.BackUpList.Select("", "", state)))
        Next
        m.BackupCloseConnection()

        Dim reread As New BackUpDataSet
        ' The connection is closed here, and Fill opens and closes it on its own. The reread shows
        ' what was written: B1 renamed, B2 gone, B3 added.
        ta.Fill(reread.BackUpList)
        Assert.Equal({"B1 first, renamed 2023-01-01", "B3 third 2023-01-03"},
                     reread.BackUpList.Select("", "ID").Cast(Of BackUpDataSet.BackUpListRow).
                         Select(Function(r) r.ID & " " & r.Description & " " & r._Date.ToString("yyyy-MM-dd")))
    End Sub

End Class
