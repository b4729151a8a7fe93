' Loads three datasets from their databases through table adapters, which the connection managers
' point at a connection before each load: master reference data (dsEstMaster), the open estimate
' (dsCurrEst) and the estimate file catalogue (dsEstimateFileData). Pending rows are written back
' by SaveTable in separate delete, insert and update batches. Change checks first revert edits
' that touch only processing columns, so only real edits count. Other helpers set selection flags
' along dotted item numbers in a DataView, add DataGridView columns, and compact Access files by
' copying, deleting and compacting back. FillDSRRABM relies on FillEstMasterDataset having set its
' adapters' connection first.
Imports System.Windows.Forms

Public Class blEstimateCalc
    '================
    'dataset objects
    '================
    'estmaster dataset
    Dim taDSR As New torriVio.EstMasterDataSetTableAdapters.DSRTableAdapter
    ''' <summary>
    ''' The EstMaster adapters get their connection only inside FillEstMasterDataset; FillDSRRABM
    ''' reuses taDSR, taDSR_RA and taDSR_BM without setting it again.
    ''' </summary>
    Dim taDSR_RA As New torriVio.EstMasterDataSetTableAdapters.DSR_RATableAdapter
    Dim taDSR_BM As New torriVio.EstMasterDataSetTableAdapters.DSR_BMTableAdapter
    Dim taItemFullDesc As New torriVio.EstMasterDataSetTableAdapters.ItemFullDescTableAdapter
    Dim taLKitemtype As New torriVio.EstMasterDataSetTableAdapters.LKItemTypeTableAdapter
    Dim taSubHeads As New torriVio.EstMasterDataSetTableAdapters.SubHeadsTableAdapter
    Dim taUnit As New torriVio.EstMasterDataSetTableAdapters.LKunitTableAdapter
    Dim taLKcontingencies As New torriVio.EstMasterDataSetTableAdapters.LKContingenciesTableAdapter
    Dim taLKcostIndex As New torriVio.EstMasterDataSetTableAdapters.LKCostIndexTableAdapter
    Dim taStamps As New torriVio.EstMasterDataSetTableAdapters.StampsTableAdapter
    Dim taContractors As New torriVio.EstMasterDataSetTableAdapters.ContractorsTableAdapter

    'currentestimate dataset 
    Dim taCEDSR As New torriVio.CurrentEstDataSetTableAdapters.DSRTableAdapter
    ''' <summary>
    ''' The current-estimate adapters are connected and filled together in FillCurrEstDataset, one
    ''' adapter per table of dsCurrEst that is loaded.
    ''' </summary>
    Dim taCEDSR_RA As New torriVio.CurrentEstDataSetTableAdapters.DSR_RATableAdapter
    Dim taCEDSR_BM As New torriVio.CurrentEstDataSetTableAdapters.DSR_BMTableAdapter
    Dim taCEBML_BM As New torriVio.CurrentEstDataSetTableAdapters.BML_BMTableAdapter
    Dim taCEItemFullDesc As New torriVio.CurrentEstDataSetTableAdapters.ItemFullDescTableAdapter
    Dim taCESubHeads As New torriVio.CurrentEstDataSetTableAdapters.SubHeadsTableAdapter
    Dim taCEItems As New torriVio.CurrentEstDataSetTableAdapters.ItemsTableAdapter
    Dim taCEesttotals As New torriVio.CurrentEstDataSetTableAdapters.EstTotalsTableAdapter
    Dim taCEestData As New torriVio.CurrentEstDataSetTableAdapters.EstDataTableAdapter
    Dim taCEStampsForReport As New torriVio.CurrentEstDataSetTableAdapters.StampsForReportTableAdapter
    Dim taCETenderers As New torriVio.CurrentEstDataSetTableAdapters.TenderersTableAdapter
    Dim taCETenders As New torriVio.CurrentEstDataSetTableAdapters.TendersTableAdapter
    Dim taCERepParameters As New torriVio.CurrentEstDataSetTableAdapters.RepParametersTableAdapter
    Dim taCENSitems As New torriVio.CurrentEstDataSetTableAdapters.NSitemsTableAdapter
    Dim taCENS_RA As New torriVio.CurrentEstDataSetTableAdapters.NS_RATableAdapter
    Dim taCENS_BM As New torriVio.CurrentEstDataSetTableAdapters.NS_BMTableAdapter
    Dim taCEBasicMatLab As New torriVio.CurrentEstDataSetTableAdapters.BasicMatLabTableAdapter

    'estimatefiledata dataseta
    Dim taEstimateFiles As New torriVio.EstimateFileDataDataSetTableAdapters.EstimateFilesTableAdapter
    ''' <summary>
    ''' File-catalogue adapters; all six are connected and filled together in
    ''' FillEstimateFileDataDataSet.
    ''' </summary>
    Dim taEstimateFolders As New torriVio.EstimateFileDataDataSetTableAdapters.EstimateFoldersTableAdapter
    Dim taEstimateTemplateFiles As New torriVio.EstimateFileDataDataSetTableAdapters.EstimateTemplateFilesTableAdapter
    Dim taRecentEstimateFiles As New torriVio.EstimateFileDataDataSetTableAdapters.RecentEstimateFilesTableAdapter
    Dim taUsers As New torriVio.EstimateFileDataDataSetTableAdapters.UsersTableAdapter
    Dim taMasterSORAOR As New torriVio.EstimateFileDataDataSetTableAdapters.MasterSORAORTableAdapter

    '=================
    'connection objects
    '==================
    Public CEconnManager As New torriVio.CurrEstConnManager
    ''' <summary>
    ''' Public so other code can use their settings; CompactMasterDB reads MasterDBfilename through
    ''' the global instance's EMconnManager.
    ''' </summary>
    Public EMconnManager As New torriVio.EstMasterConnManager
    Public EFDconnManager As New torriVio.EstimateFileDataConnManager

    '========================
    'fill estimatefiledataset
    '========================


    Public Sub FillEstimateFileDataDataSet()
        ' An empty connection string skips the whole load and leaves dsEstimateFileData as it was.
        ' Otherwise each adapter is pointed at the connection before it is opened once for all six
        ' fills and closed after them.
        If EFDconnManager.EstimateFileDataConnStrProperty <> "" Then
            With EFDconnManager
                .SetConnection(taEstimateFiles)
                .SetConnection(taEstimateFolders)
                .SetConnection(taEstimateTemplateFiles)
                .SetConnection(taRecentEstimateFiles)
                .SetConnection(taUsers)
                .SetConnection(taMasterSORAOR)
            End With
            EFDconnManager.OpenConnection()

            taEstimateFiles.Fill(dsEstimateFileData.EstimateFiles)
            taEstimateFolders.Fill(dsEstimateFileData.EstimateFolders)
            taEstimateTemplateFiles.Fill(dsEstimateFileData.EstimateTemplateFiles)
            taRecentEstimateFiles.Fill(dsEstimateFileData.RecentEstimateFiles)
            taUsers.Fill(dsEstimateFileData.Users)
            taMasterSORAOR.Fill(dsEstimateFileData.MasterSORAOR)
            'make sure dataset does not contain changes
            dsEstimateFileData.AcceptChanges()

            EFDconnManager.CloseConnection()
        End If
    End Sub

    ''' <summary>
    ''' pBackUp belongs to the caller and is filled in place. The backup list uses its own
    ''' connection string and its own open and close calls on the same manager, apart from the
    ''' file-data connection.
    ''' </summary>
    Public Sub FillBackUpDataSet(ByVal pBackUp As torriVio.BackUpDataSet)
        Dim taBackUpList As New torriVio.BackUpDataSetTableAdapters.BackUpListTableAdapter
        'make connection
        If EFDconnManager.BackUpConnStrProperty <> "" Then
            EFDconnManager.SetConnection(taBackUpList)
            'open connection
            EFDconnManager.BackUpOpenConnection()

            'fill backuplist table
            taBackUpList.Fill(pBackUp.BackUpList)
            'make sure dataset does not contain changes
            pBackUp.AcceptChanges()

            'close connection
            EFDconnManager.BackUpCloseConnection()
        End If
    End Sub
    ''' <summary>
    ''' The adapter is created on each call. With an empty backup connection string nothing is saved
    ''' and pBackUp keeps its pending changes.
    ''' </summary>
    Public Sub SaveBackUp(ByVal pBackUp As torriVio.BackUpDataSet)
        Dim taBackUpList As New torriVio.BackUpDataSetTableAdapters.BackUpListTableAdapter

        'make connection
        If EFDconnManager.BackUpConnStrProperty <> "" Then
            EFDconnManager.SetConnection(taBackUpList)
            ' Constraints stay off while rows are sent and accepted. Turning them back on
            ' re-checks every row and throws a ConstraintException if any rule is broken.
            pBackUp.EnforceConstraints = False
            'open connection
            EFDconnManager.BackUpOpenConnection()

            'update database; rows that could not be saved keep their changes
            If SaveTable(pBackUp.BackUpList, "ID", AddressOf taBackUpList.Update) Then
                'make sure dataset does not contain changes
                pBackUp.AcceptChanges()
            End If
            pBackUp.EnforceConstraints = True

            'close connection
            EFDconnManager.BackUpCloseConnection()
        End If
    End Sub

    '========================
    'fill currest dataset
    '========================

    Public Sub FillCurrEstDataset()


        'make connection
        If CEconnManager.CurrEstConnStrProperty <> "" Then
            ' Every adapter in the current-estimate group is pointed at the manager's connection
            ' before that connection is opened.
            CEconnManager.SetConnection(taCEDSR)
            CEconnManager.SetConnection(taCEDSR_RA)
            CEconnManager.SetConnection(taCEDSR_BM)
            CEconnManager.SetConnection(taCEBML_BM)
            CEconnManager.SetConnection(taCEItemFullDesc)
            CEconnManager.SetConnection(taCESubHeads)
            CEconnManager.SetConnection(taCEItems)
            CEconnManager.SetConnection(taCEesttotals)
            CEconnManager.SetConnection(taCEestData)
            CEconnManager.SetConnection(taCEStampsForReport)
            CEconnManager.SetConnection(taCETenderers)
            CEconnManager.SetConnection(taCETenders)
            CEconnManager.SetConnection(taCERepParameters)
            CEconnManager.SetConnection(taCENSitems)
            CEconnManager.SetConnection(taCENS_RA)
            CEconnManager.SetConnection(taCENS_BM)
            CEconnManager.SetConnection(taCEBasicMatLab)

        End If

        'open connection
        CEconnManager.OpenConnection()

        Dim dtTable As DataTable

        ' BeginLoadData suspends notifications, index upkeep and constraint checks on each table
        ' while the seventeen fills run. EndLoadData below turns them back on and throws if the
        ' loaded rows break an enforced constraint.
        For Each dtTable In dsCurrEst.Tables
            dtTable.BeginLoadData()
        Next

        'fill dsr table
        taCEDSR.Fill(dsCurrEst.DSR)
        taCEDSR_RA.Fill(dsCurrEst.DSR_RA)
        taCEDSR_BM.Fill(dsCurrEst.DSR_BM)
        taCEBML_BM.Fill(dsCurrEst.BML_BM)
        taCEItemFullDesc.Fill(dsCurrEst.ItemFullDesc)
        taCESubHeads.Fill(dsCurrEst.SubHeads)
        taCEItems.Fill(dsCurrEst.Items)
        taCEesttotals.Fill(dsCurrEst.EstTotals)
        taCEestData.Fill(dsCurrEst.EstData)
        taCEStampsForReport.Fill(dsCurrEst.StampsForReport)
        taCETenderers.Fill(dsCurrEst.Tenderers)
        taCETenders.Fill(dsCurrEst.Tenders)
        taCERepParameters.Fill(dsCurrEst.RepParameters)
        taCENSitems.Fill(dsCurrEst.NSitems)
        taCENS_RA.Fill(dsCurrEst.NS_RA)
        taCENS_BM.Fill(dsCurrEst.NS_BM)
        taCEBasicMatLab.Fill(dsCurrEst.BasicMatLab)

        For Each dtTable In dsCurrEst.Tables
            dtTable.EndLoadData()
        Next


        'make sure dataset does not contain changes
        dsCurrEst.AcceptChanges()

        'close connection

        CEconnManager.CloseConnection()

    End Sub

    '========================
    'fill estmaster dataset
    '========================

    Public Sub FillEstMasterDataset()
        ' Unlike the current-estimate load, constraints stay off across EndLoadData and
        ' AcceptChanges and are switched back on last. One constraint check then runs on the
        ' finished data and throws a ConstraintException if it fails.
        Dim dtTable As DataTable

        'make connection
        If EMconnManager.EstMasterConnStrProperty <> "" Then
            EMconnManager.SetConnection(taDSR)
            EMconnManager.SetConnection(taDSR_RA)
            EMconnManager.SetConnection(taDSR_BM)
            EMconnManager.SetConnection(taItemFullDesc)
            EMconnManager.SetConnection(taLKitemtype)
            EMconnManager.SetConnection(taUnit)
            EMconnManager.SetConnection(taSubHeads)
            EMconnManager.SetConnection(taLKcontingencies)
            EMconnManager.SetConnection(taLKcostIndex)
            EMconnManager.SetConnection(taStamps)
            EMconnManager.SetConnection(taContractors)
        End If

        'open connection
        EMconnManager.OpenConnection()

        'fill dsr table
        dsEstMaster.EnforceConstraints = False

        For Each dtTable In dsEstMaster.Tables
            dtTable.BeginLoadData()
        Next


        taDSR.Fill(dsEstMaster.DSR)
        taDSR_RA.Fill(dsEstMaster.DSR_RA)
        taDSR_BM.Fill(dsEstMaster.DSR_BM)
        taItemFullDesc.Fill(dsEstMaster.ItemFullDesc)
        taLKitemtype.Fill(dsEstMaster.LKItemType)
        taUnit.Fill(dsEstMaster.LKunit)
        taSubHeads.Fill(dsEstMaster.SubHeads)
        taLKcontingencies.Fill(dsEstMaster.LKContingencies)
        taLKcostIndex.Fill(dsEstMaster.LKCostIndex)
        taStamps.Fill(dsEstMaster.Stamps)
        taContractors.Fill(dsEstMaster.Contractors)
        'make sure dataset does not contain changes

        For Each dtTable In dsEstMaster.Tables
            dtTable.EndLoadData()
        Next

        ' Accepting after EndLoadData leaves every loaded row Unchanged, so IsEstMasterChanged
        ' later sees only edits made after this load.
        dsEstMaster.AcceptChanges()
        dsEstMaster.EnforceConstraints = True

        'close connection

        EMconnManager.CloseConnection()
    End Sub


    ''' <summary>
    ''' Refreshes only the DSR, DSR_RA and DSR_BM tables, so FillEstMasterDataset must have run
    ''' first to give these adapters their connection. Load mode and constraint settings are left as
    ''' they are. On tables with a primary key, Fill updates matching rows in place instead of
    ''' adding duplicates.
    ''' </summary>
    Public Sub FillDSRRABM()
        'open connection
        EMconnManager.OpenConnection()

        taDSR.Fill(dsEstMaster.DSR)
        taDSR_RA.Fill(dsEstMaster.DSR_RA)
        taDSR_BM.Fill(dsEstMaster.DSR_BM)

        EMconnManager.CloseConnection()
    End Sub

    '=========================================
    'update row in recent estimates
    '=========================================

    Public Sub UpdateRecentEstimateFiles()
        ' Writes the open estimate's name of work, total cost and the current time into its row in
        ' both RecentEstimateFiles and EstimateFiles, and creates the row when none has this
        ' EstimateID. Only dsEstimateFileData changes; nothing is written to the database here.
        Dim aEstData() As DataRow
        Dim aEstTotals() As DataRow
        Dim aEstimateFiles() As DataRow
        Dim aEstFolder() As DataRow
        Dim EstimateFileRow As DataRow
        Dim EstimateFileTable As DataTable
        Dim EstFolderID As String
        Dim i As Integer
        'get estimate data and totals
        aEstData = dsCurrEst.EstData.Select("", "", DataViewRowState.CurrentRows)
        aEstTotals = dsCurrEst.EstTotals.Select("", "", DataViewRowState.CurrentRows)

        'get rootfolderid
        aEstFolder = dsEstimateFileData.EstimateFolders.Select("EstimateFolder='" + Replace(EstFolder, "'", "''") + "'", "", DataViewRowState.CurrentRows)
        ' The folder name has its single quotes doubled above so the filter literal stays valid,
        ' e.g. Main's becomes Main''s. An unknown folder leaves EstFolderID empty, and new rows
        ' then carry that empty value.
        If aEstFolder.Length > 0 Then
            EstFolderID = CStr(aEstFolder(0).Item("EstFolderID"))
        Else
            EstFolderID = String.Empty
        End If

        Dim RecentEstimateFilesRow As DataRow
        'both recenestimatefiles and estimatefiles
        For i = 1 To 2
            ' Pass 1 works on RecentEstimateFiles and pass 2 on EstimateFiles; the same steps run
            ' on each.
            If i = 1 Then
                EstimateFileTable = dsEstimateFileData.RecentEstimateFiles
            Else
                EstimateFileTable = dsEstimateFileData.EstimateFiles
            End If
            ' EstimateID is matched against EstimateFileName, with quotes doubled in the same way.
            aEstimateFiles = EstimateFileTable.Select("EstimateID='" + Replace(EstimateFileName, "'", "''") + "'", "", DataViewRowState.CurrentRows)
            ' The first row with a matching EstimateID is reused. An existing row keeps its
            ' EstFolderID, which is set only on new rows.
            If aEstimateFiles.Length > 0 Then
                EstimateFileRow = aEstimateFiles(0)
            Else
                If i = 1 Then
                    RecentEstimateFilesRow = dsEstimateFileData.RecentEstimateFiles.NewRow
                Else
                    RecentEstimateFilesRow = dsEstimateFileData.EstimateFiles.NewRow
                End If
                With RecentEstimateFilesRow
                    ' A new row gets a fresh GUID string as its ID.
                    .Item("ID") = System.Guid.NewGuid.ToString
                    .Item("EstFolderID") = EstFolderID
                End With

                If i = 1 Then
                    dsEstimateFileData.RecentEstimateFiles.AddRecentEstimateFilesRow(RecentEstimateFilesRow)
                    ' The row just added is read back as the table's last row, which is where Add
                    ' appends it.
                    EstimateFileRow = dsEstimateFileData.RecentEstimateFiles.Rows(dsEstimateFileData.RecentEstimateFiles.Rows.Count - 1)
                Else
                    dsEstimateFileData.EstimateFiles.AddEstimateFilesRow(RecentEstimateFilesRow)
                    EstimateFileRow = dsEstimateFileData.EstimateFiles.Rows(dsEstimateFileData.EstimateFiles.Rows.Count - 1)
                End If

            End If

            With EstimateFileRow
                .Item("EstimateID") = EstimateFileName
                ' NameOfWork and EstimateCost come from the first current row of EstData and
                ' EstTotals. When those tables are empty, the existing values are left alone.
                If aEstData.Length > 0 Then .Item("NameOfWork") = aEstData(0).Item("NameOfWork")
                If aEstTotals.Length > 0 Then .Item("EstimateCost") = aEstTotals(0).Item("TotalAmount")

                .Item("Date") = Now()
            End With
        Next i
    End Sub


    '=========================================
    'save table changes
    '=========================================
    Public Delegate Function UpdateMethod(ByVal dRows() As DataRow) As Integer
    ''' <summary>
    ''' Sends one table's pending changes through pUpdateMethod, an adapter Update that takes a row
    ''' array. Only when every batch succeeded are all changes on the table accepted; True then.
    ''' </summary>
    Private Function SaveTable(ByVal dtTable As DataTable, ByVal pKey As String, ByVal pUpdateMethod As UpdateMethod) As Boolean
        ' blnSaved starts True and any failed batch sets it False, so a single failure keeps the
        ' whole table unaccepted.
        Dim blnSaved As Boolean = True

        Dim allChanges() As DataRow = dtTable.Select("", "", DataViewRowState.ModifiedCurrent)

        ' A modified row whose key value the table's Find does not locate is flagged Added, so it
        ' goes out with the inserts. Find needs the table to have a primary key.
        For Each r As DataRow In allChanges
            If dtTable.Rows.Find(r.Item(pKey)) Is Nothing Then
                r.SetAdded()
            End If
        Next

        ' Deletes go first, then inserts, then updates. Each batch has its own Try, so a failure
        ' in one still lets the later batches run. A failed batch shows a message and is not
        ' rethrown; its rows keep their changes.
        Try

            ' Deletes run before inserts, so a key freed by a deleted row can be taken by an
            ' inserted one in the same save.
            allChanges = dtTable.Select("", "", DataViewRowState.Deleted)

            If allChanges.Length > 0 Then

                pUpdateMethod.Invoke(allChanges)

            End If

        Catch deleteException As Exception
            blnSaved = False

            MessageBox.Show("Could not delete rows in table " & dtTable.TableName)

        End Try

        Try

            ' The rows are selected again after each batch because a successful adapter Update
            ' normally accepts the rows it sent, so they drop out of the later state filters.
            allChanges = dtTable.Select("", "", DataViewRowState.Added)

            If allChanges.Length > 0 Then

                pUpdateMethod.Invoke(allChanges)

            End If

        Catch addException As Exception
            blnSaved = False

            MessageBox.Show("Could not add  in table " & dtTable.TableName)

        End Try

        Try

            ' Updates go last and pick up only rows that are still Modified after the earlier
            ' batches.
            allChanges = dtTable.Select("", "", DataViewRowState.ModifiedCurrent)

            If allChanges.Length > 0 Then

                pUpdateMethod.Invoke(allChanges)

            End If

        Catch modifyException As Exception
            blnSaved = False

            MessageBox.Show("Could not modify  in table " & dtTable.TableName)

        End Try

        ' keep table as if it were unchanged
        If blnSaved Then dtTable.AcceptChanges()
        ' True only when all three batches went through, in which case every change on the table
        ' was accepted just above.
        Return blnSaved

    End Function

    '=====================================================
    ' check if estimate master database has been changed
    '=====================================================
    Public Function IsEstMasterChanged() As Boolean

        'some columns in dsr and dsr_bm tables are added dummy columns used only for processing. the changes to
        'these columns should be discarded

        DiscardDummyColChanges(dsEstMaster.DSR, New String() {"IncludeInEst", "Quantity", "Analyse", "AnalysisLev", "DeleteItem", "DeleteLev", "CopyItem", "NewItemNum", "InEstimate"})
        ' DSR_BM rows are forgiven only Analyse edits. Rows reverted by these calls also lose
        ' their processing values, so asking whether the master data changed resets those columns
        ' too.
        DiscardDummyColChanges(dsEstMaster.DSR_BM, New String() {"Analyse"})

        'now check for changes
        Return dsEstMaster.HasChanges()
    End Function

    ''' <summary>
    ''' The same check for the current estimate. Tables given an empty list are still passed, so
    ''' rows that were edited and then set back to their original values are reverted and stop
    ''' counting as changes. Any real difference keeps the row modified.
    ''' </summary>
    Public Function IsCurrEstChanged() As Boolean
        'some columns in dsr and dsr_bm tables are added dummy columns used only for processing. the changes to
        'these columns should be discarded

        DiscardDummyColChanges(dsCurrEst.DSR, New String() {"IncludeInEst", "Quantity", "Analyse", "AnalysisLev", "DeleteItem", "DeleteLev", "CopyItem", "NewItemNum", "InEstimate"})
        DiscardDummyColChanges(dsCurrEst.DSR_BM, New String() {"Analyse"})
        DiscardDummyColChanges(dsCurrEst.Items, New String() {"AnalysisLev", "DeleteItem", "DeleteLev"})
        DiscardDummyColChanges(dsCurrEst.NS_BM, New String() {"Analyse"})
        DiscardDummyColChanges(dsCurrEst.NSitems, New String() {"IncludeInEst", "Quantity", "Analyse", "AnalysisLev", "DeleteItem", "DeleteLev", "CopyItem", "NewItemNum", "InEstimate"})
        DiscardDummyColChanges(dsCurrEst.SubHeads, New String() {})
        DiscardDummyColChanges(dsCurrEst.EstTotals, New String() {})
        DiscardDummyColChanges(dsCurrEst.Tenderers, New String() {})
        DiscardDummyColChanges(dsCurrEst.Tenders, New String() {})


        'now check for changes
        Return dsCurrEst.HasChanges()
    End Function

    ''' <summary>
    ''' Walks every Modified row and compares each column's Original and Current values. If every
    ''' column that differs is named in aDummyColList, RejectChanges restores the whole row, dummy
    ''' columns included. A single differing column outside the list leaves the row untouched.
    ''' Array.IndexOf matches names exactly and case-sensitively. Added and Deleted rows are not
    ''' examined.
    ''' </summary>
    Public Sub DiscardDummyColChanges(ByVal dtTable As DataTable, ByVal aDummyColList() As String)
        Dim iCol As Integer
        Dim bChangeOK As Boolean
        Dim row As DataRow
        Dim allChanges() As DataRow = dtTable.Select("", "", DataViewRowState.ModifiedCurrent)
        For Each row In allChanges
            bChangeOK = True
            For iCol = 0 To dtTable.Columns.Count - 1
                ' Null to null counts as unchanged. Null to a value, or a value to null, is a
                ' change that only a listed column may have.
                If row(iCol, DataRowVersion.Original) Is DBNull.Value Then
                    If row(iCol, DataRowVersion.Current) Is DBNull.Value Then
                        Continue For
                    Else
                        If Array.IndexOf(aDummyColList, dtTable.Columns(iCol).ColumnName) < 0 Then
                            bChangeOK = False
                            Exit For
                        End If
                    End If
                Else
                    If row(iCol, DataRowVersion.Current) Is DBNull.Value Then
                        If Array.IndexOf(aDummyColList, dtTable.Columns(iCol).ColumnName) >= 0 Then
                            Continue For
                        Else
                            bChangeOK = False
                            Exit For
                        End If
                    Else
                        ' When both values are present they are compared with <>. For example,
                        ' Quantity going from 0 to 5 in DSR is tolerated because Quantity is
                        ' listed, while the same change in an unlisted column keeps the row
                        ' modified.
                        If row(iCol, DataRowVersion.Original) <> row(iCol, DataRowVersion.Current) AndAlso Array.IndexOf(aDummyColList, dtTable.Columns(iCol).ColumnName) < 0 Then
                            bChangeOK = False
                            Exit For
                        End If
                    End If
                End If
            Next
            If bChangeOK Then row.RejectChanges()
        Next

    End Sub

    ' =========================================
    ' select / deselect item and its subitems
    '==========================================
    Public Sub SelDeSelMainItems(ByVal ItemNumber As String, ByVal bValue As Boolean, ByVal dvItems As DataView, ByVal pSelectField As String)
        ' Overload with no filter prefix, so the search covers every row of the view.
        SelDeSelMainItems(ItemNumber, bValue, dvItems, pSelectField, "")
    End Sub

    ''' <summary>
    ''' Sets pSelectField on ItemNumber's row and then keeps its ancestors consistent: selecting
    ''' marks every ancestor, and deselecting clears each ancestor that has no selected descendant
    ''' left. pFilterPref goes in front of every RowFilter, so it must be empty or a condition
    ''' ending in a joining word such as and. dvItems is left sorted on ItemNum with the last filter
    ''' set here.
    ''' </summary>
    Public Sub SelDeSelMainItems(ByVal ItemNumber As String, ByVal bValue As Boolean, ByVal dvItems As DataView, ByVal pSelectField As String, ByVal pFilterPref As String)
        Dim itemrows() As DataRowView
        Dim i As Integer
        Dim MainItemNum() As String
        Dim itemRow As DataRowView
        Dim RowFilterStr As String

        ' FindRows searches on the Sort column, so sorting by ItemNum is what lets the lookups
        ' below match on item number.
        dvItems.Sort = "ItemNum"

        'get mainitems
        MainItemNum = GetItemComponents(ItemNumber)
        If MainItemNum Is Nothing Then Exit Sub

        'change include in est value for all records withh these values 
        dvItems.RowFilter = pFilterPref & " true"

        ' FindRows returns an empty array when no visible row has this number. Indexing that array
        ' throws, which ends the call without changing anything.
        Try
            itemRow = dvItems.FindRows(ItemNumber)(0)
        Catch
            Exit Sub
        End Try

        'set rows value

        itemRow.Row.Item(pSelectField) = bValue
        itemRow.Row.EndEdit()

        ' More than one component means ItemNumber has at least three dotted parts, e.g. 2.2.3
        ' gives 2.2 and 2.2.3.
        If MainItemNum.Length > 1 Then 'main item has subitems
            If bValue = False Then
                For i = MainItemNum.Length - 1 To 0 Step -1
                    RowFilterStr = "ItemNum like '" & MainItemNum(i) & ".*' and " & pSelectField & " = true"
                    dvItems.RowFilter = pFilterPref & RowFilterStr
                    If dvItems.Count <= 0 Then
                        dvItems.RowFilter = pFilterPref & "ItemNum = '" & MainItemNum(i) & "'"
                        If dvItems.Count > 0 Then
                            dvItems(0).Row.Item(pSelectField) = bValue
                            dvItems(0).Row.EndEdit()
                        End If
                    End If

                Next
            Else
                RowFilterStr = pFilterPref & "ItemNum like '" & MainItemNum(0) & "*'"
                dvItems.RowFilter = RowFilterStr
                For i = MainItemNum.Length - 2 To 0 Step -1

                    itemrows = dvItems.FindRows(MainItemNum(i))

                    If itemrows.Length > 0 Then
                        itemRow = itemrows(0)
                        itemRow.Row.Item(pSelectField) = bValue
                        itemRow.Row.EndEdit()
                    End If
                Next i

            End If
        End If

    End Sub

    '============================================================================
    '
    'this function returns an array with the item number and all its components
    'e.g. Item number 2.2.3.2a returns a one dimensional array with values
    '     2.2
    '     2.2.3
    '     2.2.3.2a
    ' Filter Exp is returned containing a filter expression e.g.
    '     "ItemNum='2.2' or ItemNum='2.2.3' or ItemNum='2.2.3.2a'"
    '
    '===========================================================================

    Public Function GetItemComponents(ByVal tItemNum As String) As String()
        ' No filter expression is built; the empty literal only fills the ByRef slot.
        Return GetItemComponents(tItemNum, "", False)
    End Function
    ''' <summary>
    ''' Also builds the filter expression and hands it back through FilterExp.
    ''' </summary>
    Public Function GetItemComponents(ByVal tItemNum As String, ByRef FilterExp As String) As String()
        Return GetItemComponents(tItemNum, FilterExp, True)
    End Function

    ''' <summary>
    ''' Item numbers with one or two parts come back alone, e.g. 4.1 gives {4.1}. Longer ones give
    ''' one entry per level starting from the first two parts, so 4.1.7 gives {4.1, 4.1.7} and the
    ''' filter ItemNum='4.1' or ItemNum='4.1.7'. The array always has one entry fewer than the
    ''' number of parts, and at least one entry.
    ''' </summary>
    Public Function GetItemComponents(ByVal tItemNum As String, ByRef FilterExp As String, ByVal bFilterExpReq As Boolean) As String()
        Dim FilterString As String
        Dim i, Z As Integer
        Dim MainComp() As String
        Dim ReturnComp() As String
        MainComp = tItemNum.Split("."c)


        ReDim ReturnComp(0)

        If MainComp.Length < 3 Then
            If bFilterExpReq Then FilterExp = "ItemNum='" & tItemNum & "'"
            ReturnComp(0) = tItemNum
            GetItemComponents = ReturnComp
            Exit Function
        Else
            ReDim ReturnComp(MainComp.Length - 2)
            FilterString = "ItemNum='" & MainComp(0) & "." & MainComp(1) & "'"
            ReturnComp(0) = MainComp(0) & "." & MainComp(1)
            ' Each pass rebuilds the prefix from part 0 up to part i, so entry i-1 holds the first
            ' i+1 parts.
            For i = 2 To MainComp.Length - 1
                FilterString = FilterString & " or ItemNum='" & MainComp(0)
                ReturnComp(i - 1) = MainComp(0)
                For Z = 1 To i
                    ReturnComp(i - 1) = ReturnComp(i - 1) & "." & MainComp(Z)
                    FilterString = FilterString & "." & MainComp(Z)
                Next Z

                FilterString = FilterString & "'"
            Next i

            If bFilterExpReq Then FilterExp = FilterString
            Return ReturnComp
        End If

    End Function

    ''' <summary>
    ''' An empty header falls back to pName. An empty data property also falls back to pName,
    ''' binding the column to the field of that name, while a single space leaves the column
    ''' unbound. Checkbox columns are built explicitly; other columns come from Columns.Add as text
    ''' columns. A width of 0 keeps the grid's default width.
    ''' </summary>
    Public Sub AddColumn(ByVal pDataGridView As DataGridView, ByVal pName As String, ByVal pHeaderText As String, ByVal pWidth As Integer, ByVal pDataPropertyName As String, ByVal pVisible As Boolean, ByVal pReadOnly As Boolean, ByVal pChkBoxCol As Boolean)
        Dim column As DataGridViewCheckBoxColumn
        With pDataGridView
            If pHeaderText = "" Then pHeaderText = pName
            If pDataPropertyName = "" Then
                pDataPropertyName = pName
            ElseIf pDataPropertyName = " " Then
                pDataPropertyName = ""
            End If

            If pChkBoxCol Then
                column = New DataGridViewCheckBoxColumn
                column.Name = pName
                column.HeaderText = pHeaderText
                .Columns.AddRange(New DataGridViewColumn() {column})
            Else
                .Columns.Add(pName, pHeaderText)
            End If

            If pWidth <> 0 Then .Columns(pName).Width = pWidth
            .Columns(pName).DataPropertyName = pDataPropertyName
            .Columns(pName).Visible = pVisible
            .Columns(pName).ReadOnly = pReadOnly
        End With
    End Sub

    ''' <summary>
    ''' Shortcut that always adds a text column.
    ''' </summary>
    Public Sub AddColumn(ByVal pDataGridView As DataGridView, ByVal pName As String, ByVal pHeaderText As String, ByVal pWidth As Integer, ByVal pDataPropertyName As String, ByVal pVisible As Boolean, ByVal pReadOnly As Boolean)
        AddColumn(pDataGridView, pName, pHeaderText, pWidth, pDataPropertyName, pVisible, pReadOnly, False)
    End Sub

    '================================================
    ' compact and repair accessdatabase
    '===============================================

    Public Sub compactRepairMDB(ByVal srcFile As String, ByVal destFile As String, ByVal pPassword As String)
        ' JRO's JetEngine does the compaction, through the Jet 4.0 OLE DB provider named in both
        ' connection strings.
        Dim oJRO As JRO.JetEngineClass = New JRO.JetEngineClass()


        Try

            ' CompactDatabase writes a new file at destFile and fails if that file already exists,
            ' so callers delete the original first. The same password is given for source and
            ' destination, so the compacted file keeps it. Errors are shown, not rethrown, so the
            ' callers' Catch blocks never see a compaction failure; the source is copied back.
            oJRO.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                srcFile & ";Jet OLEDB:Database Password=" & pPassword & ";", _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                destFile & ";Jet OLEDB:Database Password=" & pPassword & ";")

        Catch ex As Exception
            ' The callers have deleted the original, so it is put back from the source copy.
            System.IO.File.Copy(srcFile, destFile, True)
            MessageBox.Show("Could not compact the accessdatabase")
        End Try

    End Sub


    ''' <summary>
    ''' Compacts the master database only when its path lies under the program's startup folder. The
    ''' file is copied to a fixed working copy there, the original is deleted, and the copy is
    ''' compacted back to the original path. If the copy step fails nothing else runs, and after
    ''' success the working copy stays on disk.
    ''' </summary>
    Public Sub CompactMasterDB()


        Dim MasterDB As String

        ' The path is read from the shared global instance's connection manager, not from this
        ' object's own EMconnManager.
        MasterDB = GlobalValues.oEstimateCalc.EMconnManager.MasterDBfilename

        '  check if developer database
        '----------------------------


        If Not MasterDB.StartsWith(Application.StartupPath) Then
            MessageBox.Show("Only the master database in the programs's" & ControlChars.NewLine & _
            "installation folder can be compacted", _
            "MelsaRo", MessageBoxButtons.OK)
        Else
            Try
                System.IO.File.Copy(MasterDB, Application.StartupPath & "\CopyOfmasterSORAOR.tpm", True)
                ' Deleting the original before compacting frees its path for the compacted output.
                System.IO.File.Delete(MasterDB)
                compactRepairMDB(Application.StartupPath & "\CopyOfmasterSORAOR.tpm", MasterDB, "<master-db-password>")

            Catch ex As Exception
                MessageBox.Show("Could not compact master database " & MasterDB, "MelsaRo", _
              MessageBoxButtons.OK)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Runs the same copy, delete and compact sequence for the open estimate, whose file sits at
    ''' EstFolder\&lt;name&gt;\&lt;name&gt;.est. For an estimate named Road1, the working copy is
    ''' Road1Copy.est in the same folder. A failure in the copy or delete is reported by the message
    ''' below; compaction errors are handled inside compactRepairMDB.
    ''' </summary>
    Public Sub CompactCurrEst()

        Dim EstDB As String
        Try

            EstDB = GlobalValues.EstFolder & "\" & _
                GlobalValues.EstimateFileName & "\" & _
                GlobalValues.EstimateFileName & _
                ".est"

            System.IO.File.Copy(EstDB, GlobalValues.EstFolder & "\" & _
            GlobalValues.EstimateFileName & "\" & _
            GlobalValues.EstimateFileName & "Copy.est", True)
            System.IO.File.Delete(GlobalValues.EstFolder & "\" & _
            GlobalValues.EstimateFileName & "\" & _
            GlobalValues.EstimateFileName & ".est")
            compactRepairMDB(GlobalValues.EstFolder & "\" & _
            GlobalValues.EstimateFileName & "\" & _
            GlobalValues.EstimateFileName & "Copy.est", GlobalValues.EstFolder & "\" & _
            GlobalValues.EstimateFileName & "\" & _
             GlobalValues.EstimateFileName & ".est", "<estimate-db-password>")
        Catch ex As Exception
            MessageBox.Show("Could not compact current estimate database " & _
            GlobalValues.EstFolder & "\" & _
            GlobalValues.EstimateFileName & "\" & _
            GlobalValues.EstimateFileName & ".est", "MelsaRo", _
            MessageBoxButtons.OK)
        End Try

    End Sub

End Class
