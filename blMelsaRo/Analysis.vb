' Works out a unit rate for each analysed item from its component rows and writes the breakdown
' back into shared DataTables. DoAnalysis walks items from the deepest analysis level up. For each
' item, CalculateCompAmount prices every component from the BM rates or from a formula.
' WriteCompTotal then appends totals, optional water and CPOH charges, per-unit cost and a rounded
' "Say" rate, and UpdateItemRate stores that rate on the item and, for sub-items, as a BM rate
' that parent items read. markAllSubItems and markSubItem set the Analyse flags and AnalysisLev
' values that DoAnalysis selects and orders by. Per-item settings sit in private fields that
' DoAnalysis sets before the helpers read them.
Imports System.Windows.Forms
Imports torriVio
Imports mcCalc

Public Class Analysis
    ''' <summary>
    ''' Items to analyse. DoAnalysis reads Analyse, IsRateItem, AnalysisLev and the per-item
    ''' settings from it and writes Rate back.
    ''' </summary>
    Public itemsTable As DataTable
    ''' <summary>
    ''' RA rows for one item are split by SlNum: below 10000 are components, above 10000 are the
    ''' totals rows written by WriteCompTotal.
    ''' </summary>
    Public RATable As DataTable
    ''' <summary>
    ''' Rates looked up by CompId. UpdateItemRate adds or updates rows here for items used inside
    ''' other items.
    ''' </summary>
    Public BMTable As DataTable
    Public fullDescTable As DataTable

    Public omcCalc As New mcCalc
    ''' <summary>
    ''' Column names used for the rate and amount of each RA row. Being public fields, they can be
    ''' changed to read and write other columns.
    ''' </summary>
    Public RArateCol As String = "cRate"
    Public RAamountCol As String = "cAmount"
    ''' <summary>
    ''' Letters EvalFormula treats as variables. "A" is not among them because it is the
    ''' charge-exempt mark in the Mark column.
    ''' </summary>
    Private VarList() As String = {"P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}

    ''' <summary>
    ''' Per-item settings: DoAnalysis sets them for each item before CalculateCompAmount and
    ''' WriteCompTotal read them.
    ''' </summary>
    Private nDecForRate As Integer
    Private isProgTotal As Boolean
    Private WCCPOH As WCCPOHenum

    Public Property ItemsTableProperty() As DataTable
        Get
            Return itemsTable
        End Get
        Set(ByVal value As DataTable)
            itemsTable = value
        End Set
    End Property
    Public Property RATableProperty() As DataTable
        Get
            Return RATable
        End Get
        Set(ByVal value As DataTable)
            RATable = value
        End Set
    End Property
    Public Property BMTableProperty() As DataTable
        Get
            Return BMTable
        End Get
        Set(ByVal value As DataTable)
            BMTable = value
        End Set
    End Property

    Public Property FullDescTableProperty() As DataTable
        Get
            Return fullDescTable
        End Get
        Set(ByVal value As DataTable)
            fullDescTable = value
        End Set
    End Property
    Public Sub DoAnalysis()
        '31 dec 2009
        Dim drItem As DataRow, drComp As DataRow
        Dim strItemNum As String
        Dim tdrItems As DataRow()
        Dim tdrComps As DataRow()
        Dim dTotal As Decimal
        'cTotal contains copy of dTotal which has totals to be shown , dTotal is modified in item levvel
        Dim cTotal, cATotal, cBTotal, cCtotal As Decimal

        ' Deepest items come first (AnalysisLev descending), so a sub-item's rate is stored in
        ' BMTable by UpdateItemRate before any parent that uses it is priced.
        tdrItems = itemsTable.Select("Analyse=true and IsRateItem=true", "AnalysisLev Desc", DataViewRowState.CurrentRows)
        For Each drItem In tdrItems
            strItemNum = drItem("ItemNum")
            CreateFullDesc(strItemNum, drItem("SortBy"))
            ' Only component rows (SlNum below 10000) are priced, in SlNum order. That order
            ' matters because a formula row sees only the running total of the rows before it.
            tdrComps = RATable.Select("ItemNum='" & strItemNum & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)

            ' A blank or false UserTotal selects the program total, with TOTAL and charge rows.
            ' Otherwise the item's total is taken from its last component.
            If drItem("UserTotal") Is System.DBNull.Value OrElse drItem("UserTotal") = False Then
                isProgTotal = True
            Else
                isProgTotal = False
            End If

            ' NDecimal sets the places the per-unit rate is rounded to before the 5-paise
            ' rounding; blank means 2.
            If drItem("NDecimal") Is System.DBNull.Value Then
                nDecForRate = 2
            Else
                nDecForRate = drItem("NDecimal")
            End If

            ' A blank code gives WCCPOHenum.WCCPOH. WriteCompTotal only tells NOWCCPOH, which
            ' drops both charge rows, apart from the other three modes.
            If drItem("WCCPOH") Is System.DBNull.Value Then
                WCCPOH = WCCPOHenum.WCCPOH
            Else
                Select Case drItem("WCCPOH")
                    Case 1
                        WCCPOH = WCCPOHenum.WCCPOH
                    Case 2
                        WCCPOH = WCCPOHenum.WC
                    Case 3
                        WCCPOH = WCCPOHenum.CPOH
                    Case 4
                        WCCPOH = WCCPOHenum.NOWCCPOH
                End Select
            End If

            ' Items with no component rows are skipped, so their totals rows and Rate stay as they
            ' were.
            If tdrComps.Length > 0 Then
                cTotal = 0
                cATotal = 0
                cBTotal = 0
                cCtotal = 0

                For Each drComp In tdrComps
                    ' Arguments line up with CalculateCompAmount's ByRef tcAmount, dTotal and
                    ' dAtotal. dTotal here receives each component's own amount, cTotal the
                    ' running total and cATotal the part marked A.
                    CalculateCompAmount(strItemNum, drComp, dTotal, cTotal, cATotal)
                Next

                If isProgTotal Then
                    WriteCompTotal(drItem, cTotal, cATotal, cBTotal, cCtotal, isProgTotal)
                Else
                    ' With a user total, the item total is the amount of the last component
                    ' priced. For example, components 400 and 600 followed by a formula row TOTAL
                    ' * 1.1 give a formula amount of 1100, so cTotal becomes 1100 rather than the
                    ' running 2100.
                    cTotal = dTotal
                    WriteCompTotal(drItem, cTotal, 0, 0, 0, isProgTotal)
                End If
                ' cTotal was passed ByRef, so after WriteCompTotal it holds the rounded Say rate,
                ' unless that method left early on missing item data.
                UpdateItemRate(drItem, cTotal)
            End If
        Next

    End Sub

    Public Sub CreateFullDesc(ByVal pItemNum As String, ByVal pSortBy As String)
        Dim drfull As DataRow
        Dim tdrfull As DataRow()
        Dim strCmp() As String
        Dim nCount As Integer

        ' A full-description row is built once per item; an existing row is left untouched even if
        ' the components change.
        tdrfull = fullDescTable.Select("ItemNum='" & pItemNum & "'", "", DataViewRowState.CurrentRows)
        If tdrfull.Length = 0 Then
            strCmp = GlobalValues.oEstimateCalc.GetItemComponents(pItemNum)
            If strCmp.Length > 0 Then
                drfull = fullDescTable.NewRow
                drfull("ItemNum") = pItemNum
                drfull("SortBy") = pSortBy
                For nCount = 0 To strCmp.Length - 1
                    ' Component numbers go into columns ItemNum1, ItemNum2 and so on, so
                    ' fullDescTable needs one such column per component returned.
                    drfull("ItemNum" & (nCount + 1)) = strCmp(nCount)
                Next
                fullDescTable.Rows.Add(drfull)
            Else
                MessageBox.Show("Could not find item comp to addfulldesc")
            End If
        End If
    End Sub
    '30 Dec 2009 , 9 Jan 2010
    Private Sub WriteCompTotal(ByVal drItem As DataRow, ByRef dTotal As Decimal, ByRef dATotal As Decimal, ByRef dBTotal As Decimal, ByRef dCTotal As Decimal, ByVal pIsProgTotal As Boolean)
        ' Fills the item's totals rows in this order: TOTAL, water charge, TOTAL and CPOH (program
        ' total only), cost for nDetCostFor units, cost per unit, and Say. dTotal is ByRef and
        ' ends as the rounded rate.
        Dim tdrComp As DataRow(), ntdrIndex As Integer
        Dim ttdrIndex As Integer
        Dim strItemNum As String = drItem("ItemNum")
        Dim strAmtWord As String
        Dim decWC As Decimal

        ' GetTotalsRows also renumbers the existing rows 10010, 10020 and so on, so the index into
        ' tdrComp matches their order.
        tdrComp = GetTotalsRows(strItemNum)

        'modify reset logic here to check Number of rows remaining when number of components of an item changes
        If drItem("nDetCostFor") Is System.DBNull.Value OrElse drItem("nDetCostFor") = 0 Then
            MessageBox.Show("nDetails of cost for should not be blank or zero " & strItemNum)
            Exit Sub
        End If
        Dim bReset As Boolean = False
        Dim ntdrChk As Integer
        ' The expected number of totals rows is 6 for TOTAL, water, TOTAL, CPOH, unit cost and
        ' Say. It is 3 when no charges apply (mode NOWCCPOH, or everything marked A, which makes
        ' both charges zero), and 2 with a user total.
        If pIsProgTotal Then
            If WCCPOH = WCCPOHenum.NOWCCPOH Or dTotal = dATotal Then
                ntdrChk = 3
            Else
                ntdrChk = 6
            End If
        Else
            ntdrChk = 2
        End If
        'Added on 9 Jan 2010
        If drItem("UnitMod") Is System.DBNull.Value Then
            MessageBox.Show("UnitMod should not be blank ItemNumber " & strItemNum)
            Exit Sub
        End If
        ' One extra row is needed for the cost of nDetCostFor units when that differs from
        ' UnitMod.
        If drItem("nDetCostFor") <> drItem("UnitMod") Then
            ntdrChk += 1
        End If

        ' Any row count other than the expected one throws away all totals rows and creates
        ' exactly ntdrChk fresh ones, since CreateTotalsRows makes nRows plus one rows.
        If tdrComp.Length <> ntdrChk Then bReset = True
        If bReset Then
            For ttdrIndex = 0 To tdrComp.Length - 1
                tdrComp(ttdrIndex).Delete()
            Next
        End If
        If bReset OrElse tdrComp.Length = 0 Then
            tdrComp = CreateTotalsRows(strItemNum, ntdrChk - 1)
        End If
        ntdrIndex = 0
        If pIsProgTotal Then
            tdrComp(ntdrIndex).Item(RAamountCol) = dTotal
            tdrComp(ntdrIndex).Item("cDescription") = "TOTAL"
            ntdrIndex += 1

            If WCCPOH <> WCCPOHenum.NOWCCPOH Then
                'we need to add water charges @1% and also CP and OH @15% here
                'changed on 9 Jan 2010
                decWC = Math.Round(CDec(dTotal - dATotal) * 0.01, 2)
                If decWC <> 0 Then
                    strAmtWord = "Add Water Charges @ 1% "
                    ' The "except on A" wording appears only when some amount is marked A.
                    If dATotal <> 0 Then strAmtWord = strAmtWord + "except on A i.e on (" + Format((dTotal), "#,##,##,##,##0.00") + " - " + Format(dATotal, "#,##,##,##,##0.00") + " =) " + Format((dTotal - dATotal), "#,##,##,##,##0.00")
                    tdrComp(ntdrIndex).Item("cDescription") = strAmtWord
                    tdrComp(ntdrIndex).Item(RAamountCol) = decWC

                    dTotal += decWC

                    tdrComp(ntdrIndex + 1).Item("cDescription") = "TOTAL"
                    tdrComp(ntdrIndex + 1).Item(RAamountCol) = dTotal
                    ntdrIndex += 2
                End If

                ' CPOH is taken on the total after water is added, still less the A part.
                ' Continuing the example: round((1008.00 - 200.00) * 0.15, 2) = 121.20, giving
                ' 1129.20.
                Dim dCPOH As Decimal = Math.Round(CDec(dTotal - dATotal) * 0.15, 2)
                If dCPOH <> 0 Then
                    strAmtWord = "Add CPOH @ 15% "
                    If dATotal <> 0 Then strAmtWord = strAmtWord + "except on A i.e on (" + Format((dTotal), "#,##,##,##,##0.00") + " - " + Format(dATotal, "#,##,##,##,##0.00") + " =) " + Format((dTotal - dATotal), "#,##,##,##,##0.00")
                    tdrComp(ntdrIndex).Item("cDescription") = strAmtWord
                    tdrComp(ntdrIndex).Item(RAamountCol) = dCPOH

                    dTotal += dCPOH
                    ntdrIndex += 1

                End If
            End If
        Else
            ntdrIndex = 0
        End If

        If drItem("nDetCostFor") <> drItem("UnitMod") Then
            ' A blank CostFor is filled in on the item row itself, as the count followed by "nos"
            ' for unit "each", or by the item's unit otherwise.
            If drItem("CostFor") Is System.DBNull.Value OrElse drItem("CostFor") = String.Empty Then
                If drItem("Unit") = "each" Then
                    drItem("CostFor") = drItem("nDetCostFor") & " nos"
                Else
                    drItem("CostFor") = drItem("nDetCostFor") & " " & drItem("Unit")
                End If
            End If
            ' The analysis may cover nDetCostFor units while the rate is quoted per UnitMod. In
            ' that case this row shows the whole amount and dTotal becomes the per-unit figure,
            ' e.g. 1129.20 for 10 units gives 112.92.
            tdrComp(ntdrIndex).Item("cDescription") = "Cost of " & drItem("CostFor")
            tdrComp(ntdrIndex).Item(RAamountCol) = dTotal
            dTotal = dTotal / drItem("nDetCostFor")
            ntdrIndex += 1
        End If

        Dim drUnit As DataRow
        If drItem("Unit") Is System.DBNull.Value Then
            MessageBox.Show("Unit cannot be blank")
            drUnit = Nothing
        Else
            ' The unit lookup can supply a CostOfPrefix to word the per-unit row. Without one, the
            ' row reads "Cost of" followed by UnitMod and Unit.
            drUnit = GlobalValues.dsEstMaster.LKunit.FindByUnit(drItem("Unit"))
        End If

        If Not drUnit Is Nothing AndAlso drUnit("CostOfPrefix") Is System.DBNull.Value = False Then
            tdrComp(ntdrIndex).Item("cDescription") = drUnit("CostOfPrefix") & " " & drItem("Unit")
            tdrComp(ntdrIndex).Item(RAamountCol) = dTotal
        Else
            tdrComp(ntdrIndex).Item("cDescription") = "Cost of " & drItem("UnitMod") & " " & drItem("Unit")
            tdrComp(ntdrIndex).Item(RAamountCol) = dTotal
        End If
        ntdrIndex += 1

        ' Rounds first to NDecimal places, then to the nearest 5 paise via Round5ps. The Say row
        ' gets SlNum 10100, which GetTotalsRows brings back in sequence on the next run.
        dTotal = Math.Round(dTotal, nDecForRate)
        tdrComp(ntdrIndex).Item("cDescription") = "Say"
        tdrComp(ntdrIndex).Item("SlNum") = 10100
        dTotal = Round5ps(dTotal)
        tdrComp(ntdrIndex).Item(RAamountCol) = Round5ps(dTotal)
    End Sub

    ''' <summary>
    ''' Prices one component row as quantity times rate divided by nUnit, rounded to 2 places; e.g.
    ''' 2.5 at 400.00 per 10 units gives 100.00. The amount is returned in tcAmount and added to the
    ''' running dTotal. It is also added to dAtotal for sub-items whose mode is not NOWCCPOH.
    ''' </summary>
    Private Sub CalculateCompAmount(ByVal pItemNum As String, ByVal pdrComp As DataRow, ByRef tcAmount As Decimal, ByRef dTotal As Decimal, ByRef dAtotal As Decimal)
        Dim tdrBasic As DataRow()
        Dim strCompId As String
        Dim drMaster, drAmountCompRow As DataRow
        Dim decEmpRate As Decimal
        Dim nCompNum, decQty As Double
        Dim dType As WCCPOHenum
        Dim strMark As String

        ' Rows already deleted or detached contribute nothing.
        If pdrComp.RowState = DataRowState.Deleted Or pdrComp.RowState = DataRowState.Detached Then
            Exit Sub
        End If
        strCompId = pdrComp("CompId")
        ' The amount and rate go to the row returned by getCompAmountRow, which here is the
        ' component row itself.
        drAmountCompRow = getCompAmountRow(pdrComp)
        ' Codes longer than four characters that start with 999 are special: only 99998, a formula
        ' row, is evaluated, and the others add nothing.
        If strCompId.Length > 4 AndAlso strCompId.StartsWith("999") Then
            Select Case strCompId
                Case "99998"
                    EvalFormula(pItemNum, drAmountCompRow, tcAmount, dTotal, dAtotal)
            End Select
        Else
            ' When several BM rows share the CompId, the first in cSortBy order gives the rate,
            ' nUnit and unit description.
            tdrBasic = BMTable.Select("CompId='" & strCompId & "'", "cSortBy", DataViewRowState.CurrentRows)
            If tdrBasic.Length > 0 Then
                decEmpRate = getBasicRate(tdrBasic(0))
                pdrComp("nUnit") = tdrBasic(0)("nUnit")
                pdrComp("UnitDes") = tdrBasic(0)("UnitDesc")
                ' Code 9999 is priced from BMTable like any other but keeps its own description.
                If strCompId <> "9999" Then
                    drAmountCompRow("cDescription") = tdrBasic(0)("CompDesc")

                End If
                decQty = CDbl(pdrComp("cQuantity"))

                drAmountCompRow(RArateCol) = decEmpRate
                nCompNum = CDbl(pdrComp("nUnit"))
                tcAmount = Math.Round(CDbl(decQty * decEmpRate / nCompNum), 2)
                drAmountCompRow(RAamountCol) = tcAmount
                dTotal += tcAmount
                ' A dot in CompId marks a sub-item, the same rule markSubItem uses.
                If strCompId.Contains(".") Then
                    drMaster = GlobalValues.dsEstMaster.DSR.FindByItemNum(strCompId)
                    If Not drMaster Is Nothing Then
                        pdrComp("SubAnalysisItem") = drMaster("SubAnalysisItem")
                        ' A blank WCCPOH means both charges apply, as in the item's own analysis.
                        dType = If(drMaster("WCCPOH") Is System.DBNull.Value, WCCPOHenum.WCCPOH, CInt(drMaster("WCCPOH")))
                    End If
                    strMark = Convert.ToString(pdrComp("Mark"))
                    ' Mark holds flag letters, where A means the amount is exempt from water and
                    ' CPOH. Sub-items in NOWCCPOH mode lose the A. Other sub-items count towards
                    ' dAtotal and carry A under a program total, but lose it under a user total.
                    Select Case dType
                        Case WCCPOHenum.NOWCCPOH
                            If strMark.Contains("A") Then
                                pdrComp("Mark") = strMark.Replace("A", "")
                            End If
                        Case Else
                            dAtotal += tcAmount
                            If pdrComp("Mark") Is System.DBNull.Value Then
                                If isProgTotal Then
                                    pdrComp("Mark") = "A"
                                End If
                            ElseIf isProgTotal Then
                                If Not strMark.Contains("A") Then
                                    pdrComp("Mark") = "A" & pdrComp("Mark")
                                End If
                            ElseIf strMark.Contains("A") Then
                                pdrComp("Mark") = strMark.Replace("A", "")
                            End If
                    End Select
                End If
            Else
                MessageBox.Show("Could not find basic rate for code," & pItemNum & "," & strCompId)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evaluates the formula held in the row's cDescription. Only the text before any "=" is used,
    ''' so the description written back (formula, then "=", then the substituted figures) can be
    ''' evaluated again on the next run. Variables P to Z must stand as separate words between
    ''' spaces.
    ''' </summary>
    Private Sub EvalFormula(ByVal pItemNum As String, ByVal pdrCompAmt As DataRow, ByRef tcAmount As Decimal, ByRef dTotal As Decimal, ByRef dAtotal As Decimal)
        Dim tdrFindVar As DataRow()
        Dim strFormula As String = pdrCompAmt("cDescription")
        Dim nCount As Integer
        strFormula = strFormula.ToUpper
        nCount = strFormula.IndexOf("="c)
        Dim strTemp As String
        If nCount > -1 Then
            strTemp = " " & strFormula.Substring(0, nCount).Trim & " "

        Else
            strTemp = " " & strFormula.Trim & " "
        End If
        Dim strFinal As String = strTemp
        Dim nvarCount, nsubCount As Integer
        Dim strSubTemp As String
        Dim vartotal As Double
        ' Each variable becomes the sum of the amounts of this item's RA rows whose Mark contains
        ' that letter. For example, P on rows of 100.00 and 50.00 turns P * 0.1 into (100.00 +
        ' 50.00) * 0.1, which evaluates to 15.
        For nvarCount = 0 To VarList.Length - 1
            If strTemp.Contains(" " & VarList(nvarCount) & " ") Then
                strSubTemp = ""
                tdrFindVar = RATable.Select("ItemNum = '" & pItemNum & "' and Mark like '%" & VarList(nvarCount) & "%'", "SlNum", DataViewRowState.CurrentRows)
                If tdrFindVar.Length > 0 Then
                    For nsubCount = 0 To tdrFindVar.Length - 1
                        ' A row with a blank amount, or a variable no row is marked with, is taken
                        ' as 1 after a message.
                        If tdrFindVar(nsubCount)(RAamountCol) Is System.DBNull.Value Then
                            MessageBox.Show("Value not available for the variable: " & VarList(nvarCount))
                            vartotal = 1
                        Else
                            vartotal = tdrFindVar(nsubCount)(RAamountCol)
                        End If

                        strSubTemp += Format(vartotal, "#########0.00") & " + "
                    Next
                    If tdrFindVar.Length > 1 Then
                        strSubTemp = "(" & strSubTemp.Substring(0, strSubTemp.Length - 3) & ")"
                    Else
                        strSubTemp = strSubTemp.Substring(0, strSubTemp.Length - 3)
                    End If
                Else
                    MessageBox.Show("Could not find the variable: " & VarList(nvarCount) & " in Item No. " & pItemNum)
                    vartotal = 1
                    strSubTemp = Format(vartotal, "#########0.00")
                End If
                strFinal = strFinal.Replace(" " & VarList(nvarCount) & " ", " " & strSubTemp & " ")
            End If
        Next
        ' TOTAL stands for the running total of the components priced before this row, in SlNum
        ' order.
        If strFinal.Contains("TOTAL") Then
            strFinal = strFinal.Replace("TOTAL", Format(dTotal, "#########0.00"))
        End If

        ' The figures were written with no group separators, so the expression handed to omcCalc
        ' holds plain numbers.
        tcAmount = CDec(omcCalc.evaluate(strFinal))
        pdrCompAmt("cDescription") = strTemp & " = " & strFinal
        pdrCompAmt(RAamountCol) = tcAmount
        dTotal += tcAmount
    End Sub

    ''' <summary>
    ''' Writes the rate onto the item. Items with AnalysisLev above 1 are components of other items,
    ''' so their rate is also stored in BMTable under a CompId equal to the item number. The first
    ''' matching row is updated; if none exists, a row with nUnit 1 is added for CalculateCompAmount
    ''' to read when pricing parents.
    ''' </summary>
    Protected Overridable Sub UpdateItemRate(ByVal pdrItem As DataRow, ByVal dTotal As Decimal)
        pdrItem("Rate") = dTotal
        Dim tdrBM As DataRow()
        Dim drNewBM As DataRow
        If pdrItem("AnalysisLev") Is System.DBNull.Value = False AndAlso pdrItem("AnalysisLev") > 1 Then
            Dim strItemNum As String = pdrItem("ItemNum")
            'add or modify BM rate here..
            tdrBM = BMTable.Select("CompId='" & strItemNum & "'", "cSortBy", DataViewRowState.CurrentRows)
            If tdrBM.Length > 0 Then
                tdrBM(0)("Rate") = dTotal
            Else
                drNewBM = BMTable.NewRow
                drNewBM("CompId") = strItemNum
                drNewBM("cSortBy") = GlobalValues.oMasterDB.GetCompIdSortBy(strItemNum)
                drNewBM("CompDesc") = "Rate as per Item Number " & strItemNum
                drNewBM("nUnit") = 1
                drNewBM("UnitDesc") = pdrItem("Unit")
                drNewBM("Rate") = dTotal
                drNewBM("Analyse") = True
                drNewBM("CompType") = CustomControls.CompTypes.SubAI
                drNewBM("ItemTyp") = pdrItem("ItemTyp")
                BMTable.Rows.Add(drNewBM)
            End If
        End If

    End Sub

    ''' <summary>
    ''' A blank Rate is reported and priced as 0, so the component still adds an amount, of zero.
    ''' </summary>
    Protected Overridable Function getBasicRate(ByVal pdrBasicComp As DataRow) As Decimal
        Dim empRate As Decimal

        If pdrBasicComp("Rate") Is System.DBNull.Value Then
            MessageBox.Show("Rate is blank for code " & pdrBasicComp("CompId"))
            getBasicRate = 0
        Else
            empRate = CDec(pdrBasicComp("Rate"))
            getBasicRate = empRate
        End If

    End Function

    Protected Overridable Function getCompAmountRow(ByVal pdrComp As DataRow) As DataRow
        getCompAmountRow = pdrComp

    End Function

    ''' <summary>
    ''' Totals rows are those with SlNum above 10000. Each is renumbered to 10000 plus ten times its
    ''' position (10010, 10020 and so on), which also brings the Say row's 10100 back in sequence.
    ''' </summary>
    Protected Overridable Function GetTotalsRows(ByVal pItemNum As String) As DataRow()
        Dim tdrComp As DataRow()
        Dim nCount As Integer
        tdrComp = RATable.Select("ItemNum='" & pItemNum & "' and SlNum > 10000", "SlNum", DataViewRowState.CurrentRows)
        For nCount = 0 To tdrComp.Length - 1
            tdrComp(nCount).Item("SlNum") = 10000 + ((nCount + 1) * 10)
        Next
        GetTotalsRows = tdrComp
    End Function

    ''' <summary>
    ''' Adds nRows plus one blank totals rows with new GUID ItemIds and zero amounts, then returns
    ''' all current totals rows via GetTotalsRows. WriteCompTotal deletes the old rows first, so the
    ''' result holds only the new ones.
    ''' </summary>
    Protected Overridable Function CreateTotalsRows(ByVal pItemNum As String, ByVal nRows As Integer) As DataRow()
        'nCount starts from 0 to nRows
        Dim drNew As DataRow
        Dim tdrComp As DataRow()
        For nCount As Integer = 0 To nRows
            drNew = RATable.NewRow()
            drNew("ItemId") = Guid.NewGuid().ToString
            drNew("ItemNum") = pItemNum
            drNew("cSortBy") = GlobalValues.oMasterDB.GetSortBy(pItemNum)
            drNew("SlNum") = 10000 + ((nCount + 1) * 10)
            drNew(RAamountCol) = 0
            RATable.Rows.Add(drNew)
        Next
        tdrComp = GetTotalsRows(pItemNum)
        CreateTotalsRows = tdrComp
    End Function

    ''' <summary>
    ''' Rounds to 2 places, then moves the last paise digit to 0, 5 or the next ten: 1 and 2 go down
    ''' to 0, 3 to 7 become 5, and 8 and 9 go up. E.g. 112.92 gives 112.90, 112.93 gives 112.95, and
    ''' 112.98 gives 113.00.
    ''' </summary>
    Private Function Round5ps(ByVal Amount As Decimal) As Decimal
        Dim lastDigit As Integer
        Dim tAmount As Decimal

        'rounds of the Amount to 2 decimal places

        Amount = Math.Round(Amount, 2)
        'get 3 rd & 4th Decimal figure of Amount, ie 2nd decimal (paise) figure.
        tAmount = Amount * 100
        ' tAmount is whole paise here, so Mod 10 gives the last paise digit.
        lastDigit = tAmount Mod 10
        If lastDigit = 0 Or lastDigit = 5 Then
            Round5ps = Amount
        Else
            If lastDigit < 3 Then
                ' Integer division by 10 drops the last digit, and dividing by 10 again gives
                ' rupees to one decimal, e.g. 11292 to 1129 to 112.9.
                tAmount = CDec(tAmount \ 10) / 10
                Round5ps = tAmount
            End If
            If lastDigit > 2 And lastDigit < 8 Then
                ' Keeps the tens of paise and adds 5, e.g. 11293 to 11295, shown as 112.95.
                tAmount = CDec(CLng(tAmount \ 10) * 10 + 5) / 100
                Round5ps = tAmount
            End If
            If lastDigit > 7 Then
                tAmount = CDec(CLng(tAmount \ 10) * 10 + 10) / 100
                Round5ps = tAmount
            End If
        End If
    End Function

    Public Sub markAllSubItems()
        markAllSubItems(True)
    End Sub

    ''' <summary>
    ''' Resets every analysed rate item to level 1 and clears SubAnalysisItem, then walks their
    ''' components down to set levels on sub-items. inMaster picks the master schedule tables or the
    ''' current estimate's NS tables.
    ''' </summary>
    Public Sub markAllSubItems(ByVal inMaster As Boolean)
        Dim drItem, drItemSon As DataRow
        Dim tdrItems As DataRow()
        If inMaster Then
            tdrItems = GlobalValues.dsEstMaster.DSR.Select("Analyse=true and IsRateItem = true", "SortBy", DataViewRowState.CurrentRows)
        Else
            tdrItems = GlobalValues.dsCurrEst.NSitems.Select("Analyse=true and IsRateItem = true", "SortBy", DataViewRowState.CurrentRows)
        End If
        For Each drItem In tdrItems
            drItem("AnalysisLev") = 1
            drItem("SubAnalysisItem") = False
        Next
        For Each drItemSon In tdrItems
            'all items sent here will be flagged as analyse
            markSubItem(drItemSon, 1, inMaster)
        Next

    End Sub

    ''' <summary>
    ''' Recursively flags each dotted sub-item among the item's components as analysed and raises
    ''' its AnalysisLev to at least one more than its parent's, keeping the deepest level seen. E.g.
    ''' if A uses B and C, and B also uses C, then A is 1, B is 2, and C goes first to 2 and then to
    ''' 3.
    ''' </summary>
    Public Sub markSubItem(ByVal pdRow As DataRow, ByVal paLev As Integer, ByVal inMaster As Boolean)
        Dim tdrComps As DataRow()
        Dim drAnSon As DataRow
        Dim strSon As String
        Dim strItemNum As String = pdRow("ItemNum")

        If inMaster Then
            tdrComps = GlobalValues.dsEstMaster.DSR_RA.Select("ItemNum='" & strItemNum & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
        Else
            tdrComps = GlobalValues.dsCurrEst.NS_RA.Select("ItemNum='" & strItemNum & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
        End If
        Dim drComp As DataRow
        For Each drComp In tdrComps
            If drComp("CompId") Is System.DBNull.Value Then
                MessageBox.Show("Cannot work with Null compid")
                Continue For
            Else
                strSon = drComp("CompId")
            End If
            If strSon.Contains(".") = False Then
                ' its a basic component
                Continue For
            End If
            If inMaster Then
                drAnSon = GlobalValues.dsEstMaster.DSR.FindByItemNum(strSon)
            Else
                drAnSon = GlobalValues.dsCurrEst.NSitems.FindByItemNum(strSon)
            End If
            If drAnSon Is Nothing Then
                MessageBox.Show("Could not find sub item " & strSon & " Estimates modified Schedule, NS list or in Master Schedule")
            Else
                ' SubAnalysisItem is set only for items not already analysed, so a top-level
                ' analysed item stays unflagged even when another item uses it.
                If drAnSon("Analyse") Is System.DBNull.Value OrElse drAnSon("Analyse") = False Then
                    drAnSon("SubAnalysisItem") = True
                End If
                drAnSon("Analyse") = True
                If drAnSon("AnalysisLev") Is System.DBNull.Value OrElse drAnSon("AnalysisLev") < paLev + 1 Then
                    drAnSon("AnalysisLev") = paLev + 1
                End If
                markSubItem(drAnSon, paLev + 1, inMaster)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Climbs from an item to every master item that lists it as a component, recursively. It
    ''' throws an Exception whose message is the number of the first ancestor found with Analyse
    ''' true and AnalysisLev below 50; otherwise it returns normally.
    ''' </summary>
    Public Sub CheckInParentItems(ByVal pdRow As DataRow, ByVal paLev As Integer)
        Dim tdrComps As DataRow()
        Dim drItem As DataRow
        Dim strItemNum As String = pdRow("ItemNum")

        tdrComps = GlobalValues.dsEstMaster.DSR_RA.Select("CompId='" & strItemNum & "' and SlNum < 10000", "cSortBy, SlNum", DataViewRowState.CurrentRows)
        Dim drComp As DataRow
        For Each drComp In tdrComps
            If drComp("ItemNum") Is System.DBNull.Value Then
                MessageBox.Show("Cannot work with Null Item Number")
                Continue For
            Else
                strItemNum = drComp("ItemNum")
                drItem = GlobalValues.dsEstMaster.DSR.FindByItemNum(strItemNum)
                If drItem Is Nothing Then
                    MessageBox.Show("Could not find item " & strItemNum & " in Master Schedule")
                Else
                    If drItem("Analyse") Is System.DBNull.Value = False AndAlso drItem("AnalysisLev") Is System.DBNull.Value = False Then
                        If drItem("Analyse") = True AndAlso drItem("AnalysisLev") < 50 Then
                            Throw New Exception(strItemNum)
                        End If
                    End If
                    Try
                        CheckInParentItems(drItem, paLev - 1)
                    Catch ex As Exception
                        Throw ex
                    End Try

                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clears Analyse, AnalysisLev and SubAnalysisItem on every row of the given item table, with
    ''' GlobalValues.blnCalculating held True while the rows change.
    ''' </summary>
    Public Sub ClearAnalyseAnalysisLev(ByVal pItemTable As DataTable)
        GlobalValues.blnCalculating = True
        Dim drArray As DataRow() = pItemTable.Select("Analyse=true")
        Dim drItem As DataRow
        For Each drItem In drArray
            drItem("Analyse") = False
        Next

        drArray = pItemTable.Select("AnalysisLev > 0")
        Dim drItemLev As DataRow
        For Each drItemLev In drArray
            drItemLev("AnalysisLev") = System.DBNull.Value
        Next

        drArray = pItemTable.Select("SubAnalysisItem = true")
        Dim drItemS As DataRow
        For Each drItemS In drArray
            drItemS("SubAnalysisItem") = False
        Next
        GlobalValues.blnCalculating = False
    End Sub

    Public Overridable Sub ListBasicComp()
        ListBasicComp(True)
    End Sub

    ''' <summary>
    ''' Marks as Analyse exactly those BM rows whose CompId is used by a component row (SlNum below
    ''' 10000) of an analysed item. All flags are cleared first, then set again per component.
    ''' fromMaster picks the master or the current estimate tables.
    ''' </summary>
    Public Overridable Sub ListBasicComp(ByVal fromMaster As Boolean)
        Dim tdrCompItems As DataRow()
        Dim tdrBM As DataRow()
        Dim strCompId As String
        Dim strItemNum As String
        Dim drBM As DataRow
        Dim drItem As DataRow
        Dim drComp As DataRow

        If fromMaster Then
            tdrBM = GlobalValues.dsEstMaster.DSR_BM.Select("Analyse=true", "", DataViewRowState.CurrentRows)
        Else
            tdrBM = GlobalValues.dsCurrEst.NS_BM.Select("Analyse=true", "", DataViewRowState.CurrentRows)
        End If
        For Each drBM In tdrBM
            'clear  analysis here
            drBM("Analyse") = False
        Next

        If fromMaster Then
            tdrCompItems = GlobalValues.dsEstMaster.DSR.Select("Analyse=true", "AnalysisLev Desc", DataViewRowState.CurrentRows)
        Else
            tdrCompItems = GlobalValues.dsCurrEst.NSitems.Select("Analyse=true", "AnalysisLev Desc", DataViewRowState.CurrentRows)
        End If
        For Each drItem In tdrCompItems
            strItemNum = drItem("ItemNum")
            Dim tdrComps As DataRow()
            If fromMaster Then
                tdrComps = GlobalValues.dsEstMaster.DSR_RA.Select("ItemNum='" & strItemNum & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
            Else
                tdrComps = GlobalValues.dsCurrEst.NS_RA.Select("ItemNum='" & strItemNum & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
            End If
            For Each drComp In tdrComps
                strCompId = drComp("CompId")
                If fromMaster Then
                    drBM = GlobalValues.dsEstMaster.DSR_BM.FindByCompId(strCompId)
                Else
                    drBM = GlobalValues.dsCurrEst.NS_BM.FindByCompId(strCompId)
                End If
                If drBM Is Nothing = False Then
                    If drBM("Analyse") Is System.DBNull.Value OrElse drBM("Analyse") = False Then
                        drBM("Analyse") = True
                    End If
                End If
            Next
        Next
    End Sub

End Class
