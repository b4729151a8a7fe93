Imports blMelsaRo

' Tenders and justification of rates in an estimate, on db files with rows the tests insert.
Public Class TenderJustificationTests
    ''' <summary>
    ''' Rows inserted with these columns carry one more value, which is 4 in every master row here.
    ''' </summary>
    Private Const DsrWcCols As String = DsrCols & ",WCCPOH"
    ''' <summary>
    ''' Rebate is a percentage taken off the tender amount. DBNull leaves it unset.
    ''' </summary>
    Private Const TendererCols As String = "ContractorID,Title,Name,Rebate"

    ' Estimate "Est" with rate items 1.1.1 (10 at 100) and 1.2 (4 per 10 at 250) under group 1.1.
    Private Shared Function TwoItemEstimate(ByRef master As String, ByRef est As String) As String
        Dim folder As String = NewEst(master, est)
        ' The group row has no rate or quantity and is not a rate item, yet it still gets a tender
        ' row.
        Insert(est, "Items", ItemCols, "1.1", "1.1", "Group", "cum", 1, 1.0, DBNull.Value, False, 1, DBNull.Value, "01.0001", 1)
        Insert(est, "Items", ItemCols, "1.1.1", "1.1.1", "Soil", "cum", 1, 1.0, 100D, True, 1, 10.0, "01.0001.01", 1)
        ' 1.2 is priced per 10 units, so 4 units at 250 come to 100.
        Insert(est, "Items", ItemCols, "1.2", "1.2", "Rock", "cum", 10, 10.0, 250D, True, 1, 4.0, "01.0002", 1)
        Return folder
    End Function

    <Fact>
    Public Sub TendersAreTotalledRankedWrittenToItemsAndDeleted()
        Dim master As String = Nothing, est As String = Nothing, folder = TwoItemEstimate(master, est)
        Insert(est, "Tenderers", TendererCols, "C1", "M/s", "Alpha", 2.5)
        Insert(est, "Tenderers", TendererCols, "C2", "Sri", "Beta", 0.0)
        Insert(est, "Tenderers", TendererCols, "C3", "Sri", "Gamma", DBNull.Value)
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' Each entry is a ContractorID followed by its rates for 1.1.1 and 1.2.
        For Each c In {({"C1", 110D, 300D}), ({"C2", 108D, 300D}), ({"C3", 90D, 200D})}
            ' This creates one tender row per estimate item, the group row included. The key is
            ' ContractorID followed by ItemNum, so C1 and 1.1.1 give "C11.1.1". Three tenderers
            ' over three items make nine rows.
            oEstimate.AddTenderForaTenderer(c(0))
            dsCurrEst.Tenders.FindByTenderID(c(0) & "1.1.1").Rate = c(1)
            dsCurrEst.Tenders.FindByTenderID(c(0) & "1.2").Rate = c(2)
        Next
        Assert.Equal(9, dsCurrEst.Tenders.Count)

        ' Ranking is by net amount after rebate. C1 has 1100 + 120 = 1220, less 2.5% (30.5, kept
        ' as 31), giving 1189. C2 has 1080 + 120 = 1200, and C3 has 900 + 80 = 980. So C3 is
        ' first, C1 second and C2 third.
        oEstimate.WorkOutTenderPosition()
        ' C1 is second, so its rates go to the items' L2 columns.
        oEstimate.WriteTenderRatesToItems("C1")
        ' Only C2's tender rows are removed; its tenderer row and its position stay.
        oEstimate.DeleteTenderForTenderer("C2")

        Assert.Equal({"1220", "31", "1189"}, {"Amount", "RebateAmount", "NetAmount"}.Select(Function(c) Vals(dsCurrEst.Tenderers, c, "C1")(0)))
        Assert.Equal({"1100", "120"}, Vals(dsCurrEst.Tenders, "Amount", "C11.1.1", "C11.2"))
        Assert.Equal({"2", "3", "1"}, Vals(dsCurrEst.Tenderers, "TenderPosition", "C1", "C2", "C3"))
        Assert.Equal({"300", "120"}, {Vals(dsCurrEst.Items, "L2Rate", "1.2")(0), Vals(dsCurrEst.Items, "L2Amt", "1.2")(0)})
        Assert.Equal({"C11.1", "C11.1.1", "C11.2", "C31.1", "C31.1.1", "C31.2"}, RowKeys(dsCurrEst.Tenders))
    End Sub

    <Fact>
    Public Sub JustificationPricesMarketRatesAndComparesWithTenders()
        Dim master As String = Nothing, est As String = Nothing, folder = NewEst(master, est)
        Insert(master, "DSR", DsrWcCols, "2.1", "Masonry", "cum", 1, 1.0, 0D, False, 2, "02.0001", 1, 4)
        Insert(master, "DSR", DsrWcCols, "2.1.1", "Brick wall", "cum", 1, 1.0, 1000D, True, 2, "02.0001.01", 1, 4)
        Insert(master, "DSR", DsrWcCols, "2.2", "Plaster", "sqm", 1, 1.0, 500D, True, 2, "02.0002", 1, 4)
        Insert(master, "DSR", DsrWcCols, "2.3", "Paint", "sqm", 1, 1.0, 300D, True, 2, "02.0003", 1, 4)
        Insert(master, "DSR", DsrWcCols, "3.5", "Mortar", "cum", 1, 1.0, 600D, True, 3, "03.0005", 1, 4)
        ' In the master analysis, 2.1.1 takes 2 of component 101 and 0.5 of item 3.5. Item 3.5 in
        ' turn takes 1 of 102, and 2.2 takes 1 of 103.
        Insert(master, "DSR_RA", RaCols, "m1", "2.1.1", 1, "101", 2.0, 1)
        Insert(master, "DSR_RA", RaCols, "m2", "2.1.1", 2, "3.5", 0.5, 1)
        Insert(master, "DSR_RA", RaCols, "m3", "3.5", 1, "102", 1.0, 1)
        Insert(master, "DSR_RA", RaCols, "m4", "2.2", 1, "103", 1.0, 1)
        For Each bm In {({"101", 400D}), ({"102", 600D}), ({"103", 50D})}
            Insert(master, "DSR_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate", bm(0), "Comp " & bm(0), 1, "no", bm(1))
        Next
        Insert(est, "Items", ItemCols, "1.1", "2.1", "Masonry", "cum", 1, 1.0, DBNull.Value, False, 2, DBNull.Value, "02.0001", 1)
        Insert(est, "Items", ItemCols & ",Analyse", "1.1.1", "2.1.1", "Brick wall", "cum", 1, 1.0, 1000D, True, 2, 10.0, "02.0001.01", 1, True)
        ' 1.2 carries a user-set justified rate of 520, so it is not analysed again. 1.3 is not
        ' analysed and counts at its estimate rate.
        Insert(est, "Items", ItemCols & ",Analyse,UserJustRate,JustRate", "1.2", "2.2", "Plaster", "sqm", 1, 1.0, 500D, True, 2, 8.0, "02.0002", 1, True, True, 520D)
        Insert(est, "Items", ItemCols, "1.3", "2.3", "Paint", "sqm", 1, 1.0, 300D, True, 2, 20.0, "02.0003", 1)
        Insert(est, "EstData", "ID,CI,Contingencies", "d", 100.0, 0.0)
        Insert(est, "Tenderers", TendererCols, "C1", "M/s", "Alpha", 0.0)
        For Each tn In {({"2.1.1", 950D}), ({"2.2", 450D}), ({"2.3", 300D})}
            ' SortBy is built from the item number: "2.1.1" gives "02.0001.1" and "2.2" gives
            ' "02.0002".
            Insert(est, "Tenders", "TenderID,ContractorID,ItemNum,SortBy,Rate", "C1" & tn(0), "C1", tn(0), "02.000" & tn(0).ToString().Substring(2), tn(1))
        Next
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' A UnitMod of 0 counts as 1 for the justified amounts too.
        dsCurrEst.Items.FindByItemNum("2.1.1").UnitMod = 0
        dsCurrEst.Items.FindByItemNum("2.2").UnitMod = 0

        oJustification.markItemsForAnalysis()
        oJustification.ListBasicComp()
        ' The estimate items and the schedule are left unfiltered for the views bound to them.
        Assert.Equal({4, 5}, {dsCurrEst.Items.DefaultView.Count, dsEstMaster.DSR.DefaultView.Count})
        ' 2.2 is left out as user-justified. 3.5 is pulled in as a sub-analysis of 2.1.1 and
        ' marked "SubAI".
        Assert.Equal({"2.1", "2.1.1", "3.5"}, RowKeys(dsCurrEst.DSR))
        Assert.Equal({"1.1.1", "SubAI"}, Vals(dsCurrEst.DSR, "EstItemNum", "2.1.1", "3.5"))
        ' Only components of the listed analyses appear. The master rate goes to DSRrate, and Rate
        ' is left blank for the market rate.
        Assert.Equal({"101", "102"}, RowKeys(dsCurrEst.DSR_BM))
        Assert.Equal({"400", ""}, {Vals(dsCurrEst.DSR_BM, "DSRrate", "101")(0), Vals(dsCurrEst.DSR_BM, "Rate", "101")(0)})
        dsCurrEst.DSR_BM.FindByCompId("101").Rate = 420D
        dsCurrEst.DSR_BM.FindByCompId("102").Rate = 650D
        ' With rates of 420 and 650, item 3.5 costs 650 and 2.1.1 costs 2 × 420 + 0.5 × 650 =
        ' 1165.
        oJustification.DoAnalysis()
        oEstimate.EstTotals()
        oEstimate.UpdateJustPer()

        ' JustAmt is 1165 × 10 = 11650, against the estimate's 1000 × 10 = 10000. The sole
        ' tender's 950 becomes the L1 rate.
        Assert.Equal({"1165", "11650", "10000", "950"}, {"JustRate", "JustAmt", "EstAmtForJust", "L1Rate"}.Select(Function(c) Vals(dsCurrEst.Items, c, "2.1.1")(0)))
        Assert.Equal("4160", Vals(dsCurrEst.Items, "JustAmt", "2.2")(0))
        Dim t = dsCurrEst.EstTotals(0)
        ' JustAmt is 11650 + 4160 = 15810, over the analysed items' estimate of 10000 + 4000 =
        ' 14000. The whole estimate of 20000, which includes paint at 300 × 20, scaled by 1.1293
        ' gives 22586. The tender totals 9500 + 3600 + 6000 = 19100.
        Assert.Equal({15810D, 14000D, 22586D, 19100D, 19100D}, {t.JustAmt, t.jTotalAmount, t.JustAmtForTotalEC, t.L1NetAmt, t.L1Amt})
        ' The percentages are 15810 / 14000 − 1 = 12.93%, 19100 / 20000 − 1 = −4.5% and 19100 /
        ' 22586 − 1 = −15.43%.
        Assert.Equal({12.93, -4.5, -15.43}, {t.JustPer, t.L1TenderPer, t.L1TenderPeronJper})
        Assert.Equal("M/s Alpha", t.L1name)
    End Sub

    <Fact>
    Public Sub MarkItforJustCopiesTheMasterItemsAndTheirAnalysis()
        Dim master As String = Nothing, est As String = Nothing, folder = TwoItemEstimate(master, est)
        Insert(master, "DSR", DsrWcCols, "1.1.1", "Soil", "cum", 1, 1.0, 100D, True, 1, "01.0001.01", 1, 4)
        Insert(master, "DSR", DsrWcCols, "1.2", "Rock", "cum", 10, 10.0, 250D, True, 1, "01.0002", 1, 4)
        Insert(master, "DSR_RA", RaCols, "m1", "1.1.1", 1, "101", 2.0, 1)
        Insert(master, "DSR_RA", RaCols, "m2", "1.1.1", 2, "102", 1.0, 1)
        Insert(master, "DSR_RA", RaCols, "m3", "1.2", 1, "101", 1.0, 1)
        ' A stale item 9.9 and its analysis sit in the estimate's tables before marking.
        Insert(est, "DSR", "ItemNum,Sortby", "9.9", "09.0009")
        Insert(est, "DSR_RA", RaCols, "old", "9.9", 1, "101", 1.0, 1)
        OpenEstimate(master, folder, "Est", isNew:=True)
        dsCurrEst.Items.FindByItemNum("1.1.1")("Analyse") = True

        ' Only 1.1.1 is marked Analyse, so only it and its analysis rows are copied. 9.9 and its
        ' row are gone, and 1.2's analysis is not taken.
        oJustification.MarkItforJust()

        Assert.Equal({"1.1.1"}, RowKeys(dsCurrEst.DSR))
        Assert.Equal("1.1.1", dsCurrEst.DSR.FindByItemNum("1.1.1").EstItemNum)
        Assert.Equal({"m1", "m2"}, RowKeys(dsCurrEst.DSR_RA))
        ' The master's Analyse and AnalysisLev are set for 1.1.1 only.
        Assert.Equal({"True", "False", "1", ""}, {"Analyse", "AnalysisLev"}.SelectMany(Function(c) Vals(dsEstMaster.DSR, c, "1.1.1", "1.2")).ToArray())
    End Sub

    <Fact>
    Public Sub TenderStepsRefuseRepeatsHighPositionsAndMismatches()
        Dim master As String = Nothing, est As String = Nothing, folder = TwoItemEstimate(master, est)
        Insert(est, "Tenderers", TendererCols, "C1", "M/s", "Alpha", 0.0)
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' A UnitMod of 0, copied into the tender, counts as 1.
        dsCurrEst.Items.FindByItemNum("1.1.1").UnitMod = 0
        oEstimate.AddTenderForaTenderer("C1")
        dsCurrEst.Tenders.FindByTenderID("C11.1.1").Rate = 110D
        Using a As New Answerer("OK")
            ' A second add for the same tenderer only warns, and the three rows remain.
            oEstimate.AddTenderForaTenderer("C1")
            Assert.Equal(3, dsCurrEst.Tenders.Count)
            ' 1.1.1 gives 110 × 10 = 1100 despite its UnitMod of 0. 1.2 has no rate yet, so its
            ' amount is 0 and the net is 1100.
            oEstimate.TenderTotal("C1")
            Assert.Equal({"1100", "0", "1100"}, {Vals(dsCurrEst.Tenders, "Amount", "C11.1.1", "C11.2"), Vals(dsCurrEst.Tenderers, "NetAmount", "C1")}.SelectMany(Function(v) v).ToArray())
            ' Position 4 is refused, since only L1 to L3 exist.
            dsCurrEst.Tenderers.FindByContractorID("C1").TenderPosition = 4
            oEstimate.WriteTenderRatesToItems("C1")
            dsCurrEst.Tenderers.FindByContractorID("C1").TenderPosition = 1
            ' With a tender row removed, the counts no longer match the items, and the write is
            ' refused.
            dsCurrEst.Tenders.FindByTenderID("C11.2").Delete()
            oEstimate.WriteTenderRatesToItems("C1")
            Assert.Equal(3, a.Messages.Count)
            Assert.Contains("already exists", a.Messages(0))
            Assert.StartsWith("Tender rates upto only L3", a.Messages(1))
            Assert.StartsWith("Mismatch in number of items", a.Messages(2))
        End Using
        ' None of the refused writes changed the items.
        Assert.Equal("", Vals(dsCurrEst.Items, "L1Rate", "1.1.1")(0))
    End Sub

    <Fact>
    Public Sub JustificationStepsWithMissingAmountsOrNoItems()
        Dim master As String = Nothing, est As String = Nothing, folder = TwoItemEstimate(master, est)
        Insert(master, "DSR", DsrWcCols, "1.1.1", "Soil", "cum", 1, 1.0, 100D, True, 1, "01.0001.01", 1, 4)
        Insert(est, "EstData", "ID,CI,Contingencies", "d", 100.0, 0.0)
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' The master flag is set, but no estimate item is marked Analyse.
        dsEstMaster.DSR.FindByItemNum("1.1.1").Analyse = True
        Using a As New Answerer("OK")
            oJustification.MarkItforJust()
            Assert.Equal("No items for justification", a.Messages.Single())
        End Using
        ' The refused marking also clears the master flag.
        Assert.False(dsEstMaster.DSR.FindByItemNum("1.1.1").Analyse)

        oEstimate.EstTotals()
        Dim i1 = dsCurrEst.Items.FindByItemNum("1.1.1"), i2 = dsCurrEst.Items.FindByItemNum("1.2")
        ' 1.1.1 is analysed without a justified amount, while 1.2 has 130.
        i1("Analyse") = True : i2("Analyse") = True : i2("JustAmt") = 130D
        Using a As New Answerer("Cancel")
            oEstimate.UpdateJustPer()
            ' Cancel stops the update and leaves JustAmt empty.
            Assert.StartsWith("Justified Amount not found for Item: 1.1.1", a.Messages.Single())
        End Using
        Assert.True(dsCurrEst.EstTotals(0).IsJustAmtNull)
        Using a As New Answerer("OK")
            ' OK carries on and counts only 1.2's 130.
            oEstimate.UpdateJustPer()
        End Using
        Dim t = dsCurrEst.EstTotals(0)
        ' jTotalAmount still counts both analysed items: 10 × 100 + 4 × 250 / 10 = 1100. With the
        ' estimate total also 1100, JustAmtForTotalEC comes to 130.
        Assert.Equal({130D, 1100D, 130D}, {t.JustAmt, t.jTotalAmount, t.JustAmtForTotalEC})
        ' The percentage is 130 / 1100 − 1 = −88.18%.
        Assert.Equal(-88.18, t.JustPer)
    End Sub
End Class
