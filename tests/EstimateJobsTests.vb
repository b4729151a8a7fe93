Imports blMelsaRo

' Rows and look-ups shared by EstimateJobsTests and TenderJustificationTests.
Friend Module EstRows
    ''' <summary>
    ''' Column order for Insert into the estimate's Items table: UnitMod comes before nDetCostFor,
    ''' and Quantity sits between SubHeadNo and Sortby.
    ''' </summary>
    Public Const ItemCols As String = "EstItemNum,ItemNum,Description,Unit,UnitMod,nDetCostFor,Rate,IsRateItem,SubHeadNo,Quantity,Sortby,ItemTyp"
    ''' <summary>
    ''' ItemCols without EstItemNum and Quantity, for rows of the master's DSR table.
    ''' </summary>
    Public Const DsrCols As String = "ItemNum,Description,Unit,UnitMod,nDetCostFor,Rate,IsRateItem,SubHeadNo,Sortby,ItemTyp"
    ''' <summary>
    ''' Column order for analysis rows: item ItemNum needs cQuantity of CompId, and CompId may be a
    ''' basic resource or another item.
    ''' </summary>
    Public Const RaCols As String = "ItemID,ItemNum,SlNum,CompId,cQuantity,nUnit"

    ' A folder with master and estimate "Est"; returns the folder.
    Public Function NewEst(ByRef master As String, ByRef est As String) As String
        ' The master path comes back from MakeEstimateFiles and the estimate path from EstimateDb,
        ' both through the ByRef parameters, so a caller gets all three values from one
        ' declaration line.
        Dim folder As String = NewFolder()
        master = MakeEstimateFiles(folder, "Est")
        est = EstimateDb(folder, "Est")
        Return folder
    End Function

    ' Column col of the rows with these keys, as text.
    Public Function Vals(ByVal t As DataTable, ByVal col As String, ByVal ParamArray keys() As String) As String()
        ' Each key is looked up through t's primary key, and a DBNull cell becomes an empty
        ' string, so the tests assert a blank value as "".
        Return keys.Select(Function(k) t.Rows.Find(k)(col).ToString()).ToArray()
    End Function

    ' Keys of the current rows, sorted.
    Public Function RowKeys(ByVal t As DataTable) As String()
        ' Only the first primary-key column is used.
        Dim k As String = t.PrimaryKey(0).ColumnName
        ' Select with an empty filter returns only rows that are not deleted, ordered by the key
        ' column's own type, so numeric sub-head numbers sort as numbers.
        Return t.Select("", k).Select(Function(r) CStr(r(k))).ToArray()
    End Function
End Module

' Estimate jobs of blMelsaRo: copying master items, totals, analysis copies and total basic
' resources, on db files with rows the tests insert.
Public Class EstimateJobsTests
    <Fact>
    Public Sub CopySelectedMasterItemsIntoEstimate()
        ' Each test fills the fresh files with Insert, lets OpenEstimate load them into
        ' dsEstMaster and dsCurrEst, then drives oEstimate on those data sets.
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(master, "SubHeads", "SubHeadNo,SubHeadName", 3, "Earth work")
        Insert(master, "SubHeads", "SubHeadNo,SubHeadName", 5, "Concrete")
        ' Item 3.2 is a heading with rate 0 and IsRateItem False, and 3.2.1 and 3.2.2 sit under
        ' it.
        Insert(master, "DSR", DsrCols, "3.2", "Excavation", "cum", 1, 1.0, 0D, False, 3, "03.0002", 1)
        Insert(master, "DSR", DsrCols, "3.2.1", "In soil", "cum", 10, 10.0, 430D, True, 3, "03.0002.01", 1)
        Insert(master, "DSR", DsrCols, "3.2.2", "In rock", "cum", 10, 10.0, 900D, True, 3, "03.0002.02", 1)
        Insert(master, "DSR", DsrCols, "5.4", "PCC", "cum", 1, 1.0, 5000D, True, 5, "05.0004", 1)
        ' The estimate already holds 5.4 with an older description and rate, in sub-head 5
        ' numbered 1.
        Insert(est, "SubHeads", "EstSubHeadNo,SubHeadNo,SubHeadName", 1, 5, "Concrete")
        Insert(est, "Items", ItemCols, "1.1", "5.4", "Old PCC", "cum", 1, 1.0, 4000D, True, 5, 7.0, "05.0004", 1)
        OpenEstimate(master, folder, "Est", isNew:=True)

        ' Choosing 3.2.1 marks it and its heading 3.2 in IncludeInEst, but leaves the sibling
        ' 3.2.2 null.
        oEstimateCalc.SelDeSelMainItems("3.2.1", True, dsEstMaster.DSR.DefaultView, "IncludeInEst")
        Assert.Equal({"True", "True", ""}, Vals(dsEstMaster.DSR, "IncludeInEst", "3.2", "3.2.1", "3.2.2"))
        dsEstMaster.DSR.FindByItemNum("5.4").IncludeInEst = True
        Using a As New Answerer("Yes")
            ' The single message names 5.4, which is already in the estimate, and answering Yes
            ' lets CopyItems replace it, so its description becomes PCC.
            Assert.True(oEstimate.CopyItems(False))
            Assert.Contains("5.4", a.Messages.Single())
        End Using
        ' MarkInEstimate sets InEstimate on the master rows now in the estimate, and by this point
        ' IncludeInEst is False again.
        oEstimate.MarkInEstimate()

        Assert.Equal({"3.2", "3.2.1", "5.4"}, RowKeys(dsCurrEst.Items))
        ' Sub-head 3, new to the estimate, comes first and sub-head 5 moves from 1 to 2, so the
        ' numbers are sub-head place, then item place, then child: 1.1, 1.1.1 and 2.1.
        Assert.Equal({"1.1", "1.1.1", "2.1"}, Vals(dsCurrEst.Items, "EstItemNum", "3.2", "3.2.1", "5.4"))
        Assert.Equal("PCC", dsCurrEst.Items.FindByItemNum("5.4")("Description"))
        Assert.Equal({"1", "2"}, Vals(dsCurrEst.SubHeads, "EstSubHeadNo", "3", "5"))
        ' The missing sub-head 3 is brought in from the master's SubHeads together with its name.
        Assert.Equal("Earth work", dsCurrEst.SubHeads.FindBySubHeadNo(3).SubHeadName)
        Assert.Equal({"True", "True", ""}, Vals(dsEstMaster.DSR, "InEstimate", "3.2", "3.2.1", "3.2.2"))
        Assert.Equal({"False", "False"}, Vals(dsEstMaster.DSR, "IncludeInEst", "3.2.1", "5.4"))

        ' Sub-heads added since the last save that hold no items are dropped on renumbering.
        For Each sh In {8S, 9S}
            Dim r = dsCurrEst.SubHeads.NewSubHeadsRow
            r.SubHeadNo = sh
            dsCurrEst.SubHeads.AddSubHeadsRow(r)
        Next
        oEstimate.RenumberItems()
        Assert.Equal({"3", "5"}, RowKeys(dsCurrEst.SubHeads))
    End Sub

    <Fact>
    Public Sub EstimateTotalsPercentagesAndWords()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        ' Only item 2.1 has an analysis row in the master.
        Insert(master, "DSR_RA", RaCols, "r1", "2.1", 1, "101", 1.0, 1)
        For Each sh In {1, 2, 7}
            Insert(est, "SubHeads", "EstSubHeadNo,SubHeadNo,SubHeadName", sh, sh, "Head " & sh)
        Next
        ' 1.1 is a group row with no rate or quantity, and it adds nothing to the totals.
        Insert(est, "Items", ItemCols, "1.1", "1.1", "Group", "cum", 1, 1.0, DBNull.Value, False, 1, DBNull.Value, "01.0001", 1)
        ' Amount is Quantity times Rate over UnitMod: 12.5 × 430 / 10 = 537.5, kept as 538.
        Insert(est, "Items", ItemCols & ",Analyse", "1.1.1", "1.1.1", "Soil", "cum", 10, 10.0, 430D, True, 1, 12.5, "01.0001.01", 1, True)
        ' With ItemTyp 3, the 20 × 100 = 2000 of item 1.2 goes into NSamount and into the
        ' sub-head's NSItemsAmt.
        Insert(est, "Items", ItemCols, "1.2", "1.2", "NS work", "each", 1, 1.0, 100D, True, 1, 20.0, "01.0002", 3)
        ' 2.1 gives 100 × 50 = 5000, which is added to 538 to make DSRamount 5538.
        Insert(est, "Items", ItemCols & ",Analyse", "2.1", "2.1", "PCC", "cum", 1, 1.0, 50D, True, 2, 100.0, "02.0001", 2, True)
        ' A CI of 112 adds 12% of DSRamount, 664.56 rounded to 665. Contingencies 3 adds 3% of
        ' ECwithCI 8203, which is 246.09 rounded to 246.
        Insert(est, "EstData", "ID,CI,Contingencies", "d", 112.0, 3.0)
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' A UnitMod of 0 counts as 1.
        dsCurrEst.Items.FindByItemNum("1.2").UnitMod = 0

        oEstimate.EstTotals()
        oEstimate.CalPercetageofEC()
        oEstimate.MarkHasAnalysis()

        Dim t = dsCurrEst.EstTotals(0)
        ' TotalAmount is 5538 + 2000 = 7538, ECwithCI is 7538 + 665 = 8203, and the final 8203 +
        ' 246 = 8449 is also written out in words.
        Assert.Equal({5538D, 2000D, 7538D, 5538D, 665D, 8203D, 246D, 8449D}, {t.DSRamount, t.NSamount, t.TotalAmount, t.jDSRamount, t.CIamt, t.ECwithCI, t.ConAmt, t.ECwithCIandCon})
        ' DSRPer is 5538 / 7538 × 100 = 73.468, shown to two places.
        Assert.Equal(73.47, t.DSRPer)
        Assert.Equal("Rupees Eight thousands Four hundred and Forty Nine", t.ECwithCIandConinWords)
        Assert.Equal({"538", "2000", "2538"}, {"SchItemsAmt", "NSItemsAmt", "Amount"}.Select(Function(c) Vals(dsCurrEst.SubHeads, c, "1")(0)))
        Assert.Equal("5000", Vals(dsCurrEst.SubHeads, "Amount", "2")(0))
        ' Sub-head 7 holds no items, and after these calls it is gone.
        Assert.Equal({"1", "2"}, RowKeys(dsCurrEst.SubHeads))
        Assert.Equal({"538", "2000", "5000"}, Vals(dsCurrEst.Items, "Amount", "1.1.1", "1.2", "2.1"))
        ' EstPer is each item's share of TotalAmount to three places, for example 538 / 7538 × 100
        ' = 7.137.
        Assert.Equal({"7.137", "26.532", "66.331"}, Vals(dsCurrEst.Items, "EstPer", "1.1.1", "1.2", "2.1"))
        ' CumEstPer adds the shares from the largest down: 66.331, then 66.331 + 7.137 = 73.468.
        ' Item 1.2, of ItemTyp 3, gets none.
        Assert.Equal({"73.468", "", "66.331"}, Vals(dsCurrEst.Items, "CumEstPer", "1.1.1", "1.2", "2.1"))
        ' HasAnalysis follows the master's analysis rows, not the Analyse flag: 1.1.1 is flagged
        ' but has no row, so it stays False.
        Assert.Equal({"False", "False", "True"}, Vals(dsCurrEst.Items, "HasAnalysis", "1.1.1", "1.2", "2.1"))
    End Sub

    <Fact>
    Public Sub CopyAnalysisOfNonScheduleAndModifiedItemsIntoEstimate()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        ' Each pair is an item number and its ItemTyp. Every item except 4.2 is also in the
        ' estimate, so 4.2 is reached only as a part in the analysis of 4.1.
        For Each it In {({"4.1", 3}), ({"4.2", 1}), ({"4.3", 2}), ({"4.4", 1}), ({"4.5", 3})}
            Insert(master, "DSR", DsrCols & ",WCCPOH", it(0), "Item " & it(0), "cum", 1, 1.0, 10D, True, 4, "04.000" & it(0).ToString().Last(), it(1), 4)
            If it(0) <> "4.2" Then Insert(est, "Items", ItemCols, it(0), it(0), "Item", "cum", 1, 1.0, 10D, True, 4, 1.0, "04.000" & it(0).ToString().Last(), it(1))
        Next
        Insert(master, "DSR_RA", RaCols, "a1", "4.1", 1, "101", 2.0, 1)
        ' 4.1 needs 2 of resource 101 and 0.5 of item 4.2, while 4.5 has no analysis row.
        Insert(master, "DSR_RA", RaCols, "a2", "4.1", 2, "4.2", 0.5, 1)
        Insert(master, "DSR_RA", RaCols, "a3", "4.2", 1, "102", 1.0, 1)
        Insert(master, "DSR_RA", RaCols, "a4", "4.3", 1, "102", 3.0, 1)
        Insert(master, "DSR_RA", RaCols, "a5", "4.4", 1, "101", 1.0, 1)
        ' Each resource has a Rate and a higher NSrate, and no item uses 103.
        For Each bm In {({"101", 400D, 450D}), ({"102", 600D, 700D}), ({"103", 900D, 950D})}
            Insert(master, "DSR_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate,NSrate", bm(0), "Comp", 1, "no", bm(1), bm(2))
        Next
        OpenEstimate(master, folder, "Est", isNew:=True)

        oEstimate.MarkHasAnalysis()
        oEstimate.CopyAnalysisFromMasterToEst()
        oNSItemAnalysis.DoAnalysis()

        Assert.Equal({"True", "True", "True", "False"}, Vals(dsCurrEst.Items, "HasAnalysis", "4.1", "4.3", "4.4", "4.5"))
        ' 4.1 (ItemTyp 3) and 4.3 (ItemTyp 2) have analyses and go into NSitems. 4.4 (ItemTyp 1)
        ' does not, nor does 4.5, which has no analysis. The part 4.2 comes in as 4.2NS with
        ' ItemTyp 3.
        Assert.Equal({"4.1", "4.2NS", "4.3"}, RowKeys(dsCurrEst.NSitems))
        Assert.Equal("3", Vals(dsCurrEst.NSitems, "ItemTyp", "4.2NS")(0))
        ' The master's analysis row of 4.1 now points at 4.2NS instead of 4.2.
        Assert.Equal("4.2NS", dsEstMaster.DSR_RA.FindByItemID("a2").CompId)
        Assert.Equal(4, dsCurrEst.NS_RA.Select("SlNum < 10000").Length)
        ' Only resources that the copied analyses use are brought over, so 103 is left out.
        Assert.Equal({"101", "102"}, RowKeys(dsCurrEst.NS_BM))
        ' Prices use NSrate: 4.2NS = 700, 4.1 = 2 × 450 + 0.5 × 700 = 1250 and 4.3 = 3 × 700 =
        ' 2100, while 4.4 keeps its 10.
        Assert.Equal({"1250", "700", "2100", "10"}, Vals(dsEstMaster.DSR, "Rate", "4.1", "4.2NS", "4.3", "4.4"))
    End Sub

    <Fact>
    Public Sub NonScheduleAnalysisLeavesAScheduleSubItemAlone()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(master, "DSR", DsrCols & ",WCCPOH", "16.12", "Tile", "sqm", 1, 1.0, 19.25D, True, 16, "16.0012", 1, 4)
        ' 16.12J, of ItemTyp 3, uses in its analysis the item 16.12, which is of ItemTyp 1 and not
        ' in the estimate.
        Insert(master, "DSR", DsrCols & ",WCCPOH", "16.12J", "Tile NS", "sqm", 1, 1.0, 0D, True, 16, "16.0012J", 3, 4)
        Insert(est, "Items", ItemCols, "1.1", "16.12J", "Tile NS", "sqm", 1, 1.0, 0D, True, 16, 1.0, "16.0012J", 3)
        Insert(master, "DSR_RA", RaCols, "a1", "16.12", 1, "101", 1.0, 1)
        Insert(master, "DSR_RA", RaCols, "a2", "16.12J", 1, "16.12", 1.0, 1)
        Insert(master, "DSR_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate,NSrate", "101", "Tiles", 1, "sqm", 19.25D, 20.5D)
        OpenEstimate(master, folder, "Est", isNew:=True)

        oEstimate.MarkHasAnalysis()
        oEstimate.CopyAnalysisFromMasterToEst()
        oNSItemAnalysis.DoAnalysis()

        Assert.Equal({"16.12J", "16.12NS"}, RowKeys(dsCurrEst.NSitems))
        ' 16.12 keeps its rate 19.25 and gets no Analyse value, while its copy 16.12NS is priced
        ' from the NSrate of resource 101, which is 20.5.
        Assert.Equal({"19.25", "", "20.5"}, {Vals(dsEstMaster.DSR, "Rate", "16.12")(0), Vals(dsEstMaster.DSR, "Analyse", "16.12")(0), Vals(dsEstMaster.DSR, "Rate", "16.12NS")(0)})
    End Sub

    <Fact>
    Public Sub TotalBasicResourcesClearAResourceNoItemUsesAnyMore()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(est, "Items", ItemCols, "1.1", "2.1", "Road", "sqm", 1, 1.0, 0D, True, 2, 4.0, "02.0001", 1)
        Insert(est, "Items", ItemCols, "1.2", "2.2", "Drain", "m", 1, 1.0, 0D, True, 2, 10.0, "02.0002", 1)
        Insert(est, "DSR_RA", RaCols, "b1", "2.1", 1, "101", 0.5, 1)
        Insert(est, "DSR_RA", RaCols, "b2", "2.2", 1, "102", 3.0, 1)
        Insert(est, "BML_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate", "101", "Emulsion", 1, "t", 400D)
        Insert(est, "BML_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate", "102", "Beldar", 1, "day", 600D)
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' Quantity and Amount of one resource in BML_BM, as text.
        Dim totals = Function(compId As String) {"Quantity", "Amount"}.Select(Function(c) Vals(dsCurrEst.BML_BM, c, compId)(0))

        oEstimate.CalcBasicMatLab(dsCurrEst.DSR_RA, dsCurrEst.DSR)
        ' Road needs 0.5 of resource 101 per unit over a quantity of 4, so 101 totals 2 and costs
        ' 2 × 400 = 800.
        Assert.Equal({"2", "800"}, totals("101"))
        dsCurrEst.Items.FindByItemNum("2.1").Delete()
        ' With 2.1 deleted, the recount blanks the totals of 101 instead of keeping 2 and 800.
        ' Resource 102 stays at 10 × 3 = 30, costing 30 × 600 = 18000.
        oEstimate.CalcBasicMatLab(dsCurrEst.DSR_RA, dsCurrEst.DSR)

        Assert.Equal({"", ""}, totals("101"))
        Assert.Equal({"30", "18000"}, totals("102"))
    End Sub

    <Fact>
    Public Sub TotalBasicResourcesThroughSubItems()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        ' Wall has nDetCostFor 10, so its quantity of 250 counts as 25 analysed units.
        Insert(est, "Items", ItemCols, "1.1", "2.1", "Wall", "cum", 10, 10.0, 0D, True, 2, 250.0, "02.0001", 1)
        Insert(est, "Items", ItemCols, "1.2", "2.2", "Plaster", "sqm", 1, 1.0, 0D, True, 2, 10.0, "02.0002", 1)
        Insert(est, "Items", ItemCols, "1.3", "2.3", "Fixed", "each", 1, 1.0, 0D, True, 2, 4.0, "02.0003", 1)
        ' Mortar exists only in the estimate's DSR, as a part in the analysis of Wall.
        Insert(est, "DSR", "ItemNum,Description,nDetCostFor,Sortby", "3.5", "Mortar", 1.0, "03.0005")
        Insert(est, "DSR_RA", RaCols, "b1", "2.1", 1, "101", 2.0, 1)
        Insert(est, "DSR_RA", RaCols, "b2", "2.1", 2, "3.5", 0.5, 1)
        Insert(est, "DSR_RA", RaCols, "b3", "3.5", 1, "102", 1.0, 10)
        Insert(est, "DSR_RA", RaCols, "b4", "3.5", 2, "101", 0.2, 1)
        Insert(est, "DSR_RA", RaCols, "b5", "2.2", 1, "102", 3.0, 10)
        ' The row with SlNum 10100 and the row for resource 99998 add nothing to the totals below.
        Insert(est, "DSR_RA", RaCols, "b6", "2.2", 10100, "102", 9.0, 10)
        Insert(est, "DSR_RA", RaCols, "b7", "2.2", 2, "99998", 1.0, 1)
        Insert(est, "BML_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate", "101", "Cement", 1, "bag", 400D)
        Insert(est, "BML_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate", "102", "Mason", 10, "day", 600D)
        OpenEstimate(master, folder, "Est", isNew:=True)

        oEstimate.CalcBasicMatLab(dsCurrEst.DSR_RA, dsCurrEst.DSR)
        ' A second run leaves the same numbers, so the totals are rebuilt rather than added to.
        oEstimate.CalcBasicMatLab(dsCurrEst.DSR_RA, dsCurrEst.DSR)

        ' For 2.1, resource 101 is 25 × 2 directly plus 25 × 0.5 × 0.2 through mortar, giving
        ' 52.5, and 102 is 25 × 0.5 × 1 = 12.5. cSortBy is CompId padded with zeros to seven
        ' characters.
        Assert.Equal({"2.1 101 52.5 0000101", "2.1 102 12.5 0000102", "2.2 102 30 0000102"},
                     dsCurrEst.BasicMatLab.Select("", "ItemNum, CompId").Select(Function(r) String.Join(" ", r("ItemNum"), r("CompId"), r("Quantity"), r("cSortBy"))))
        Assert.Equal({"52.5", "42.5"}, Vals(dsCurrEst.BML_BM, "Quantity", "101", "102"))
        ' Amount divides by the resource's nUnit: 52.5 × 400 / 1 = 21000 and 42.5 × 600 / 10 =
        ' 2550.
        Assert.Equal({"21000", "2550"}, Vals(dsCurrEst.BML_BM, "Amount", "101", "102"))
        ' 2.3 has no analysis rows, so HasAnalysis is False.
        Assert.Equal({"True", "True", "False"}, Vals(dsCurrEst.Items, "HasAnalysis", "2.1", "2.2", "2.3"))
    End Sub

    <Fact>
    Public Sub PercentagesAreWorkedOutWhenTheLastItemHasNoAmount()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(est, "Items", ItemCols & ",Analyse", "1.1", "1.1", "A", "cum", 1, 1.0, 30D, True, 1, 10.0, "01.0001", 1, True)
        ' A UnitMod of 0 counts as 1, so B is 10 × 10 = 100, beside A's 10 × 30 = 300 and C with a
        ' quantity of 0.
        Insert(est, "Items", ItemCols, "1.2", "1.2", "B", "cum", 0, 1.0, 10D, True, 1, 10.0, "01.0002", 1)
        Insert(est, "Items", ItemCols, "1.3", "1.3", "C", "cum", 1, 1.0, 10D, True, 1, 0.0, "01.0003", 1)
        OpenEstimate(master, folder, "Est", isNew:=True)

        ' CalPercetageofEC works out the amounts itself; EstTotals is not run first.
        oEstimate.CalPercetageofEC()

        Assert.Equal({"300", "100", "0"}, Vals(dsCurrEst.Items, "Amount", "1.1", "1.2", "1.3"))
        Assert.Equal({"75", "25", "0"}, Vals(dsCurrEst.Items, "EstPer", "1.1", "1.2", "1.3"))
        ' The shares are 300 / 400 = 75 and 100 / 400 = 25. The running share reaches 100 at B and
        ' stays at 100 for C, whose amount is 0.
        Assert.Equal({"75", "100", "100"}, Vals(dsCurrEst.Items, "CumEstPer", "1.1", "1.2", "1.3"))
    End Sub

    <Fact>
    Public Sub CopyItemsWhenLockedCancelledOrNotOverwriting()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(master, "SubHeads", "SubHeadNo,SubHeadName", 5, "Concrete")
        Insert(master, "DSR", DsrCols, "5.4", "PCC", "cum", 1, 1.0, 5000D, True, 5, "05.0004", 1)
        Insert(master, "DSR", DsrCols, "6.1", "Steel", "kg", 1, 1.0, 80D, True, 6, "06.0001", 1)
        Insert(est, "Items", ItemCols, "1.1", "5.4", "Old PCC", "cum", 1, 1.0, 4000D, True, 5, 7.0, "05.0004", 1)
        ' Opened without isNew the estimate is locked, so the first CopyItems only reports that
        ' and returns False.
        OpenEstimate(master, folder, "Est")
        dsEstMaster.DSR.FindByItemNum("5.4").IncludeInEst = True
        dsEstMaster.DSR.FindByItemNum("6.1").IncludeInEst = True

        Using a As New Answerer("OK")
            Assert.False(oEstimate.CopyItems(False))
            Assert.StartsWith("Estimate is locked", a.Messages.Single())
        End Using
        oEstimateOptions.isEstimateLocked = False
        ' Cancel stops the copy: nothing is added and the IncludeInEst mark on 5.4 stays.
        Using a As New Answerer("Cancel")
            Assert.False(oEstimate.CopyItems(False))
        End Using
        Assert.Equal({"5.4"}, RowKeys(dsCurrEst.Items))
        Assert.True(dsEstMaster.DSR.FindByItemNum("5.4").IncludeInEst)
        Using a As New Answerer("No")
            ' Answering No keeps 5.4 as it was, with its old description and quantity 7, while 6.1
            ' is still added. The second message reports that sub-head 6 is missing from the
            ' master.
            Assert.True(oEstimate.CopyItems(False))
            Assert.Contains("Could not find subhead 6", a.Messages(1))
        End Using

        Assert.Equal({"Old PCC", "Steel"}, Vals(dsCurrEst.Items, "Description", "5.4", "6.1"))
        Assert.Equal({"7", "2.1"}, {Vals(dsCurrEst.Items, "Quantity", "5.4")(0), Vals(dsCurrEst.Items, "EstItemNum", "6.1")(0)})
        ' The estimate's SubHeads stays empty: neither sub-head 5 nor the missing sub-head 6 is
        ' added.
        Assert.Empty(RowKeys(dsCurrEst.SubHeads))
        Assert.Equal({"True", "False"}, {Vals(dsEstMaster.DSR, "InEstimate", "5.4")(0), Vals(dsEstMaster.DSR, "IncludeInEst", "5.4")(0)})
    End Sub

    <Fact>
    Public Sub EstTotalsStopsOnBlankQuantityWarnsWithoutDataAndKeepsTheContingencyFloor()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(est, "SubHeads", "EstSubHeadNo,SubHeadNo,SubHeadName", 1, 1, "Head")
        Insert(est, "Items", ItemCols, "1.1", "1.1", "Road", "km", 1, 1.0, 12000D, True, 1, DBNull.Value, "01.0001", 1)
        OpenEstimate(master, folder, "Est", isNew:=True)

        Using a As New Answerer("OK")
            ' A schedule item with a blank Quantity makes EstTotals stop after one message, and no
            ' totals row is written.
            oEstimate.EstTotals()
            Assert.Contains("Quantity blank for schedule item No.1.1", a.Messages.Single())
            Assert.Equal(0, dsCurrEst.EstTotals.Count)
            dsCurrEst.Items.FindByItemNum("1.1")("Quantity") = 1000.0
            ' With no EstData row, EstTotals gives a warning but still writes TotalAmount 1000 ×
            ' 12000 = 12000000 and leaves ConAmt null.
            oEstimate.EstTotals()
            Assert.Equal("First enter the estimate data", a.Messages(1))
        End Using
        Assert.Equal(12000000D, dsCurrEst.EstTotals(0).TotalAmount)
        Assert.True(dsCurrEst.EstTotals(0).IsConAmtNull)

        Dim d = dsCurrEst.EstData.NewEstDataRow
        d.ID = "d" : d.CI = 100 : d.Contingencies = 3
        dsCurrEst.EstData.AddEstDataRow(d)
        ' CI 100 adds nothing. Contingencies 3 would give 360000, yet ConAmt comes out as 500000,
        ' which makes the grand total 12500000.
        oEstimate.EstTotals()
        Assert.Equal({0D, 500000D, 12500000D}, {dsCurrEst.EstTotals(0).CIamt, dsCurrEst.EstTotals(0).ConAmt, dsCurrEst.EstTotals(0).ECwithCIandCon})
    End Sub
End Class
