Imports blMelsaRo
Imports DevExpress.XtraReports.UI

' Reports of TPreports opened through TPreportsFunc.openXrReport on a master and an estimate
' set up and computed through blMelsaRo; each preview is read and closed by the test.
Public Class ReportTests
    ''' <summary>
    ''' Column lists for the inserts below; the values in each Insert follow these names in order.
    ''' </summary>
    Private Const DsrCols As String = "ItemNum,Description,Unit,UnitMod,nDetCostFor,Rate,IsRateItem,SubHeadNo,Sortby,ItemTyp,WCCPOH,Analyse"
    Private Const ItemCols As String = "EstItemNum,ItemNum,Description,Unit,UnitMod,nDetCostFor,Rate,IsRateItem,SubHeadNo,Quantity,Sortby,ItemTyp,Analyse"
    Private Const BmCols As String = "CompId,CompDesc,nUnit,UnitDesc,Rate,CompType,cSortBy"

    ' Master: sub-heads 1-3, heading 1.1, analysed 1.1.1, 2.1 and 3.1 (no charges), plain 2.2,
    ' basic rates 101-104. Estimate: 1.1 heading, 1.1.1 and 2.1 chosen for justification, 2.2,
    ' NS item 2.3NS, EstData, a stamp row per report ID, an old justification rate 104, tenderer
    ' C1 and the total basic resources 101, 102 and 105 (not a basic material).
    Private Shared Sub SetUp()
        Dim folder As String = NewFolder()
        Dim master As String = MakeEstimateFiles(folder, "Est")
        Dim est As String = EstimateDb(folder, "Est")
        ' Each pair is a sub-head number and name. The master gets all three and the estimate only
        ' 1 and 2, so sub-head 3 appears only in master reports.
        For Each sh In {({1, "Earth work"}), ({2, "Concrete"}), ({3, "Finishing"})}
            Insert(master, "SubHeads", "SubHeadNo,SubHeadName", sh(0), sh(1))
            If sh(0) < 3 Then Insert(est, "SubHeads", "EstSubHeadNo,SubHeadNo,SubHeadName", sh(0), sh(0), sh(1))
        Next
        ' Analysed rows 1.1.1, 2.1 and 3.1 carry rate 0, and their rates come from analysis. 2.2
        ' has a fixed rate of 50 and no analysis.
        Insert(master, "DSR", DsrCols, "1.1", "Excavation", "cum", 1, 1.0, 0D, False, 1, "01.0001", 1, 4, False)
        Insert(master, "DSR", DsrCols, "1.1.1", "In soil", "cum", 1, 1.0, 0D, True, 1, "01.0001.01", 1, 4, True)
        Insert(master, "DSR", DsrCols, "2.1", "PCC", "cum", 1, 1.0, 0D, True, 2, "02.0001", 1, 4, True)
        Insert(master, "DSR", DsrCols, "2.2", "Plaster", "sqm", 1, 1.0, 50D, True, 2, "02.0002", 1, 4, False)
        Insert(master, "DSR", DsrCols, "3.1", "Paint", "sqm", 1, 1.0, 0D, True, 3, "03.0001", 1, 4, True)
        ' Each tuple is item, serial, component and quantity. At master rates of 400, 600 and 200
        ' these give 0.5 × 600 = 300 for 1.1.1, 2 × 400 + 600 = 1,400 for 2.1 and 0.1 × 200 = 20
        ' for 3.1.
        For Each ra In {({"1.1.1", 10, "102", 0.5}), ({"2.1", 10, "101", 2.0}), ({"2.1", 20, "102", 1.0}), ({"3.1", 10, "103", 0.1})}
            Insert(master, "DSR_RA", "ItemID,ItemNum,SlNum,CompId,cQuantity", Guid.NewGuid().ToString(), ra(0), ra(1), ra(2), ra(3))
        Next
        ' 104 is used by no analysis, so the lists of rates in use leave it out.
        For Each bm In {({"101", "Cement", "bag", 400D}), ({"102", "Mason", "day", 600D}), ({"103", "Paint tin", "no", 200D}), ({"104", "Sand", "cum", 900D})}
            Insert(master, "DSR_BM", BmCols, bm(0), bm(1), 1, bm(2), bm(3), 1, "0000" & bm(0))
        Next
        ' Amounts are quantity times rate: 3,000 + 7,000 + 1,000 + 500 = 11,500. 1.1 is a heading
        ' with no rate or quantity.
        Insert(est, "Items", ItemCols, "1.1", "1.1", "Excavation", "cum", 1, 1.0, DBNull.Value, False, 1, DBNull.Value, "01.0001", 1, False)
        Insert(est, "Items", ItemCols, "1.1.1", "1.1.1", "In soil", "cum", 1, 1.0, 300D, True, 1, 10.0, "01.0001.01", 1, True)
        Insert(est, "Items", ItemCols, "2.1", "2.1", "PCC", "cum", 1, 1.0, 1400D, True, 2, 5.0, "02.0001", 1, True)
        Insert(est, "Items", ItemCols, "2.2", "2.2", "Plaster", "sqm", 1, 1.0, 50D, True, 2, 20.0, "02.0002", 1, False)
        ' ItemNum 2.3NS with item type 3 is left out of the CI base, which is 11,500 − 500 =
        ' 11,000.
        Insert(est, "Items", ItemCols, "2.3", "2.3NS", "Special grout", "kg", 1, 1.0, 12.5D, True, 2, 40.0, "02.0003", 3, False)
        ' CI 110 adds (110 − 100)/100 of 11,000 = 1,100, giving 12,600. Contingencies at 3% of
        ' 12,600 add 378, for a total of 12,978.
        Insert(est, "EstData", "ID,NameOfWork,CI,Contingencies,PrintTSinDE,PrintTSinAbract,BasicRatesCertificate", "d", "Village road", 110.0, 3.0, True, False, "Rates certified")
        For Each id In {"aorjust", "abstract", "basicresratesjust", "detest", "juststatement", "nitsch", "totalbasicresources"}
            ' TR2 holds only spaces and BL3 is null, so only TL1 and BR1 print, appearing in
            ' reports as "EE id | AE id".
            Insert(est, "StampsForReport", "ReportID,TL1,TR2,BL3,BR1", id, "AE " & id, "  ", DBNull.Value, "EE " & id)
        Next
        Insert(est, "DSR_BM", BmCols & ",Analyse", "104", "Sand", 1, "cum", 950D, 1, "0000104", True)
        Insert(est, "Tenderers", "ContractorID,Title,Name,Rebate", "C1", "M/s", "Alpha", 0.0)
        ' 105 has CompType 2 and is expected to be left out of the total basic resources lists,
        ' which show only 101 and 102.
        For Each bm In {({"101", "Cement", "bag", 420D, 1}), ({"102", "Mason", "day", 650D, 1}), ({"105", "Water", "kl", 10D, 2})}
            Insert(est, "BML_BM", BmCols, bm(0), bm(1), 1, bm(2), bm(3), bm(4), "0000" & bm(0))
        Next
        OpenEstimate(master, folder, "Est", isNew:=True)
        ' Every message box shown during setup is answered and recorded, and the final Assert
        ' requires that none appeared.
        Using a As New Answerer("OK")
            dsEstMaster.DSR.FindByItemNum("2.2").IncludeInEst = True
            dsEstMaster.DSR.FindByItemNum("3.1").IncludeInEst = True
            ' The order matters. Master analysis and listing come first, then market rates 420 and
            ' 650 are set before the justification analysis prices with them: 0.5 × 650 = 325 for
            ' 1.1.1 and 2 × 420 + 650 = 1,490 for 2.1.
            oDSRanalysis.markAllSubItems()
            oDSRanalysis.DoAnalysis()
            oDSRanalysis.ListBasicComp()
            oJustification.markItemsForAnalysis()
            oJustification.ListBasicComp()
            dsCurrEst.DSR_BM.FindByCompId("101").Rate = 420D
            dsCurrEst.DSR_BM.FindByCompId("102").Rate = 650D
            oJustification.DoAnalysis()
            oEstimate.EstTotals()
            ' Tender rows are keyed by contractor ID followed by item number. The tender total is
            ' 3,100 + 7,250 + 1,100 + 480 = 11,930.
            oEstimate.AddTenderForaTenderer("C1")
            For Each tn In {({"1.1.1", 310D}), ({"2.1", 1450D}), ({"2.2", 55D}), ({"2.3NS", 12D})}
                dsCurrEst.Tenders.FindByTenderID("C1" & tn(0)).Rate = tn(1)
            Next
            ' Run after the tender rates change, and again after the rebate changes further down.
            oEstimate.UpdateJustPer()
            ' Fills the basic resource quantities: cement 5 × 2 = 10 and mason 10 × 0.5 + 5 × 1 =
            ' 10.
            oEstimate.CalcBasicMatLab(dsCurrEst.DSR_RA, dsCurrEst.DSR)
            Assert.Empty(a.Messages)
        End Using
    End Sub

    ' Opens the named report, closes its preview and returns the preview's title and lines; the
    ' watermark is the first line.
    Private Shared Function Preview(name As String) As String()
        ' Filled by the handler, which receives the preview window from the Answerer's timer.
        Dim text As String = Nothing
        Using New Answerer("OK", Sub(f)
                ' The title comes first, then the report text, so lines(0) is the title and
                ' lines(1) the watermark.
                text = f.Text & vbCrLf & DirectCast(f, ReportPreviewForm).ReportText
                f.Close()
            End Sub)
            TPreports.TPreportsFunc.openXrReport(name)
        End Using
        Dim lines As String() = text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("MelsaRo DEMO VERSION", lines(1))
        Return lines
    End Function

    ' The block's lines follow one another in the preview, from the first line equal to block(0).
    Private Shared Sub HasBlock(lines As String(), ParamArray block() As String)
        ' If no line equals block(0), SkipWhile leaves nothing and the comparison fails instead of
        ' matching elsewhere.
        Assert.Equal(block, lines.SkipWhile(Function(l) l <> block(0)).Take(block.Length))
    End Sub

    Private Shared Function LineStarting(lines As String(), start As String) As String
        ' Single fails unless exactly one line has the prefix, so a footer check cannot pick up a
        ' wrong line.
        Return lines.Single(Function(l) l.StartsWith(start))
    End Function

    <Fact>
    Public Sub AorJustShowsTheJustifiedAnalysisOfTheItemsChosenForJustification()
        SetUp()
        Dim heads As String = "CompId | Description | Unit | Qty | Rate | Amount"
        ' 1.1.1 shows its heading 1.1 (second level); 2.1 has none, so that row is hidden.
        HasBlock(Preview("aorjust"), "AOR for Justification", "MelsaRo DEMO VERSION", "N/W: | Village road",
                 "1.1.1 | Estimate Item No: | 1.1 | Excavation | 1.1.1 | In soil", "Details of cost for", heads,
                 "Mason | 0.5 | 650.00 | 325.00", "TOTAL | 325.00", "Cost of 1 cum | 325.00", "Say | 325.00",
                 "2.1 | Estimate Item No: | 2.1 | PCC", "Details of cost for", heads, "Cement | 2 | 420.00 | 840.00",
                 "Mason | 1 | 650.00 | 650.00", "TOTAL | 1490.00", "Cost of 1 cum | 1490.00", "Say | 1490.00", "EE aorjust | AE aorjust", "Page:")
        ' The report must leave no row filter on the DSR view.
        Assert.Equal("", dsCurrEst.DSR.DefaultView.RowFilter)
    End Sub

    <Fact>
    Public Sub ItemReportsListEveryItemRightAfterAJustification()
        SetUp()
        ' Justification marking runs before each report, and all four items, 2.3NS included, must
        ' still show.
        For Each name In {"detest", "juststat", "nitscheduleprt"}
            Using New Answerer("OK")
                oJustification.markItemsForAnalysis()
            End Using
            Dim lines As String() = Preview(name)
            ' Matching " | name | " counts a description only where it stands as a whole cell
            ' between separators.
            Assert.Equal(4, {"In soil", "PCC", "Plaster", "Special grout"}.Count(Function(d) lines.Any(Function(l) l.Contains(" | " & d & " | "))))
        Next
    End Sub

    <Fact>
    Public Sub DetailedEstimateGroupsItemsBySubHeadWithSubHeadTotalsCiContingenciesSanctionAndStamps()
        SetUp()
        For Each n In {({"detest", "Detailed Estimate"}), ({"briefde", "Brief Detailed Estimate"})}
            Dim lines As String() = Preview(n(0))
            Assert.Equal(n(1), lines(0))
            ' Both reports print the same block. The sanction sentence is the 12,978 total in
            ' words.
            HasBlock(lines, "Sub Head - 1: Earth work", "1.1 | Excavation", "1.1.1 | In soil | 10 | 300.00 | 3,000", "3,000 | Total for SubHd - 1 - Earth work:",
                     "Sub Head - 2: Concrete", "2.1 | PCC | 5 | 1400.00 | 7,000", "2.2 | Plaster | 20 | 50.00 | 1,000", "2.3 | Special grout | 40 | 12.50 | 500",
                     "8,500 | Total for SubHd - 2 - Concrete:", "EE detest | AE detest | The estimate is technically sanctioned for Rupees Twelve thousands Nine hundred and Seventy Eight only" &
                     " | Total: | 11,500 | Add CI on SchItems 11,000 @ (110 - 100)/100 | 1,100 | Total: | 12,600 | Add contingencies @ 3% on 12,600 | 378 | Total Estimate Cost in Rupees: | 12,978", "Page:")
        Next
        ' A sub-head missing from SubHeads prints no name, and its total holds only its own items.
        dsCurrEst.SubHeads.FindBySubHeadNo(2).Delete()
        ' With sub-head 2 deleted, its heading line is gone and item 2.1 follows sub-head 1's
        ' total directly. The closing total shows only 8,500, with no name.
        HasBlock(Preview("detest"), "3,000 | Total for SubHd - 1 - Earth work:", "2.1 | PCC | 5 | 1400.00 | 7,000", "2.2 | Plaster | 20 | 50.00 | 1,000",
                 "2.3 | Special grout | 40 | 12.50 | 500", "8,500")
    End Sub

    <Fact>
    Public Sub JustificationStatementComparesEstimateJustificationAndLowestTenderWithItsRebate()
        SetUp()
        Dim lines As String() = Preview("juststat")
        Assert.Equal("Justification Statement", lines(0))
        ' Analysed items show the estimate amount, then the justified rate and amount (10 × 325 =
        ' 3,250 and 5 × 1,490 = 7,450), then the tender rate and amount.
        HasBlock(lines, "Sub Head - 1: Earth work", "1.1 | Excavation", "1.1.1 | In soil | 10 | 300.00 | 3,000 | 3,000 | 325.00 | 3,250 | 310.00 | 3,100", "Sub Head - 2: Concrete",
                 "2.1 | PCC | 5 | 1400.00 | 7,000 | 7,000 | 1490.00 | 7,450 | 1450.00 | 7,250", "2.2 | Plaster | 20 | 50.00 | 1,000 | 55.00 | 1,100", "2.3 | Special grout | 40 | 12.50 | 500 | 12.00 | 480")
        ' The justified items total 10,700 against 10,000 estimated, so the tender cost of 11,500
        ' scales by 1.07 to 12,305.
        Dim footer As String = LineStarting(lines, "Estimated Cost Put to Tender : | Rs. 11,500 | Justification amount for the ECPT on prorata basis: | Rs. 12,305 |")
        ' No rebate: its row and the net amount row are hidden.
        Assert.EndsWith("| M/s Alpha | Position of lowest tender on Estimated Cost for Tender : | Position of lowest tender on Justified Amount: | Total : | 11,500 | 10,000 | 10,700 | 11,930 | EE juststatement | AE juststatement", footer)
        ' A 5% rebate on 11,930 is 596.5, printed as (-)597, and the net row shows 11,333.
        dsCurrEst.Tenderers.FindByContractorID("C1").Rebate = 5
        oEstimate.UpdateJustPer()
        lines = Preview("briefjuststat")
        Assert.Equal("Brief Justification Statement", lines(0))
        Assert.EndsWith("| Total : | 11,500 | 10,000 | 10,700 | 11,930 | (-)597 | 11,333 | EE juststatement | AE juststatement", LineStarting(lines, "Estimated Cost Put to Tender"))
    End Sub

    <Fact>
    Public Sub NitSchedulesLeaveRatesBlankForItemRateTendersAndPrintRatesInWordsForPercentageRate()
        SetUp()
        ' The item rate schedule prints quantities only, while the percentage rate schedule adds
        ' the rate, the rate in words and the amount.
        HasBlock(Preview("nitscheduleirt"), "NIT schedule for Item Rate Tender", "MelsaRo DEMO VERSION", "SCHEDULE OF QUANTITIES",
                 "Item No. | Description | Unit | Quantity | Rate in Figures | Rate in Words | Amount | N/W: | Village road", "Sub Head - 1: Earth work", "1.1 | Excavation",
                 "1.1.1 | In soil | 10", "Sub Head - 2: Concrete", "2.1 | PCC | 5", "2.2 | Plaster | 20", "2.3 | Special grout | 40", "EE nitsch | AE nitsch", "Page:")
        HasBlock(Preview("nitscheduleprt"), "NIT schedule for Percentage Rate Tender", "MelsaRo DEMO VERSION", "SCHEDULE OF QUANTITIES",
                 "Item No. | Description | Unit | Quantity | Rate in Figures | Rate in Words | Amount | N/W: | Village road", "Sub Head - 1: Earth work", "1.1 | Excavation",
                 "1.1.1 | In soil | 10 | 300.00 | Rupees Three hundred only | 3,000", "Sub Head - 2: Concrete", "2.1 | PCC | 5 | 1400.00 | Rupees One thousand Four hundred only | 7,000",
                 "2.2 | Plaster | 20 | 50.00 | Rupees Fifty only | 1,000", "2.3 | Special grout | 40 | 12.50 | Rupees Twelve and Fifty Paise only | 500",
                 "Total Amount | Rs. 11,500 | EE nitsch | AE nitsch", "Page:")
    End Sub

    <Fact>
    Public Sub AbstractListsSubHeadAmountsAndPrintsContingenciesAboveACroreAsFixedSum()
        SetUp()
        HasBlock(Preview("abstract"), "Abstract of Cost", "MelsaRo DEMO VERSION", "ABSTRACT OF COST", "Sub Head No. | Name of the Sub Head | Amount | N/W: | Village road",
                 "1 | Earth work | 3,000", "2 | Concrete | 8,500", "EE abstract | AE abstract | Total: | 11,500 | Add CI on SchItems 11,000 @ (110 - 100)/100 | 1,100 | Total: | 12,600 |" &
                 " Add contingencies @ 3% on 12,600 | 378 | Total Estimate Cost in Rupees: | 12,978", "Page:")
        ' 2.1 becomes 10,000 × 1,400 = 14,000,000, so sub-head 2 is 14,001,500 and the total
        ' 14,004,500. EstTotals must run again before the report.
        dsCurrEst.Items.FindByItemNum("2.1")("Quantity") = 10000.0
        oEstimate.EstTotals()
        ' The CI base of 14,004,000 gives 1,400,400 and a total of 15,404,900. Above a crore,
        ' contingencies print as a fixed Rs. 5,00,000 instead of 3%.
        HasBlock(Preview("abstract"), "2 | Concrete | 14,001,500", "EE abstract | AE abstract | Total: | 14,004,500 | Add CI on SchItems 14,004,000 @ (110 - 100)/100 | 1,400,400 |" &
                 " Total: | 15,404,900 | Add contingencies @ Rs. 5,00,000 | 500,000 | Total Estimate Cost in Rupees: | 15,904,900")
    End Sub

    <Fact>
    Public Sub BasicRatesForJustificationListTheRatesInUseWithOrWithoutTheMarketRate()
        SetUp()
        ' The blank list keeps the schedule rates 400 and 600 but leaves the market rate cells
        ' empty. Only 101 and 102, the rates in use, are listed.
        For Each n In {({"basicratesjust", "List of Basic Resource Rates for Justification", " | 420.00", " | 650.00"}),
                       ({"basicratesblank", "Blank List of Basic Resource Rates for Justification", "", ""})}
            HasBlock(Preview(n(0)), n(1), "MelsaRo DEMO VERSION", "LIST OF BASIC RATES FOR JUSTIFICATION", "Basic Rate Id | Description | Unit | Sch Rate | Market Rate | N/W: | Village road",
                     "101 | Cement | 400.00" & n(2), "102 | Mason | 600.00" & n(3), "Rates certified | EE basicresratesjust | AE basicresratesjust", "Page:")
        Next
        Assert.Equal("", dsCurrEst.DSR_BM.DefaultView.RowFilter)
    End Sub

    <Fact>
    Public Sub TotalBasicResourcesListsBasicMaterialsWithQuantitiesAndAmounts()
        SetUp()
        ' Quantities are multiplied by market rates: 10 × 420 = 4,200 and 10 × 650 = 6,500.
        HasBlock(Preview("totalbasicml"), "Total Basic Resources", "MelsaRo DEMO VERSION", "TOTAL BASIC RESOURCES REPORT", "CompId | Description | Unit | Qty | Rate | Amount | N/W: | Village road",
                 "101 | Cement | 10 | 420.00 | 4,200", "102 | Mason | 10 | 650.00 | 6,500", "EE totalbasicresources | AE totalbasicresources", "Page:")
    End Sub

    <Fact>
    Public Sub BasicResourcesByItemNumberTotalsEachAnalysedItem()
        SetUp()
        Dim heads As String = "Details of  basic material and labour required: | Unit | Qty | Rate | Amount | Rate and amount for the Item as per estimate: | "
        Dim compHeads As String = "CompId | Description | Unit | Quantity | Rate | Amount"
        ' 1.1.1 needs 10 × 0.5 = 5 mason days, costing 3,250. 2.1 needs 5 mason days and 10 cement
        ' bags, costing 3,250 + 4,200 = 7,450.
        HasBlock(Preview("basicmlbyitemno"), "Total Basic Resources by Item Number", "MelsaRo DEMO VERSION", "TOTAL BASIC RESOURCES BY ITEM NUMBER REPORT", "N/W: | Village road",
                 heads & "10 | 300.00 | 3,000 | 1.1.1 | Estimate Item No: | 1.1 | Excavation | 1.1.1 | In soil", compHeads, "102 | Mason | 5 | 650.00 | 3,250",
                 "Total Basic Resources Cost for Estimate Item No - 1.1.1 (1.1.1): | 3,250", heads & "5 | 1400.00 | 7,000 | 2.1 | Estimate Item No: | 2.1 | PCC", compHeads,
                 "102 | Mason | 5 | 650.00 | 3,250", "101 | Cement | 10 | 420.00 | 4,200", "Total Basic Resources Cost for Estimate Item No - 2.1 (2.1): | 7,450",
                 "EE totalbasicresources | AE totalbasicresources", "Page:")
        Assert.Equal("", dsCurrEst.Items.DefaultView.RowFilter)
    End Sub

    <Fact>
    Public Sub BasicResourcesByRateCodeListsTheItemsUsingEachResource()
        SetUp()
        ' Cement is used only by 2.1. Mason is used by 1.1.1 and 2.1, 5 each, for 10 in total
        ' costing 6,500.
        HasBlock(Preview("basicmlbyratecode"), "Total Basic Resources by Resource Code", "MelsaRo DEMO VERSION", "TOTAL BASIC RESOURCES BY RESOURCE CODE",
                 "CompId | Description | Unit | Rate | Quantity | Amount | N/W: | Village road", "101 | Cement", "10 | 4,200 | 2.1 | Estimate Item No: | 2.1 | PCC", "420.00 | 10 | 4,200",
                 "102 | Mason", "5 | 3,250 | 1.1.1 | Estimate Item No: | 1.1 | Excavation | 1.1.1 | In soil", "5 | 3,250 | 2.1 | Estimate Item No: | 2.1 | PCC", "650.00 | 10 | 6,500",
                 "EE totalbasicresources | AE totalbasicresources", "Page:")
        Assert.Equal({"", ""}, {dsCurrEst.BML_BM.DefaultView.RowFilter, dsCurrEst.DSR.DefaultView.RowFilter})
    End Sub

    <Fact>
    Public Sub MasterBasicResourcesListTheRatesInUseOrAll()
        SetUp()
        Dim rows As String() = {"101 | Cement | 400.00", "102 | Mason | 600.00", "103 | Paint tin | 200.00", "104 | Sand | 900.00"}
        ' The in-use list has 101 and 102; the full list has all four master rates at master
        ' prices.
        For Each n In {("mbasicresources", 2), ("mbasicresourcesfull", 4)}
            HasBlock(Preview(n.Item1), {"Basic Resources", "MelsaRo DEMO VERSION", "LIST OF BASIC RESOURCES", "Basic Rate Id | Description | Unit | Rate"}.Concat(rows.Take(n.Item2)).Concat({"Page:"}).ToArray())
        Next
        Assert.Equal("", dsEstMaster.DSR_BM.DefaultView.RowFilter)
    End Sub

    <Fact>
    Public Sub ScheduleOfRatesListsTheChosenItemsUnderTheirSubHeads()
        SetUp()
        Dim sh() As String = {"Sub Head - 1: Earth work", "Sub Head - 2: Concrete", "Sub Head - 3: Finishing"}
        ' 1.1 is a heading priced at 0.00, and 3.1 prints 20.00 from its analysis.
        Dim it() As String = {"1.1 | Excavation | 0.00", "1.1.1 | In soil | 300.00", "2.1 | PCC | 1400.00", "2.2 | Plaster | 50.00", "3.1 | Paint | 20.00"}
        ' Included in the estimate (2.2, 3.1), all, and analysed (after the justification: 1.1.1, 2.1).
        For Each n In {("sor", {sh(1), it(3), sh(2), it(4)}), ("sorfull", {sh(0), it(0), it(1), sh(1), it(2), it(3), sh(2), it(4)}), ("soranalysetrue", {sh(0), it(1), sh(1), it(2)})}
            HasBlock(Preview(n.Item1), {"Schedule of Rates", "MelsaRo DEMO VERSION", "SCHEDULE OF RATES", "Item No. | Description | Unit | Rate"}.Concat(n.Item2).Concat({"Page:"}).ToArray())
        Next
        Assert.Equal("", dsEstMaster.DSR.DefaultView.RowFilter)
    End Sub

    <Fact>
    Public Sub AnalysisOfRatesShowsTheMasterAnalysisOfTheChosenRateItems()
        SetUp()
        Dim heads As String = "CompId | Description | Unit | Qty | Rate | Amount"
        ' Master analyses use master rates, giving 300 and 1,400, not the justified 325 and 1,490.
        Dim soil() As String = {"1.1 | Excavation | 1.1.1 | In soil", "Details of cost for", heads, "Mason | 0.5 | 600.00 | 300.00", "TOTAL | 300.00", "Cost of 1 cum | 300.00", "Say | 300.00"}
        Dim pcc() As String = {"2.1 | PCC", "Details of cost for", heads, "Cement | 2 | 400.00 | 800.00", "Mason | 1 | 600.00 | 600.00", "TOTAL | 1400.00", "Cost of 1 cum | 1400.00", "Say | 1400.00"}
        ' 2.2 has no analysis and no full description: only its cost line prints.
        Dim plasterPaint() As String = {"Details of cost for", "3.1 | Paint", "Details of cost for", heads, "Paint tin | 0.1 | 200.00 | 20.00", "TOTAL | 20.00", "Cost of 1 sqm | 20.00", "Say | 20.00"}
        ' aor lists the included items 2.2 and 3.1, aorfull lists all items, and aoranalysetrue
        ' lists those marked for analysis.
        For Each n In {("aor", plasterPaint), ("aorfull", soil.Concat(pcc).Concat(plasterPaint).ToArray()), ("aoranalysetrue", soil.Concat(pcc).ToArray())}
            HasBlock(Preview(n.Item1), {"Analysis of Rates", "MelsaRo DEMO VERSION"}.Concat(n.Item2).Concat({"Page:"}).ToArray())
        Next
        Assert.Equal("", dsEstMaster.DSR.DefaultView.RowFilter)
    End Sub

    <Fact>
    Public Sub PrintStampsInReportsFillsRowsOneToThreeAndShowsOnlyTablesWithText()
        ' A fresh dataset has no stamp row for detest, which sets up the first case.
        dsCurrEst = New torriVio.CurrentEstDataSet
        Dim t1 As New XRTable, t2 As New XRTable
        For Each t In {t1, t2}
            For j = 0 To 3
                t.Rows.Add(New XRTableRow)
                t.Rows(j).Cells.AddRange({New XRTableCell With {.Text = "old"}, New XRTableCell With {.Text = "old"}})
            Next
        Next
        ' t1 starts hidden so the second case can show it being made visible.
        t1.Visible = False
        ' No stamp row for the report: a message, and both tables are left as they were.
        Using a As New Answerer("OK")
            TPreports.TPreportsFunc.PrintStampsInReports(t1, t2, "detest")
            Assert.Equal({"Could not print stamps in the report"}, a.Messages)
        End Using
        Assert.Equal({False, True}, {t1.Visible, t2.Visible})
        Assert.Equal("old", t2.Rows(1).Cells(0).Text)
        ' Text only in TL1 and TR3 (trimmed); BL2 is blank and the rest null, so table 2 hides. Row 0 is never written.
        Dim row As DataRow = dsCurrEst.StampsForReport.NewRow()
        ' TL1 fills the left cell of row 1 and TR3 the right cell of row 3, as the cells asserted
        ' below show.
        row("ReportID") = "detest" : row("TL1") = " AE " : row("TR3") = "EE" : row("BL2") = "  "
        dsCurrEst.StampsForReport.Rows.Add(row)
        TPreports.TPreportsFunc.PrintStampsInReports(t1, t2, "detest")
        Assert.Equal({True, False}, {t1.Visible, t2.Visible})
        ' Cells in rows 1 to 3 with no text are cleared to "" instead of keeping "old".
        Assert.Equal({"old", "old", "AE", "", "", "", "", "EE"}, t1.Rows.SelectMany(Function(r) r.Cells.Select(Function(c) c.Text)))
        Assert.Equal({"old", "old", "", "", "", "", "", ""}, t2.Rows.SelectMany(Function(r) r.Cells.Select(Function(c) c.Text)))
    End Sub
End Class
