Imports blMelsaRo
Imports torriVio

' Files around an estimate in blMelsaRo: the estimate file catalogue, the backup list, unsaved
' changes and compaction, on db files with rows the tests insert.
Public Class FilesAndChangesTests
    ''' <summary>
    ''' Makes a fresh folder holding a master and estimate Est, and hands the folder back through
    ''' the ByRef parameter.
    ''' </summary>
    Private Shared Function Master(ByRef folder As String) As String
        folder = NewFolder()
        Return MakeEstimateFiles(folder, "Est")
    End Function

    <Fact>
    Public Sub CatalogueLoadsAndTakesTheOpenEstimate()
        Dim folder As String = Nothing, db = Master(folder)
        ' The catalogue database sits in the same folder and is built from the EstimateFileData
        ' schema.
        Dim est = EstimateDb(folder, "Est"), cat = MakeDb(IO.Path.Combine(folder, "EstimateFileData.mdb"), "EstimateFileData")
        Insert(est, "EstData", "ID,NameOfWork", "1", "Ring road")
        Insert(est, "EstTotals", "ID,TotalAmount", "1", 1234.5D)
        Insert(cat, "EstimateFolders", "EstFolderID,EstimateFolder", "F1", folder)
        ' The catalogue already lists estimate Est under folder id F0, with an old name and cost.
        Insert(cat, "EstimateFiles", "ID,EstFolderID,EstimateID,NameOfWork,EstimateCost", "e1", "F0", "Est", "Old name", 5D)
        Insert(cat, "Users", "UserName,Type", "admin", 1)
        Insert(cat, "MasterSORAOR", "Id,FileName", "m1", "masterSORAOR.tpm")
        Insert(cat, "EstimateTemplateFiles", "Id,FileName", "t1", "Blank.est")
        OpenEstimate(db, folder, "Est")
        ' Points the catalogue connection at the test's file, which the fill and update below both
        ' use.
        oEstimateCalc.EFDconnManager.EstimateFileDataConnStrProperty = cat

        ' Filling loads every catalogue table and leaves no pending changes, and
        ' RecentEstimateFiles starts empty.
        oEstimateCalc.FillEstimateFileDataDataSet()
        Dim files = dsEstimateFileData
        Assert.Equal({1, 1, 1, 1, 1, 0}, {files.EstimateFolders.Count, files.EstimateFiles.Count, files.Users.Count, files.MasterSORAOR.Count, files.EstimateTemplateFiles.Count, files.RecentEstimateFiles.Count})
        Assert.False(files.HasChanges())
        ' Taken one second early so that the _Date stamped during the update is at or after it.
        Dim start = Now.AddSeconds(-1)
        ' The update adds one recent row for the open estimate. It uses F1, the folder row that
        ' holds the estimate's folder, and takes the name from EstData and the cost from
        ' EstTotals.
        oEstimateCalc.UpdateRecentEstimateFiles()

        Assert.Equal(1, files.RecentEstimateFiles.Count)
        Dim recent = files.RecentEstimateFiles(0)
        Assert.Equal({"F1", "Est", "Ring road", "1234.5"}, {recent.EstFolderID, recent.EstimateID, recent.NameOfWork, recent.EstimateCost.ToString()})
        ' A Guid in its default hyphenated form is 36 characters long.
        Assert.True(recent.ID.Length = 36 AndAlso recent._Date >= start)
        ' The existing entry e1 takes the new name and cost but keeps its id and its folder id F0.
        Dim known = files.EstimateFiles(0)
        Assert.Equal({"e1", "F0", "Ring road", "1234.5"}, {known.ID, known.EstFolderID, known.NameOfWork, known.EstimateCost.ToString()})
    End Sub

    <Fact>
    Public Sub BackUpListIsReadAndSaved()
        Dim folder As String = Nothing, db = Master(folder)
        ' The backup list lives in BackUp\backup.mdb under the estimate's folder.
        Dim backup = IO.Path.Combine(folder, "Est", "BackUp", "backup.mdb")
        Insert(backup, "BackUpList", "ID,FileName,Description,Date", "b1", "Est1.est", "First", #1/2/2024#)
        Insert(backup, "BackUpList", "ID,FileName,Description,Date", "b2", "Est2.est", "Second", #1/3/2024#)
        OpenEstimate(db, folder, "Est")

        Dim list As New BackUpDataSet
        oEstimateCalc.FillBackUpDataSet(list)
        Assert.Equal("Est2.est", list.BackUpList.FindByID("b2").FileName)
        list.BackUpList.FindByID("b1").Description = "Before tenders"
        list.BackUpList.FindByID("b2").Delete()
        list.BackUpList.AddBackUpListRow("b3", "Est3.est", "Third", #2/1/2024#)
        ' SaveBackUp writes the edit, the deletion and the addition, then accepts them, so the
        ' list has no changes left.
        oEstimateCalc.SaveBackUp(list)
        Assert.False(list.HasChanges())

        Dim saved As New BackUpDataSet
        oEstimateCalc.FillBackUpDataSet(saved)
        ' A second fill reads the file back: b2 is gone, b1 has its new description and b3 has its
        ' date.
        Assert.Equal("b1:Before tenders b3:Third", String.Join(" ", saved.BackUpList.Select("", "ID").Select(Function(r) r("ID") & ":" & r("Description"))))
        Assert.Equal(#2/1/2024#, saved.BackUpList.FindByID("b3")._Date)

        ' A row the file already holds cannot be added; its change is kept, not accepted.
        Insert(backup, "BackUpList", "ID,FileName,Description,Date", "b9", "Est9.est", "Other", #3/1/2024#)
        list.BackUpList.AddBackUpListRow("b9", "Est9.est", "Ninth", #3/1/2024#)
        Using a As New Answerer
            oEstimateCalc.SaveBackUp(list)
            ' The failed add gives a single message and SaveBackUp does not throw.
            Assert.Equal({"Could not add  in table BackUpList"}, a.Messages)
        End Using
        Assert.Equal(DataRowState.Added, list.BackUpList.FindByID("b9").RowState)
    End Sub

    <Fact>
    Public Sub EstimateInTheProgramFolderHasNoBackUpList()
        Dim folder As String = Nothing, db = Master(folder)
        ' An estimate file in the program's own folder, opened with an empty folder, gets no
        ' backup connection.
        Dim etm = MakeDb(IO.Path.Combine(Application.StartupPath, "NoBackUp.etm"), "Estimate")
        Try
            OpenEstimate(db, "", "NoBackUp")
            Dim list As New BackUpDataSet
            oEstimateCalc.FillBackUpDataSet(list)
            list.BackUpList.AddBackUpListRow("b1", "Est1.est", "First", #1/2/2024#)
            ' With no backup connection, SaveBackUp leaves the added row pending.
            oEstimateCalc.SaveBackUp(list)
            Assert.Equal("", oEstimateCalc.EFDconnManager.BackUpConnStrProperty)
            Assert.True(list.HasChanges())
        Finally
            ' The file sits in the program folder, which all runs share, so it is deleted even
            ' when an assertion fails.
            IO.File.Delete(etm)
        End Try
    End Sub

    <Fact>
    Public Sub HelperColumnEditsAloneAreNoChanges()
        Dim folder As String = Nothing, db = Master(folder)
        Dim est = EstimateDb(folder, "Est")
        MasterUpkeepTests.AddItems(db, "DSR", "1.1=r", "1.2=r")
        Insert(db, "DSR_BM", "CompId,Analyse", "0012", False)
        MasterUpkeepTests.AddItems(est, "Items", "1.1=r")
        MasterUpkeepTests.AddItems(est, "DSR", "1.1=r")
        Insert(est, "SubHeads", "EstSubHeadNo,SubHeadNo,SubHeadName", 1, 1, "Earth work")
        OpenEstimate(db, folder, "Est")
        Dim m = dsEstMaster.DSR.FindByItemNum("1.1")

        ' InEstimate and Quantity set on opening are helper columns too.
        Assert.False(oEstimateCalc.IsEstMasterChanged())
        m.IncludeInEst = True
        m.NewItemNum = "1.5"
        dsEstMaster.DSR_BM.FindByCompId("0012").Analyse = True
        ' Edits to IncludeInEst, NewItemNum and the Analyse column of DSR_BM do not count as
        ' changes.
        Assert.False(oEstimateCalc.IsEstMasterChanged())
        ' The check itself clears NewItemNum.
        Assert.True(m.IsNewItemNumNull)
        m.IncludeInEst = True
        m.Description = "Excavation"
        ' A Description edit is a real change, and IncludeInEst, set again before the check, is
        ' still True after it.
        Assert.True(oEstimateCalc.IsEstMasterChanged())
        Assert.True(m.IncludeInEst)

        dsCurrEst.DSR.FindByItemNum("1.1").Analyse = True
        Dim item = dsCurrEst.Items.FindByItemNum("1.1")
        item("DeleteItem") = True
        item("DeleteLev") = 3
        dsCurrEst.SubHeads.FindBySubHeadNo(1).SubHeadName = "Roads"
        dsCurrEst.SubHeads.FindBySubHeadNo(1).SubHeadName = "Earth work"
        ' Analyse, DeleteItem and DeleteLev are helper columns, and a sub-head renamed and then
        ' renamed back is not a change.
        Assert.False(oEstimateCalc.IsCurrEstChanged())
        item("Quantity") = 3.0
        ' Quantity of an item is real data, so editing it marks the estimate as changed.
        Assert.True(oEstimateCalc.IsCurrEstChanged())
    End Sub

    <Fact>
    Public Sub CompactLeavesReadableDatabases()
        Dim folder As String = Nothing, db = Master(folder)
        MasterUpkeepTests.AddItems(db, "DSR", "1.1=r")
        MasterUpkeepTests.AddItems(EstimateDb(folder, "Est"), "Items", "1.1=r")
        ' Only a master in the program's folder (the test runner's) is compacted.
        Dim installed = IO.Path.Combine(Application.StartupPath, Guid.NewGuid().ToString("N") & ".tpm")
        ' CompactMasterDB leaves this copy beside the master.
        Dim copy = IO.Path.Combine(Application.StartupPath, "CopyOfmasterSORAOR.tpm")
        Try
            IO.File.Copy(db, installed)
            OpenEstimate(installed, folder, "Est")
            Using a As New Answerer
                oEstimateCalc.CompactCurrEst()
                oEstimateCalc.CompactMasterDB()
                Assert.Empty(a.Messages)
            End Using
            ' Compaction leaves EstCopy.est in the estimate folder and the master copy in the
            ' program folder.
            Assert.True(IO.File.Exists(IO.Path.Combine(folder, "Est", "EstCopy.est")) AndAlso IO.File.Exists(copy))
            OpenEstimate(installed, folder, "Est")
            ' Reopening both compacted files reads item 1.1 from each.
            Assert.Equal({"1.1", "1.1"}, {dsEstMaster.DSR(0).ItemNum, CStr(dsCurrEst.Items.Rows(0)("ItemNum"))})

            ' A master elsewhere is refused and left as it is; a missing estimate is reported.
            OpenEstimate(db, folder, "Est")
            ' The estimate file is removed, so compacting it has nothing to open.
            IO.File.Delete(EstimateDb(folder, "Est"))
            Using a As New Answerer
                oEstimateCalc.CompactMasterDB()
                oEstimateCalc.CompactCurrEst()
                Assert.Equal({"Only the master database in the programs's" & vbNewLine & "installation folder can be compacted",
                              "Could not compact current estimate database " & folder & "\Est\Est.est"}, a.Messages)
            End Using
            ' The refused master is still on disk.
            Assert.True(IO.File.Exists(db))

            ' A failed compaction puts the estimate file back as it was.
            IO.File.WriteAllText(EstimateDb(folder, "Est"), "not a database")
            Using a As New Answerer
                oEstimateCalc.CompactCurrEst()
                Assert.Equal({"Could not compact the accessdatabase"}, a.Messages)
            End Using
            Assert.Equal("not a database", IO.File.ReadAllText(EstimateDb(folder, "Est")))
        Finally
            ' Both files sit in the program folder and are removed whatever the outcome.
            IO.File.Delete(installed)
            IO.File.Delete(copy)
        End Try
    End Sub
End Class
