Imports blMelsaRo

' Rate analysis of master items: DSRanalysis over DSR, DSR_RA and DSR_BM rows written into the master file.
Public Class AnalysisTests

    ''' <summary>
    ''' Writes a DSR rate item with UnitMod 1 and Sortby equal to its number. nDetCostFor is the
    ''' quantity the lines are costed for, and the total is divided down by it. In these tests a
    ''' WCCPOH of 4 adds no charges, while 1 or DBNull adds water charges at 1% and CPOH at 15%.
    ''' </summary>
    Private Shared Sub Item(db As String, num As String, unit As String, nDetCostFor As Double, wccpoh As Object, analyse As Boolean, Optional userTotal As Boolean = False)
        Insert(db, "DSR", "ItemNum,Description,Unit,UnitMod,nDetCostFor,IsRateItem,Analyse,WCCPOH,UserTotal,Sortby", num, "Item " & num, unit, 1, nDetCostFor, True, analyse, wccpoh, userTotal, num)
    End Sub

    ''' <summary>
    ''' Gives each analysis line a new Guid as ItemID and stores a missing mark or description as
    ''' DBNull. CompId names a basic rate, a sub-item number, or 99998 for a formula line whose
    ''' description holds the expression.
    ''' </summary>
    Private Shared Sub Line(db As String, num As String, sl As Integer, comp As String, qty As Double, Optional mark As Object = Nothing, Optional desc As Object = Nothing)
        Insert(db, "DSR_RA", "ItemID,ItemNum,SlNum,CompId,cQuantity,Mark,cDescription", Guid.NewGuid().ToString(), num, sl, comp, qty, If(mark, DBNull.Value), If(desc, DBNull.Value))
    End Sub

    ''' <summary>
    ''' Rate is an Object so a blank (DBNull) rate can be stored. A line's price per unit is Rate /
    ''' nUnit, so 480 over nUnit 10 gives 48.
    ''' </summary>
    Private Shared Sub Basic(db As String, id As String, nUnit As Integer, rate As Object)
        Insert(db, "DSR_BM", "CompId,CompDesc,nUnit,UnitDesc,Rate,Analyse", id, "Comp " & id, nUnit, "unit", rate, True)
    End Sub

    ' The totals rows of an item (SlNum above 10000) in order.
    Private Shared Function Totals(num As String) As DataRow()
        ' Totals rows are sorted by SlNum, so array positions match the order the assertions
        ' expect, for example index 1 for the water charges row.
        Return dsEstMaster.DSR_RA.Select("ItemNum='" & num & "' and SlNum > 10000", "SlNum")
    End Function

    Private Shared Function Amounts(num As String) As Decimal()
        Return Totals(num).Select(Function(r) CDec(r("cAmount"))).ToArray()
    End Function

    ''' <summary>
    ''' Sub-items are marked before DoAnalysis prices the items. The Answerer built with "OK" wraps
    ''' the whole run, and the messages it collected are what the tests check as reported problems.
    ''' </summary>
    Private Shared Function Analyse(master As String, folder As String) As List(Of String)
        OpenEstimate(master, folder, "Works", isNew:=True)
        Using a As New Answerer("OK")
            oDSRanalysis.markAllSubItems()
            oDSRanalysis.DoAnalysis()
            Return a.Messages
        End Using
    End Function

    <Fact>
    Public Sub DoAnalysisPricesItemsFromBasicRatesSubItemsAndFormulas()
        Dim folder As String = NewFolder()
        Dim master As String = MakeEstimateFiles(folder, "Works")
        Basic(master, "101", 10, 480D)
        Basic(master, "102", 1, 500D)
        Basic(master, "103", 1, 100D)
        Basic(master, "104", 1, 50D)
        ' Maps unit "each" to the prefix "Per", which yields the "Per each" totals row of item
        ' 3.1.
        Insert(master, "LKunit", "Unit,CostOfPrefix", "each", "Per")
        ' Sub-item 5.1 (charges) is used by 2.1: numbered after it, it must still be priced first.
        Item(master, "5.1", "cum", 1, 1, False)
        Line(master, "5.1", 10, "101", 2.5)
        Line(master, "5.1", 20, "103", 1)
        ' Costed for 10 cum with a blank WCCPOH, so both charges apply and the total is divided by
        ' 10.
        Item(master, "2.1", "cum", 10, DBNull.Value, True)
        Line(master, "2.1", 10, "5.1", 2)
        ' Mark Q makes this line's amount, 3.3 x 500 = 1650, the value of Q in the formula line
        ' that follows.
        Line(master, "2.1", 20, "102", 3.3, "Q")
        ' Q * 0.1 with Q = 1650 gives 165. The description is rewritten with the value put in,
        ' ending "=  1650.00 * 0.1 ".
        Line(master, "2.1", 30, "99998", 0, Nothing, "Q * 0.1")
        Item(master, "3.1", "each", 10, 4, True)
        Line(master, "3.1", 10, "102", 2)
        ' A sub-item with a blank WCCPOH carries both charges; variable T leaves the word TOTAL alone.
        Item(master, "5.2", "cum", 1, DBNull.Value, False)
        Line(master, "5.2", 10, "103", 1)
        Item(master, "3.2", "cum", 1, 4, True)
        Line(master, "3.2", 10, "5.2", 1, "T")
        ' TOTAL is the running total, 116.15, and T is the marked line, also 116.15. The formula
        ' adds 232.30, giving 348.45.
        Line(master, "3.2", 20, "99998", 0, Nothing, "TOTAL + T")

        Dim messages As List(Of String) = Analyse(master, folder)
        ' Runs after the analysis, so only components that some line uses keep Analyse set. Here
        ' 104 is unused.
        oDSRanalysis.ListBasicComp()

        Assert.Empty(messages)
        Dim dsr = dsEstMaster.DSR
        ' 5.1 gets level 2 because it is used inside a level 1 item.
        Assert.Equal({2S, 1S}, {dsr.FindByItemNum("5.1").AnalysisLev, dsr.FindByItemNum("2.1").AnalysisLev})
        Assert.True(dsr.FindByItemNum("5.1").SubAnalysisItem)
        ' 2.5 x 480 / 10 + 100 = 220; water charges 2.20, CPOH 15% of 222.20; Say to 5 paise.
        Assert.Equal({220D, 2.2D, 222.2D, 33.33D, 255.53D, 255.55D}, Amounts("5.1"))
        Assert.Equal(255.55D, dsr.FindByItemNum("5.1").Rate)
        Dim bm = dsEstMaster.DSR_BM.FindByCompId("5.1")
        Assert.Equal("Rate as per Item Number 5.1", bm.CompDesc)
        Assert.Equal(255.55D, bm.Rate)
        Assert.Equal(CShort(CustomControls.CompTypes.SubAI), bm.CompType)
        ' 2 x 255.55 (marked A, left out of the charges) + 3.3 x 500 + formula Q x 0.1; cost of 10 cum brought to 1.
        Dim lines = dsEstMaster.DSR_RA.Select("ItemNum='2.1' and SlNum < 10000", "SlNum")
        Assert.Equal({511.1D, 1650D, 165D}, lines.Select(Function(r) CDec(r("cAmount"))).ToArray())
        Assert.Equal("A", lines(0)("Mark"))
        Assert.EndsWith("=  1650.00 * 0.1 ", CStr(lines(2)("cDescription")))
        ' 511.1 + 1650 + 165 = 2326.1. Water is 1% of 2326.1 - 511.1 = 18.15, giving 2344.25. CPOH
        ' is 15% of 2344.25 - 511.1 = 274.97, giving 2619.22. Dividing by 10 gives 261.922, and
        ' Say rounds to the nearest 5 paise, 261.90.
        Assert.Equal({2326.1D, 18.15D, 2344.25D, 274.97D, 2619.22D, 261.922D, 261.9D}, Amounts("2.1"))
        Assert.StartsWith("Add Water Charges @ 1% except on A", CStr(Totals("2.1")(1)("cDescription")))
        Assert.Equal("Cost of 10 cum", Totals("2.1")(4)("cDescription"))
        Assert.Equal(261.9D, dsr.FindByItemNum("2.1").Rate)
        ' No charges, cost of 10 for a unit of 1: divided once.
        Assert.Equal({"TOTAL", "Cost of 10 nos", "Per each", "Say"}, Totals("3.1").Select(Function(r) CStr(r("cDescription"))).ToArray())
        ' 2 x 500 = 1000 for 10, divided to 100 per each; Say leaves 100.
        Assert.Equal({1000D, 1000D, 100D, 100D}, Amounts("3.1"))
        Assert.Equal(100D, dsr.FindByItemNum("3.1").Rate)
        ' 100 + 1% + 15% = 116.15, then 116.15 + (116.15 + 116.15).
        Assert.Equal({116.15D, 348.45D}, {dsr.FindByItemNum("5.2").Rate, dsr.FindByItemNum("3.2").Rate})
        ' ListBasicComp: only the components in use stay flagged.
        Assert.Equal({True, True, True, True, False}, {"101", "102", "103", "5.1", "104"}.Select(Function(c) dsEstMaster.DSR_BM.FindByCompId(c).Analyse).ToArray())
    End Sub

    <Fact>
    Public Sub DoAnalysisRebuildsTotalsRowsWhenChargesChangeAndTakesTheUserTotal()
        Dim folder As String = NewFolder()
        Dim master As String = MakeEstimateFiles(folder, "Works")
        Basic(master, "102", 1, 500D)
        Basic(master, "103", 1, 100D)
        Item(master, "1.1", "cum", 1, 1, True)
        Line(master, "1.1", 10, "102", 1)
        ' The user total flag makes the rate the last line's amount.
        Item(master, "1.2", "cum", 1, DBNull.Value, True, userTotal:=True)
        Line(master, "1.2", 10, "102", 1)
        Line(master, "1.2", 20, "103", 2)

        Assert.Empty(Analyse(master, folder))
        ' 500 + 5 (1%) = 505, + 75.75 (15%) = 580.75, divided by 1, and Say leaves 580.75.
        Assert.Equal({500D, 5D, 505D, 75.75D, 580.75D, 580.75D}, Amounts("1.1"))
        ' A user total is the last line's amount, with no charges.
        Assert.Equal({"Cost of 1 cum", "Say"}, Totals("1.2").Select(Function(r) CStr(r("cDescription"))).ToArray())
        ' The rate is the last line's 2 x 100 = 200, not the 700 sum of both lines.
        Assert.Equal(200D, dsEstMaster.DSR.FindByItemNum("1.2").Rate)

        ' A second run with unchanged charges keeps six totals rows and does not add more.
        oDSRanalysis.DoAnalysis()
        Assert.Equal(6, Totals("1.1").Length)
        ' Only the in-memory row changes. The next run rebuilds the totals without charges,
        ' leaving TOTAL, cost and Say.
        dsEstMaster.DSR.FindByItemNum("1.1").WCCPOH = 4
        oDSRanalysis.DoAnalysis()
        Assert.Equal({500D, 500D, 500D}, Amounts("1.1"))
        Assert.Equal(500D, dsEstMaster.DSR.FindByItemNum("1.1").Rate)
    End Sub

    <Fact>
    Public Sub DoAnalysisReportsBadLinesAndPricesTheRest()
        Dim folder As String = NewFolder()
        Dim master As String = MakeEstimateFiles(folder, "Works")
        Basic(master, "102", 1, 500D)
        Basic(master, "105", 1, DBNull.Value)
        ' A formula variable no line is marked with counts as 1.
        Item(master, "1.3", "cum", 1, 4, True)
        Line(master, "1.3", 10, "102", 1)
        ' Z is unmarked and counts as 1, so the formula gives 500 + 1 x 2 = 502 and the item
        ' totals 1002.
        Line(master, "1.3", 20, "99998", 0, Nothing, "TOTAL + Z * 2")
        ' An unknown code adds nothing; a blank basic rate prices at 0.
        Item(master, "1.4", "cum", 1, 4, True)
        Line(master, "1.4", 10, "102", 1)
        ' Code 109 has no DSR_BM row, so it is reported and adds nothing. 105 has a blank rate and
        ' prices at 0, leaving 500.
        Line(master, "1.4", 20, "109", 1)
        Line(master, "1.4", 30, "105", 1)
        ' An nDetCostFor of 0 is reported, and the item gets no totals rows.
        Item(master, "1.5", "cum", 0, 4, True)
        Line(master, "1.5", 10, "102", 1)

        Dim messages As List(Of String) = Analyse(master, folder)

        Assert.Contains("Could not find the variable: Z in Item No. 1.3", messages)
        Assert.Equal(1002D, dsEstMaster.DSR.FindByItemNum("1.3").Rate)
        Assert.Contains("Could not find basic rate for code,1.4,109", messages)
        Assert.Contains("Rate is blank for code 105", messages)
        Assert.Equal(500D, dsEstMaster.DSR.FindByItemNum("1.4").Rate)
        Assert.Contains("nDetails of cost for should not be blank or zero 1.5", messages)
        Assert.Empty(Totals("1.5"))
    End Sub
End Class
