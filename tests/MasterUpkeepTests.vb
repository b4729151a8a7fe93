Imports blMelsaRo
Imports CustomControls

' Master schedule upkeep of blMelsaRo: renumbering, units, delete marking and new item numbers,
' on db files with rows the tests insert.
Public Class MasterUpkeepTests
    ' Inserts items into a DSR or Items table: "12.3" a main item, "12.3.1=r" a rate item.
    Friend Shared Sub AddItems(db As String, table As String, ParamArray nums() As String)
        ' Each argument is split at "=": the left part is the item number and a trailing "=r"
        ' makes it a rate item. The sub-head is the number before the first dot, so "12.3.1=r"
        ' gives ItemNum 12.3.1, SubHeadNo 12 and IsRateItem True. Sortby comes from GetSortBy, so
        ' rows order the way the code under test orders them.
        For Each n In nums
            Dim num = n.Split("="c)(0)
            Insert(db, table, "ItemNum,Description,Unit,IsRateItem,SubHeadNo,Sortby,ItemTyp,DeleteItem", num, "Item " & num, "cum",
                   n.EndsWith("=r"), CShort(num.Split("."c)(0)), New MasterDB().GetSortBy(num), 1, False)
        Next
    End Sub

    ''' <summary>
    ''' Returns the master file's path and hands the test folder back through folder, since
    ''' OpenEstimate needs both. One SubHeads row is added per number given; a number left out (such
    ''' as 15 below) is a sub-head that does not exist.
    ''' </summary>
    Private Shared Function Master(ByRef folder As String, ParamArray subHeads() As Integer) As String
        folder = NewFolder()
        Dim path = MakeEstimateFiles(folder, "Est")
        For Each s In subHeads
            Insert(path, "SubHeads", "SubHeadNo,SubHeadName", s, "Head " & s)
        Next
        Return path
    End Function

    ''' <summary>
    ''' The component can be a basic rate code such as "0012" or another item's number, and the
    ''' latter makes the analysing item a user of that item. cSortBy is built from the analysed
    ''' item's number.
    ''' </summary>
    Private Shared Sub Analysis(db As String, id As String, itemNum As String, slNum As Integer, compId As String)
        Insert(db, "DSR_RA", "ItemID,ItemNum,SlNum,CompId,cSortBy", id, itemNum, slNum, compId, New MasterDB().GetSortBy(itemNum))
    End Sub

    ''' <summary>
    ''' Reads the dataset filled by OpenEstimate, so it works only after that call, and gives
    ''' Nothing once a number has been renumbered or deleted away.
    ''' </summary>
    Private Shared Function Dsr(num As String) As torriVio.EstMasterDataSet.DSRRow
        Return dsEstMaster.DSR.FindByItemNum(num)
    End Function

    ''' <summary>
    ''' Rows come out in SortBy order, not text order: the part after the sub-head is padded, so
    ''' 12.9 (12.0009) comes before 12.30 (12.0030). Rows deleted from the table drop out of Select.
    ''' </summary>
    Private Shared Function Nums(t As DataTable) As String
        Return String.Join(" ", t.Select("", "SortBy").Select(Function(r) CStr(r("ItemNum"))))
    End Function

    ' The caller's choice: the item goes to pNew (Quantity 1 marks a chosen row).
    Private Shared Sub Choose(num As String, pNew As String)
        Dsr(num).IncludeInEst = True
        Dsr(num).Quantity = 1
        Dsr(num).NewItemNum = pNew
    End Sub

    <Fact>
    Public Sub RenumberMovesItemWithChildrenAnalysisAndCode()
        ' Sub-head 14 must exist for 14.1 to be a valid target.
        Dim folder As String = Nothing, db = Master(folder, 12, 14)
        ' 14.2 belongs to sub-head 14 but uses 12.3.1 as a component (row d below), so renumbering
        ' has to reach references held by other items.
        AddItems(db, "DSR", "12.3", "12.3.1=r", "12.3.2=r", "14.2=r")
        ' Serial numbers 70 and 50 are expected back as 20 and 10, in the order of the old values,
        ' while 20000 is expected unchanged.
        Analysis(db, "a", "12.3.1", 70, "0012")
        Analysis(db, "b", "12.3.1", 50, "0013")
        Analysis(db, "c", "12.3.1", 20000, "0014")
        Analysis(db, "d", "14.2", 10, "12.3.1")
        ' A DSR_BM row keyed by an item number is expected to follow the item to 14.1.1.
        Insert(db, "DSR_BM", "CompId,CompDesc", "12.3.1", "Item as material")
        ' Serials 35 and 7 are expected as 20 and 10 after RenumberDesignation: AE (7) comes first
        ' at 10, then EE (35) at 20.
        Insert(db, "Stamps", "StampID,SlNum,SL1", "EE", 35, "Engineer")
        Insert(db, "Stamps", "StampID,SlNum,SL1", "AE", 7, "Assistant")
        ' Opened only after every row is in the files, because OpenEstimate fills the datasets
        ' from them.
        OpenEstimate(db, folder, "Est")

        ' Only the parent is chosen; 12.3.1 and 12.3.2 are expected to follow as 14.1.1 and
        ' 14.1.2.
        Choose("12.3", "14.1")
        ' Marking must come first, because RenumberDSRitems moves the rows marked here. The serial
        ' renumbering is then given the new number 14.1.1.
        oMasterDB.MarkItemForCopyRenumber()
        oMasterDB.RenumberDSRitems()
        oMasterDB.RenumberDSRRAslnum("14.1.1")
        oMasterDB.RenumberDesignation()

        Assert.Null(Dsr("12.3.1"))
        ' Sort keys are rebuilt for the new numbers: the item part is padded to four digits and
        ' each further part to two, so 14.1.2 gives 14.0001.02.
        Assert.Equal({"14.0001", "14.0001.01", "14.0001.02"}, {"14.1", "14.1.1", "14.1.2"}.Select(Function(n) Dsr(n).Sortby))
        Assert.Equal(14, Dsr("14.1.2").SubHeadNo)
        Dim ra = dsEstMaster.DSR_RA
        ' The three analysis rows of 12.3.1 and the component reference in row d all read 14.1.1.
        Assert.Equal({"14.1.1", "14.1.1", "14.1.1", "14.1.1"}, {"a", "b", "c"}.Select(Function(i) ra.FindByItemID(i).ItemNum).Append(ra.FindByItemID("d").CompId))
        Assert.Equal({20, 10, 20000}, {"a", "b", "c"}.Select(Function(i) CInt(ra.FindByItemID(i).SlNum)))
        Assert.Equal("14.0001.01", ra.FindByItemID("a").cSortBy)
        Assert.NotNull(dsEstMaster.DSR_BM.FindByCompId("14.1.1"))
        Assert.Equal({20, 10}, {"EE", "AE"}.Select(Function(s) CInt(dsEstMaster.Stamps.FindByStampID(s).SlNum)))
        ' Spaces are trimmed and a letter suffix stays after the padded digits; a blank number
        ' gives an empty key.
        Assert.Equal({"12.0003A.02", ""}, {oMasterDB.GetSortBy(" 12.3A.2 "), oMasterDB.GetSortBy("  ")})
    End Sub

    <Fact>
    Public Sub RenumberPlansOnlyFreeTargetsAndTrueChildren()
        Dim folder As String = Nothing, db = Master(folder, 12, 14)
        ' 12.30 and 12.31.2 begin with the text "12.3" without being its children. 14.2 and 14.3.1
        ' already hold numbers that some choices aim at.
        AddItems(db, "DSR", "12.3", "12.3.1=r", "12.30=r", "12.31.2=r", "12.4=r", "12.5=r", "12.6=r", "12.7=r", "12.8", "12.8.1=r", "12.9=r", "14.2=r", "14.3.1=r")
        Insert(EstimateDb(folder, "Est"), "Items", "ItemNum,Quantity,Sortby", "12.30", 2.0, "12.0030")
        OpenEstimate(db, folder, "Est")
        Choose("12.3", "14.1")
        ' 12.4 and 12.5 both aim at 14.5: the earlier row keeps it (1) and 12.5 gets 4.
        Choose("12.4", "14.5")
        Choose("12.5", "14.5")
        Choose("12.6", "14.2")
        Choose("12.7", "15.1")
        ' 14.3 is free but 14.3.1 is not, so 12.8 moves (1) while its child 12.8.1 gets 5.
        Choose("12.8", "14.3")
        Dsr("12.9").IncludeInEst = True

        oMasterDB.MarkItemForCopyRenumber()
        ' 3 no new number, 4 a target an earlier row takes, 5 a target in use, 6 no such sub-head;
        ' children get 2, or 5 when their new number is in use.
        Assert.Equal({1, 1, 4, 5, 6, 1, 5, 3}, {"12.3", "12.4", "12.5", "12.6", "12.7", "12.8", "12.8.1", "12.9"}.Select(Function(n) CInt(Dsr(n).Quantity)))
        Assert.Equal({2.0, 2.0}, {Dsr("12.3.1").Quantity, Dsr("12.30").Quantity})
        Assert.True(Dsr("12.30").IsNewItemNumNull AndAlso Dsr("12.31.2").IsNewItemNumNull)
        oMasterDB.RenumberDSRitems()
        ' Only status-1 rows and their status-2 children moved: 12.3 to 14.1, 12.3.1 to 14.1.1,
        ' 12.4 to 14.5 and 12.8 to 14.3. 12.8.1 stays under its old number although its parent
        ' moved.
        Assert.Equal("12.5 12.6 12.7 12.8.1 12.9 12.30 12.31.2 14.1 14.1.1 14.2 14.3 14.3.1 14.5", Nums(dsEstMaster.DSR))
    End Sub

    <Fact>
    Public Sub UnitsAreCheckedAddedAndGuarded()
        Dim folder As String = Nothing, db = Master(folder, 1)
        AddItems(db, "DSR", "1.1=r", "1.2=r")
        Insert(db, "LKunit", "Unit", "cum")
        Insert(db, "LKunit", "Unit", "each")
        Insert(db, "DSR_BM", "CompId,UnitDesc", "0012", "cum")
        OpenEstimate(db, folder, "Est")

        Using a As New Answerer("Yes")
            ' The unit is trimmed before lookup, so " cum " finds cum.
            Assert.True(oMasterDB.IsUnitExists(" cum "))
            Assert.False(oMasterDB.IsUnitExists("  "))
            ' sqm is missing; the Yes answer adds it to LKunit and the call returns True.
            Assert.True(oMasterDB.IsUnitExists("sqm"))
            a.ButtonText = "No"
            ' With No, rmt is not added and the call returns False.
            Assert.False(oMasterDB.IsUnitExists("rmt"))
            ' Take(2) because the question for rmt is a third message.
            Assert.Equal({"Unit cannot be blank", "The unit - sqm is not found in unit table" & vbNewLine & "Do you want to add it to the table?"}, a.Messages.Take(2))
        End Using
        Assert.NotNull(dsEstMaster.LKunit.FindByUnit("sqm"))
        Assert.Null(dsEstMaster.LKunit.FindByUnit("rmt"))
        ' Both AddItems rows use cum and DSR_BM row 0012 has UnitDesc cum. The text therefore
        ' lists the items joined by ", ", then the rate codes; an unused unit gives an empty
        ' string.
        Assert.Equal("This unit is required for the following items" & vbNewLine & "1.1, 1.2" & vbNewLine &
                     "This unit is required for the following basic resource rates" & vbNewLine & "0012" & vbNewLine &
                     "Hence it cannot be deleted", oMasterDB.IsUnitRequired(dsEstMaster.LKunit.FindByUnit("cum")))
        Assert.Equal("", oMasterDB.IsUnitRequired(dsEstMaster.LKunit.FindByUnit("each")))
    End Sub

    <Fact>
    Public Sub DeleteMarkingTakesChildrenDependentsAndEmptyParents()
        Dim folder As String = Nothing, db = Master(folder, 2, 3, 5)
        ' 2.10 looks like a child of 2.1 by its text, and 2.11 must stay unmarked.
        AddItems(db, "DSR", "2.1", "2.1.1=r", "2.1.2=r", "2.10", "2.10.3=r", "2.11=r", "3.1", "5.1=r")
        ' 5.1 uses 2.10.3 as a component, so marking 2.10.3 reaches 5.1.
        Analysis(db, "x", "5.1", 10, "2.10.3")
        Analysis(db, "y", "2.1.1", 10, "0012")
        Insert(db, "DSR_BM", "CompId", "2.1.2")
        Dim est = EstimateDb(folder, "Est")
        ' 4.1 and 4.1.1 exist only in the estimate, and 6.2.1 is in sub-head 6, which the master
        ' lacks.
        AddItems(est, "Items", "3.1", "4.1", "4.1.1=r", "6.2.1=r")
        For Each s In {3, 4, 6}
            Insert(est, "SubHeads", "EstSubHeadNo,SubHeadNo", s, s)
        Next
        OpenEstimate(db, folder, "Est")
        ' These are the user's own marks; every other mark comes from MarkOrphDepItemsForDelete.
        Dsr("2.1").DeleteItem = True
        Dsr("2.10.3").DeleteItem = True

        Using frm As New Form, panel As New FilterItemsPanel
            frm.Controls.Add(panel)
            panel.PopulateCombBoxes({RateItems.MainAndRateItems, RateItems.RateItems}, {DSRitem.AllItemTypes}, {SelectedItem.AllItems, SelectedItem.SelectedItems})
            oMasterDB.MarkOrphDepItemsForDelete(1, "", panel)
            ' The levels expected are 1 for the user's marks, 2 for their children, 3 for 2.10
            ' left with no child, and 4 for 5.1, which uses a marked item.
            Assert.Equal({1, 2, 2, 3, 1, 4}, {"2.1", "2.1.1", "2.1.2", "2.10", "2.10.3", "5.1"}.Select(Function(n) CInt(Dsr(n).DeleteLev)))
            Assert.False(Dsr("2.11").DeleteItem)
            Assert.Equal({1, 0}, {panel.ComboBoxSelectedItems.SelectedIndex, panel.ComboBoxRateItems.SelectedIndex})
            ' The level-1 pass removes the marked master rows with analysis rows x and y and the
            ' DSR_BM row for 2.1.2, leaving 2.11 and 3.1.
            oMasterDB.DeleteMarked(1, "")
            Assert.Equal("2.11 3.1", Nums(dsEstMaster.DSR))
            Assert.Empty(dsEstMaster.DSR_RA.Select())
            Assert.Empty(dsEstMaster.DSR_BM.Select())

            ' Estimate items are marked next: 3.1 at level 3 and 6.2.1 at level 2, while 4.1 and
            ' 4.1.1 stay unmarked.
            oEstimate.checkRedOrphItems(panel)
            Dim items = dsCurrEst.Items
            Assert.Equal({True, False, False, True}, {"3.1", "4.1", "4.1.1", "6.2.1"}.Select(Function(n) CBool(items.FindByItemNum(n)("DeleteItem"))))
            Assert.Equal({3, 2}, {"3.1", "6.2.1"}.Select(Function(n) CInt(items.FindByItemNum(n)("DeleteLev"))))
            ' The level-3 pass removes estimate items 3.1 and 6.2.1. Sub-heads 3 and 6 go with
            ' their last items, and master row 3.1 is no longer InEstimate.
            oMasterDB.DeleteMarked(3, "")
        End Using
        Assert.Equal("4.1 4.1.1", Nums(dsCurrEst.Items))
        Assert.Equal({4}, dsCurrEst.SubHeads.Select().Select(Function(r) CInt(r("SubHeadNo"))))
        Assert.False(Dsr("3.1").InEstimate)
    End Sub

    <Fact>
    Public Sub DeleteMarkingTakesUsersOfAMarkedItemsChildren()
        Dim folder As String = Nothing, db = Master(folder, 3, 4)
        AddItems(db, "DSR", "3.1", "3.1.1=r", "3.1.2=r", "4.1=r", "4.2=r")
        ' 4.1 uses 3.1.2, a child of the marked 3.1 rather than 3.1 itself, so it is reached
        ' through the child and gets level 4.
        Analysis(db, "x", "4.1", 10, "3.1.2")
        OpenEstimate(db, folder, "Est")
        Dsr("3.1").DeleteItem = True

        Using frm As New Form, panel As New FilterItemsPanel
            frm.Controls.Add(panel)
            panel.PopulateCombBoxes({RateItems.MainAndRateItems, RateItems.RateItems}, {DSRitem.AllItemTypes}, {SelectedItem.AllItems, SelectedItem.SelectedItems})
            oMasterDB.MarkOrphDepItemsForDelete(1, "", panel)
            Assert.Equal({1, 2, 2, 4}, {"3.1", "3.1.1", "3.1.2", "4.1"}.Select(Function(n) CInt(Dsr(n).DeleteLev)))
            oMasterDB.DeleteMarked(1, "")
        End Using
        Assert.Equal("4.2", Nums(dsEstMaster.DSR))
        Assert.Empty(dsEstMaster.DSR_RA.Select())
    End Sub

    <Fact>
    Public Sub NewItemNumberFollowsItemSubHeadOrParent()
        ' Sub-head 4 has no items.
        Dim folder As String = Nothing, db = Master(folder, 1, 3, 4, 5)
        AddItems(db, "DSR", "1.1=r", "1.2=r", "1.2A=r", "1.23=r", "1.2A.1=r", "1.2.1=r", "1.2.3=r", "3.4=r", "3.4Z=r", "3.12B=r", "3.12B.1=r", "5=r")
        OpenEstimate(db, folder, "Est")
        Dim opt As New AddItemOptions
        ' Each call sets the three inputs and returns number/sub-head/item type; the item type is
        ' 3 in every case here.
        Dim gen = Function(after As String, itemLevel As Boolean, subHead As Integer)
                      opt.ItemNumAfterProperty = after
                      opt.ItemLevelProperty = itemLevel
                      opt.SubHeadNoProperty = subHead
                      opt.GenerateNewItemNum()
                      Return opt.NewItemNumProperty & "/" & opt.SubHeadNoProperty & "/" & opt.ItemTypeProperty
                  End Function

        ' 3.12B is the last main number in sub-head 3 (3.12B.1 is its sub-number), so 3.13
        ' follows.
        Assert.Equal("3.13/3/3", gen("AfterLastItem", True, 3))
        ' The keyword is matched without regard to case, and the empty sub-head 4 starts at 4.1.
        Assert.Equal("4.1/4/3", gen("afterlastitem", True, 4))
        ' A last number with no second part is followed by its first sub-number.
        Assert.Equal("5.1/5/3", gen("AfterLastItem", True, 5))
        ' 1.2A is taken, so 1.2B follows. The sub-head comes from the number (1), not from the 3
        ' given.
        Assert.Equal("1.2B/1/3", gen("1.2", True, 3))
        Assert.Equal("1.2B/1/3", gen("1.2a", True, 3))
        Assert.Equal("1.1J/1/3", gen("1.1", True, 3))
        ' 3.4Z exists, so a second letter is added to give 3.4ZA, and sub-head 1 becomes 3.
        Assert.Equal("3.4ZA/3/3", gen("3.4", True, 1))
        ' Below item level the first free sub-number is taken: 1.2.1 and 1.2.3 exist, so 1.2.2.
        Assert.Equal("1.2.2/1/3", gen("1.2", False, 3))
        ' The letter is upper-cased in the result, and 3.12B.1 is followed by 3.12B.2.
        Assert.Equal("3.12B.2/3/3", gen("3.12b", False, 1))
        ' A number in no sub-head keeps the sub-head given.
        Assert.Equal("7.5J/4/3", gen("7.5", True, 4))
    End Sub
End Class
