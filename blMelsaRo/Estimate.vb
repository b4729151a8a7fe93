' Keeps an estimate in step with a master schedule of rates, working on two shared datasets:
' dsEstMaster holds the master items and dsCurrEst holds the open estimate. OpenAndFillEstimate
' points the connection managers at the files and fills both datasets. CopyItems then imports the
' master rows the user ticked, and RenumberItems and RenumberSubHeadNo give the estimate its own
' numbering. EstTotals, CalPercetageofEC and the tender methods recompute amounts, shares, totals
' and tender ranks, and UpdateJustPer ties justified amounts and the three lowest tenders into the
' totals row. The analysis methods copy rate-analysis rows from the master and expand them into
' basic material and labour quantities, with the shared blnCalculating flag raised while several
' of these calculations run.
Imports System.IO
Imports System.Windows.Forms
Imports torriVio
Imports DevExpress.XtraEditors
Imports CustomControls

Public Class Estimate

    Public currentNSplaceDateID As String
    Public currentNSplace As String
    Public currentNSDate As Date

#Region "Items Select form"
    ''' <summary>
    ''' Imports every master row flagged IncludeInEst into the estimate's Items table, adding any
    ''' subhead the estimate lacks. It returns False when the user cancels the overwrite prompt, and
    ''' also when the estimate is locked, because Exit Function leaves the default False. On success
    ''' it renumbers the items and moves the master rows' flags from IncludeInEst to inEstimate.
    ''' </summary>
    Public Function CopyItems(ByVal NSitems As Boolean) As Boolean
        If oEstimateOptions.isEstimateLocked Then
            MessageBox.Show("Estimate is locked." + vbCrLf + "Items cannot be copied to estimate", "MelsaRo")
            Exit Function
        End If
        blnCalculating = True

        Dim tSubHeadTable As EstMasterDataSet.SubHeadsDataTable
        Dim tSubHeadTableCE As CurrentEstDataSet.SubHeadsDataTable
        tSubHeadTableCE = dsCurrEst.SubHeads

        tSubHeadTable = dsEstMaster.SubHeads

        Dim drIsExist As DataRow
        Dim strError As String = "The following item(s) already exist in estimate "

        Dim tDataView As Data.DataView
        Dim tDataTable As DataTable

        dsCurrEst.Items.DefaultView.Sort = "SortBy"

        ' The flagged master rows are copied into a separate table in SortBy order, so later
        ' changes to the master flags don't alter the rows being imported. This step leaves the
        ' master table's default view filtered and sorted.
        tDataView = dsEstMaster.DSR.DefaultView
        tDataView.RowFilter = "IncludeInEst=True"
        tDataView.Sort = "SortBy"
        tDataTable = tDataView.ToTable
        ' AcceptChanges marks the copied rows Unchanged. ImportRow keeps that state, and SetAdded
        ' below works only on Unchanged rows.
        tDataTable.AcceptChanges()

        Dim blnWarn As Boolean = False
        ' The first pass only gathers the item numbers that are already in the estimate, so the
        ' user sees all clashes in a single prompt before anything changes.
        For Each drv As DataRow In tDataTable.Rows
            If dsCurrEst.Items.FindByItemNum(drv("ItemNum")) IsNot Nothing Then
                strError &= vbCrLf & drv.Item("ItemNum")
                If Not blnWarn Then blnWarn = True
            End If
        Next
        Dim blnOverWrite As Boolean

        If blnWarn Then

            strError = strError + vbCrLf + vbCrLf + "Do you want to overwrite these items"
            Dim result As DialogResult = MessageBox.Show(strError, "Overwrite Existing Items Alert!", _
                MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, _
                MessageBoxOptions.DefaultDesktopOnly)
            ' Yes replaces the existing rows and No keeps them and skips those items. Cancel
            ' leaves the estimate untouched and returns False.
            If result = DialogResult.Yes Then
                blnOverWrite = True
            ElseIf result = DialogResult.No Then
                blnOverWrite = False
            Else
                blnCalculating = False
                Return False
            End If

        End If

        strError = "Could not find following NS item(s) in DSR "
        Dim blnNotInDSR As Boolean = False
        Dim tempDSRtable As New EstMasterDataSet.DSRDataTable

        Dim dr As DataRow
        Dim tSubHeadNo As Integer

        For Each drv As DataRow In tDataTable.Rows
            ' When overwrite was chosen, the existing row is deleted before the master row is
            ' imported under the same ItemNum.
            drIsExist = dsCurrEst.Items.FindByItemNum(CStr(drv("ItemNum")))
            If drIsExist IsNot Nothing Then
                If Not blnOverWrite Then Continue For
                drIsExist.Delete()
            End If

            dsCurrEst.Items.ImportRow(drv)
            tSubHeadNo = CInt(drv.Item("SubHeadNo"))
            ' ImportRow appends to the end of Rows, so the last row is the one just imported.
            ' SetAdded makes it save as an insert.
            dr = dsCurrEst.Items.Rows(dsCurrEst.Items.Rows.Count - 1)
            dr.SetAdded()

            dr.Item("DeleteItem") = False

            Dim drSubHeadCE As CurrentEstDataSet.SubHeadsRow
            drSubHeadCE = tSubHeadTableCE.FindBySubHeadNo(tSubHeadNo)

            ' A subhead missing from the estimate is built from the master subhead's number and
            ' name. If the master has no such subhead either, only a message is shown, and the
            ' item row that was already imported stays in place.
            If drSubHeadCE Is Nothing Then
                drSubHeadCE = tSubHeadTableCE.NewSubHeadsRow

                Dim tDSRRow As EstMasterDataSet.SubHeadsRow
                tDSRRow = tSubHeadTable.FindBySubHeadNo(tSubHeadNo)
                If tDSRRow Is Nothing Then
                    MessageBox.Show("Could not find subhead " & tSubHeadNo & vbCrLf & "in MasterDB")
                    Continue For
                End If
                drSubHeadCE.SubHeadNo = tDSRRow.SubHeadNo
                drSubHeadCE.SubHeadName = tDSRRow.SubHeadName

                tSubHeadTableCE.AddSubHeadsRow(drSubHeadCE)

            End If

        Next

        If blnNotInDSR Then MessageBox.Show(strError)

        Call RenumberItems()
        ' The flags are reset on the full master table rather than the filtered view. A cleared
        ' IncludeInEst means the same selection is not copied twice, and inEstimate records that
        ' the item is now in the estimate.
        Dim tDRs As Data.DataRow() = dsEstMaster.DSR.Select("IncludeInEst = true")
        For Each dr In tDRs
            dr.Item("IncludeInEst") = False
            dr.Item("inEstimate") = True
        Next

        blnCalculating = False

        Return True

    End Function

#End Region


#Region "Renumber items"

    ''' <summary>
    ''' Writes a fresh EstItemNum for every current item by walking them in SortBy order and
    ''' comparing each dotted ItemNum with the previous one. At the first level where the parts
    ''' differ, that level's counter goes up and every deeper counter is reset to 1. The new number
    ''' takes as many levels as the item has parts, with at most seven levels.
    ''' </summary>
    Public Sub RenumberItems()
        Dim dr As DataRow
        Dim drs As Data.DataRow()
        drs = dsCurrEst.Items.Select("", "SortBy", DataViewRowState.CurrentRows)

        Dim strEstNumber(6) As String
        For indx As Integer = 0 To 6
            strEstNumber(indx) = "1"
        Next
        Dim estNumArray() As String = Nothing

        Dim itemNum As String
        Dim partsArray() As String
        Dim partsArrayNext() As String
        Dim strToAdd As String

        Dim i As Integer

        ' Worked example with ItemNum values 5.3.1, 5.3.2, 5.4, 5.4.1 and 7.1 in turn. These
        ' become 1.1.1, then 1.1.2 (the change is at level 3), then 1.2 (level 2 goes up and
        ' deeper levels reset), then 1.2.1 (nothing differs, so the reset counter 1 is used), then
        ' 2.1.
        For Each dr In drs
            itemNum = dr.Item("ItemNum")
            partsArrayNext = itemNum.Split(".")

            ReDim partsArray(partsArrayNext.Length - 1)
            For i = 0 To partsArrayNext.Length - 1
                partsArray(i) = partsArrayNext(i)
            Next

            ' The first item has no previous number to compare with, so it takes 1 at every level
            ' it uses.
            If Not estNumArray Is Nothing Then
                For indx As Integer = 0 To estNumArray.Length - 1
                    If partsArrayNext(indx) <> estNumArray(indx) Then
                        strEstNumber(indx) = (Integer.Parse(strEstNumber(indx)) + 1).ToString
                        For i = indx + 1 To 6
                            strEstNumber(i) = "1"
                        Next
                        Exit For
                    End If
                Next
            End If

            strToAdd = ""
            For indx As Integer = 0 To partsArray.Length - 1
                strToAdd = strToAdd + strEstNumber(indx) + "."
            Next
            ' The current parts are kept as the comparison base for the next item.
            estNumArray = partsArray
            strToAdd = strToAdd.Substring(0, strToAdd.Length - 1)

            dr.Item("EstItemNum") = strToAdd
            dr.EndEdit()
            ' Subheads are cleaned up and renumbered once for each item processed.
            Call RenumberSubHeadNo()
        Next

    End Sub

    ''' <summary>
    ''' Deletes every subhead that has no current item, then gives the remaining subheads
    ''' EstSubHeadNo values 1, 2, 3 and so on in SubHeadNo order. For example, subheads 3, 5 and 9
    ''' with 5 empty become 1 and 2 for subheads 3 and 9.
    ''' </summary>
    Private Sub RenumberSubHeadNo()
        Dim rowSH As DataRow
        Dim drs As DataRow()
        Dim SubHeadNo As Integer
        ' Backwards, because deleting a row added since the last save removes it from Rows.
        For i = dsCurrEst.SubHeads.Rows.Count - 1 To 0 Step -1
            rowSH = dsCurrEst.SubHeads.Rows(i)
            ' The values of a deleted row can't be read, so such rows are skipped before their
            ' SubHeadNo is read.
            If rowSH.RowState = DataRowState.Deleted Or rowSH.RowState = DataRowState.Detached Then Continue For
            SubHeadNo = rowSH.Item("SubHeadNo")
            drs = dsCurrEst.Items.Select("SubHeadNo=" & SubHeadNo, "", DataViewRowState.CurrentRows)
            If drs.Length = 0 Then rowSH.Delete()
        Next

        Dim EstSubHeadNo As Integer = 0

        ' Selecting CurrentRows leaves out the subheads just deleted, so they take no number.
        drs = dsCurrEst.SubHeads.Select("", "SubHeadNo", DataViewRowState.CurrentRows)
        For Each rowSH In drs
            EstSubHeadNo = EstSubHeadNo + 1
            rowSH.Item("EstSubHeadNo") = EstSubHeadNo
        Next
    End Sub
#End Region

#Region "Calculations"

    ''' <summary>
    ''' Recomputes Amount for each rate item as Quantity × Rate ÷ UnitMod, rounded to whole units,
    ''' with a UnitMod of 0 counted as 1. It then sets EstPer to each item's share of the total, to
    ''' 3 decimals, and fills CumEstPer as a running total down the items in descending EstPer
    ''' order.
    ''' </summary>
    Public Sub CalPercetageofEC()
        blnCalculating = True

        Dim dr As DataRow
        Dim drs As Data.DataRow()
        Dim curAmount As Double
        Dim TotalAmountCE As Double = 0
        Dim CumEstPer As Double

        drs = dsCurrEst.Items.Select("isRateItem=true", "SortBy", DataViewRowState.CurrentRows)
        Dim Quantity, Rate, UnitMod As Double

        For Each dr In drs
            Rate = dr.Item("Rate")
            Quantity = dr.Item("Quantity")
            UnitMod = dr.Item("UnitMod")
            If UnitMod = 0 Then UnitMod = 1
            curAmount = Quantity * Rate / UnitMod
            curAmount = Math.Round(curAmount, 0, MidpointRounding.AwayFromZero)
            dr("Amount") = curAmount
            TotalAmountCE = TotalAmountCE + curAmount
        Next

        Dim currPercentageCE As Double

        ' With a zero total, the shares and the running totals are not touched, which avoids
        ' dividing by zero. For example, amounts of 600, 300 and 100 give a total of 1000 and
        ' shares of 60, 30 and 10.
        If TotalAmountCE > 0 Then
            For Each dr In drs
                curAmount = dr.Item("Amount")
                currPercentageCE = curAmount / TotalAmountCE * 100
                currPercentageCE = Math.Round(currPercentageCE, 3, MidpointRounding.AwayFromZero)
                dr.Item("EstPer") = currPercentageCE
            Next
        End If

        If TotalAmountCE > 0 Then
            CumEstPer = 0
            ' The items are selected again, sorted by the EstPer values just written.
            drs = dsCurrEst.Items.Select("IsRateItem=true", "EstPer DESC", DataViewRowState.CurrentRows)

            ' lastAnalRow is the position of the last item with Analyse set, in descending share
            ' order, or -1 if there is none.
            Dim lastAnalRow As Integer = -1
            For i = 0 To drs.Length - 1
                If Not drs(i).Item("Analyse") Is System.DBNull.Value Then
                    If drs(i).Item("Analyse") = True Then
                        lastAnalRow = i
                    End If
                End If
            Next

            ' Items above lastAnalRow that aren't analysed get a null CumEstPer and add nothing to
            ' the sum. Analysed items, and every item after lastAnalRow, add to it. With shares 60
            ' (not analysed), 30 (analysed) and 10 (not analysed), the results are null, 30 and
            ' 40. With no analysed item, they are 60, 90 and 100.
            For i = 0 To drs.Length - 1
                currPercentageCE = drs(i).Item("EstPer")

                If (drs(i).Item("Analyse") Is System.DBNull.Value OrElse _
                    drs(i).Item("Analyse") = False) AndAlso i < lastAnalRow Then
                    drs(i).Item("CumEstPer") = System.DBNull.Value
                    Continue For
                End If

                CumEstPer = CumEstPer + currPercentageCE
                drs(i).Item("CumEstPer") = CumEstPer
            Next
        End If

        blnCalculating = False
    End Sub


    ''' <summary>
    ''' Null Quantity or Rate count as 0 and a null or zero UnitMod as 1.
    ''' </summary>
    Public Sub TenderTotal(ByVal pContractorID As String)
        ' The tender rows are priced one by one, the amounts are summed, and then the tenderer's
        ' rebate percentage is applied to the sum. For example, a total of 200000 with a rebate of
        ' 2.5 gives a RebateAmount of 5000 and a NetAmount of 195000.
        Dim Quantity As Double
        Dim UnitMod As Double
        Dim Rate As Decimal
        Dim Amount As Decimal
        Dim TotalAmount As Decimal = 0
        Dim rowTenderer As DataRow
        Dim Rebate As Double
        Dim RebateAmount As Decimal

        Dim TenderRows As DataRow()
        TenderRows = dsCurrEst.Tenders.Select("ContractorID = '" & pContractorID & "' and isRateItem = true", "SortBy", DataViewRowState.CurrentRows)

        ' A contractor with no rate rows returns here, and the tenderer row keeps whatever totals
        ' it had.
        If TenderRows.Length = 0 Then Exit Sub

        For Each row As DataRow In TenderRows
            If row.Item("Quantity") IsNot System.DBNull.Value Then
                Quantity = CDbl(row.Item("Quantity"))
            Else
                Quantity = 0
            End If

            If row.Item("Rate") IsNot System.DBNull.Value Then
                Rate = CDec(row.Item("Rate"))
            Else
                Rate = 0
            End If

            If row.Item("UnitMod") IsNot System.DBNull.Value Then
                UnitMod = CDbl(row.Item("UnitMod"))
            Else
                UnitMod = 1
            End If
            If UnitMod = 0 Then UnitMod = 1

            Amount = Quantity * Rate / UnitMod
            ' Each amount is rounded to whole units with halves rounded away from zero, as in
            ' EstTotals, so the sum is of whole values.
            Amount = System.Math.Round(Amount, 0, MidpointRounding.AwayFromZero)
            row.Item("Amount") = Amount
            TotalAmount = TotalAmount + Amount
        Next

        rowTenderer = dsCurrEst.Tenderers.FindByContractorID(pContractorID)
        If rowTenderer Is Nothing Then
            MessageBox.Show("Could not get the tenderer row for " + pContractorID)
            Exit Sub
        End If

        If rowTenderer.Item("Rebate") IsNot System.DBNull.Value Then
            Rebate = CDbl(rowTenderer.Item("Rebate"))
        Else
            Rebate = 0
        End If

        RebateAmount = TotalAmount * Rebate / 100
        RebateAmount = Math.Round(RebateAmount, 0, MidpointRounding.AwayFromZero)
        rowTenderer.Item("RebateAmount") = RebateAmount
        rowTenderer.Item("Amount") = TotalAmount
        rowTenderer.Item("NetAmount") = TotalAmount - RebateAmount
    End Sub


    ''' <summary>
    ''' Recomputes every tenderer's totals first, so that the ranking uses current net amounts.
    ''' TenderPosition 1 goes to the lowest NetAmount, and positions run up one by one in ascending
    ''' NetAmount order.
    ''' </summary>
    Public Sub WorkOutTenderPosition()
        Dim TendererRows As DataRow()
        TendererRows = dsCurrEst.Tenderers.Select("", "", DataViewRowState.CurrentRows)
        For Each Rowa As DataRow In TendererRows
            Call TenderTotal(Rowa.Item("ContractorID"))
        Next
        TendererRows = dsCurrEst.Tenderers.Select("", "NetAmount", DataViewRowState.CurrentRows)
        Dim TenderPos As Integer = 0
        For Each Rowa As DataRow In TendererRows
            TenderPos = TenderPos + 1
            Rowa.Item("TenderPosition") = TenderPos
        Next
    End Sub


    ''' <summary>
    ''' Prices every rate item in SubHeadNo order and accumulates totals in one pass. Item types 1
    ''' and 2 count as schedule amounts and type 3 as NS amounts, and analysed items also feed the
    ''' justified (j) totals. Items of any other type count only toward TotalAmount. It then writes
    ''' the EstTotals row, adds the cost-index and contingency amounts from the first EstData row,
    ''' and deletes subheads left without items.
    ''' </summary>
    Public Sub EstTotals()
        blnCalculating = True
        Dim drCEst As Data.DataRow()
        Dim rsCurrEst As CurrentEstDataSet.EstTotalsRow

        Dim ItemTyp As Integer
        Dim drs As Data.DataRow()
        drs = dsCurrEst.Items.Select("IsRateItem=true", "SubHeadNo", DataViewRowState.CurrentRows)

        Dim ECpreTaxWithCI As Decimal, CI As Double
        Dim Contingencies As Double
        Dim CIAmt As Decimal
        Dim ConAmmount As Decimal
        Dim AmtwithConCI As Decimal

        Dim TotalAmount As Double = 0
        Dim DSRamount As Double = 0
        Dim NSAmt As Double = 0

        Dim jDSRamount As Double = 0
        Dim jNSamount As Double = 0

        Dim tSubHeadSum As Double = 0
        Dim tProgSHSum As Double = 0
        Dim tSHno As Integer = 0
        Dim tProgSHno As Integer = 0

        Dim itemAmt As Double
        Dim Rate As Double

        For Each dr As DataRow In drs
            Try
                ' When SubHeadNo can't be read, it is treated as 0.
                tProgSHno = dr("SubHeadNo")
            Catch
                MessageBox.Show("Could not get subHeadNo in Est Totals")
                tProgSHno = 0
            End Try

            ' This is a control break: when SubHeadNo changes, the sums for the previous subhead
            ' are written and reset. tSHno starts at 0, so the first item writes nothing, and a
            ' subhead numbered 0 is never written at a change.
            If tProgSHno <> tSHno Then
                If tSHno <> 0 Then Call UpdateSubHeadTotals(tSHno, tSubHeadSum, tProgSHSum)
                tSubHeadSum = 0.0
                tProgSHSum = 0.0
                tSHno = tProgSHno
            End If

            Try
                Rate = CDbl(dr.Item("Rate"))
            Catch
                Rate = 0.0
            End Try

            ' A blank quantity stops the whole calculation before any totals are written.
            If dr.Item("Quantity") Is System.DBNull.Value Then
                MessageBox.Show("Quantity blank for schedule item No." & dr.Item("ItemNum") & vbCrLf & _
                                "Please enter quantity and then recalculate")
                Exit Sub
            Else
                Dim quantity As Double = CDbl(dr.Item("Quantity"))
                Dim UnitMod As Double
                Try
                    UnitMod = CDbl(dr.Item("UnitMod"))
                Catch
                    UnitMod = 1.0
                End Try
                If UnitMod = 0 Then UnitMod = 1.0


                itemAmt = quantity * Rate / UnitMod

            End If

            ' Halves round away from zero, so 2.5 becomes 3.
            itemAmt = System.Math.Round(itemAmt, 0, MidpointRounding.AwayFromZero)
            dr.Item("Amount") = itemAmt

            ItemTyp = CInt(dr.Item("ItemTyp"))
            Select Case ItemTyp

                Case 1, 2
                    DSRamount = DSRamount + itemAmt
                    tSubHeadSum = tSubHeadSum + itemAmt

                    If Not dr.Item("Analyse") Is System.DBNull.Value Then
                        If dr.Item("Analyse") = True Then
                            jDSRamount = jDSRamount + itemAmt
                        End If
                    End If


                Case 3
                    NSAmt += itemAmt
                    tProgSHSum += itemAmt
                    If Not dr.Item("Analyse") Is System.DBNull.Value Then
                        If dr.Item("Analyse") = True Then
                            jNSamount += itemAmt
                        End If
                    End If
            End Select

            TotalAmount = TotalAmount + itemAmt
        Next

        ' Writes the last subhead's sums, because no later change of SubHeadNo triggers it. With
        ' no items, SubHeadNo 0 is passed, and UpdateSubHeadTotals ignores it unless a subhead 0
        ' exists.
        Call UpdateSubHeadTotals(tProgSHno, tSubHeadSum, tProgSHSum)

        drCEst = dsCurrEst.EstTotals.Select()


        ' The single totals row is created on first use with a new GUID id. Later runs reuse row
        ' 0.
        If drCEst.Length <= 0 Then
            rsCurrEst = dsCurrEst.EstTotals.NewEstTotalsRow
            rsCurrEst.ID = Guid.NewGuid().ToString
            dsCurrEst.EstTotals.AddEstTotalsRow(rsCurrEst)
            drCEst = dsCurrEst.EstTotals.Select()
        End If

        rsCurrEst = drCEst(0)

        With rsCurrEst
            .DSRamount = Math.Round(DSRamount, 0, MidpointRounding.AwayFromZero)
            .NSamount = Math.Round(NSAmt, 0, MidpointRounding.AwayFromZero)
            .TotalAmount = Math.Round(TotalAmount, 0, MidpointRounding.AwayFromZero)
            .jDSRamount = Math.Round(jDSRamount, 0, MidpointRounding.AwayFromZero)
            .jNSamount = Math.Round(jNSamount, 0, MidpointRounding.AwayFromZero)
            .jTotalAmount = Math.Round(jDSRamount + jNSamount, MidpointRounding.AwayFromZero)
            .ECPTinWords = "Rupees " + ConvertNumberToWords(.TotalAmount)
            ' With a zero total, the percentages are set to 0 rather than divided by zero.
            If TotalAmount = 0 Then
                .DSRPer = 0
                .NSPer = 0
                .TotalPer = 0
            Else
                ' Each percentage is the analysed amount's share of the whole total, to 2
                ' decimals. For example, 400000 analysed out of 1000000 gives 40.
                .DSRPer = jDSRamount / TotalAmount * 100
                .DSRPer = Math.Round(.DSRPer, 2, MidpointRounding.AwayFromZero)
                .NSPer = jNSamount / TotalAmount * 100
                .NSPer = Math.Round(.NSPer, 2, MidpointRounding.AwayFromZero)

                .TotalPer = (jDSRamount + jNSamount) / TotalAmount * 100
                .TotalPer = Math.Round(.TotalPer, 2, MidpointRounding.AwayFromZero)
            End If
        End With


        ' The totals above are already stored when this check fails. Only the cost-index and
        ' contingency fields are left unchanged.
        If dsCurrEst.EstData.Rows.Count <= 0 Then
            MessageBox.Show("First enter the estimate data")
            Exit Sub
        End If
        Dim drCEstData As CurrentEstDataSet.EstDataRow

        drCEstData = dsCurrEst.EstData.Rows(0)
        CI = drCEstData.CI
        Contingencies = drCEstData.Contingencies

        ' CI is read as a percentage index, with 100 meaning no change, and it applies only to the
        ' schedule items. For example, 800000 at CI 110 adds 80000. Math.Round without a midpoint
        ' mode rounds halves to even, unlike the AwayFromZero calls above.
        CIAmt = Math.Round(DSRamount * (CI - 100) / 100, 0)

        ECpreTaxWithCI = TotalAmount + CIAmt
        ConAmmount = Math.Round(ECpreTaxWithCI * Contingencies / 100, 0)

        ' Above 10000000, the contingency amount is raised to at least 500000. For example,
        ' 12000000 at 3% gives 360000, which becomes 500000, while 5% gives 600000, which stays.
        If ECpreTaxWithCI > 10000000 And ConAmmount < 500000 Then ConAmmount = 500000

        AmtwithConCI = ECpreTaxWithCI + ConAmmount

        With rsCurrEst

            .CIamt = CIAmt
            .ECwithCI = ECpreTaxWithCI
            .ConAmt = ConAmmount
            .ECwithCIandCon = AmtwithConCI
            .ECwithCIandConinWords = "Rupees " + ConvertNumberToWords(.ECwithCIandCon)
        End With

        Call DeleteSHnotRequired()
        blnCalculating = False
    End Sub

    ''' <summary>
    ''' Deletes every current subhead that no item refers to. Find on the Items default view is
    ''' used, so the view must first be unfiltered and sorted on SubHeadNo, since Find searches the
    ''' sort key. The view is left in that state afterwards.
    ''' </summary>
    Public Sub DeleteSHnotRequired()
        Dim drSH As DataRow()
        Dim indx As Integer
        Dim dvItems As DataView
        dvItems = dsCurrEst.Items.DefaultView

        dvItems.RowFilter = ""
        dvItems.Sort = "SubHeadNo"

        drSH = dsCurrEst.SubHeads.Select("", "SubHeadNo", DataViewRowState.CurrentRows)
        Dim rowNum As Integer

        For indx = 0 To drSH.Length - 1
            rowNum = dvItems.Find(drSH(indx).Item("SubHeadNo"))
            ' Find returns -1 when no item row in the view has that SubHeadNo.
            If rowNum < 0 Then
                drSH(indx).Delete()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores a subhead's schedule-item sum, its NS-item sum and their total. A subhead number with
    ''' no row is ignored.
    ''' </summary>
    Private Sub UpdateSubHeadTotals(ByVal tSHno As Integer, ByVal DSRt As Double, ByVal NSt As Double)
        Dim tSHrow As CurrentEstDataSet.SubHeadsRow
        tSHrow = dsCurrEst.SubHeads.FindBySubHeadNo(tSHno)
        If tSHrow Is Nothing Then Exit Sub
        With tSHrow
            .SchItemsAmt = DSRt
            .NSItemsAmt = NSt
            .Amount = DSRt + NSt
        End With
    End Sub

#End Region

#Region "Mark Items if in Estimate"
    ''' <summary>
    ''' For every live estimate item, marks the master row with the same ItemNum as InEstimate and
    ''' copies the estimate quantity back to it. Items with no master row are skipped.
    ''' </summary>
    Public Sub MarkInEstimate()
        Dim drMDB As DataRow
        Dim strIDnName As String
        For Each dr As DataRow In dsCurrEst.Items.Rows
            ' The loop runs over Rows rather than a Select result, so deleted rows are present and
            ' must be skipped before their values are read.
            If dr.RowState = DataRowState.Deleted Or dr.RowState = DataRowState.Detached Then Continue For
            strIDnName = dr.Item("ItemNum")
            drMDB = dsEstMaster.DSR.FindByItemNum(strIDnName)
            If drMDB Is Nothing Then
                Continue For
            Else
                drMDB.Item("InEstimate") = True
                drMDB.Item("Quantity") = dr.Item("Quantity")
            End If

        Next
    End Sub
#End Region

#Region "Tender Methods"

    ''' <summary>
    ''' Builds a tender schedule for one contractor, with one Tenders row for every current item in
    ''' SortBy order, rate items and others alike. TenderID joins the contractor ID and the ItemNum,
    ''' so "C1" and item "5.3" give "C15.3". Nothing is added if the contractor already has any
    ''' tender row.
    ''' </summary>
    Public Sub AddTenderForaTenderer(ByVal pContractorID As String)
        Dim rowsCurrEst As DataRow()
        rowsCurrEst = dsCurrEst.Tenders.Select("ContractorID='" & pContractorID & "'", _
                      "SortBy", DataViewRowState.CurrentRows)
        If rowsCurrEst.Length > 0 Then
            MessageBox.Show("The tender schedule for tenderer - " & pContractorID & " already exists")
            Exit Sub
        End If

        Dim rowsItem As DataRow()
        rowsItem = dsCurrEst.Items.Select("", "SortBy", DataViewRowState.CurrentRows)
        Dim tenderRow As CurrentEstDataSet.TendersRow
        For Each drItem In rowsItem
            tenderRow = dsCurrEst.Tenders.NewTendersRow
            tenderRow.TenderID = pContractorID & drItem.Item("ItemNum")
            tenderRow.ContractorID = pContractorID
            tenderRow.ItemNum = drItem.Item("ItemNum")
            tenderRow.SortBy = drItem.Item("SortBy")
            dsCurrEst.Tenders.AddTendersRow(tenderRow)
        Next

    End Sub

    ''' <summary>
    ''' Marks all of one contractor's tender rows deleted. Select returns a separate array, so
    ''' deleting rows during the loop doesn't shift it.
    ''' </summary>
    Public Sub DeleteTenderForTenderer(ByVal pContractorID As String)
        Dim rowsCurrEst As DataRow()
        rowsCurrEst = dsCurrEst.Tenders.Select("ContractorID='" & pContractorID & "'", _
                      "SortBy", DataViewRowState.CurrentRows)

        For indx As Integer = 0 To rowsCurrEst.Length - 1
            rowsCurrEst(indx).Delete()
        Next
    End Sub

#End Region

#Region "Open and fill estimate"
    ''' <summary>
    ''' The master path is set only if it is still unset, and the master data is filled only while
    ''' its DSR table is empty, so reopening an estimate reuses the loaded master. With no folder,
    ''' the estimate file is name.etm in the startup folder and there is no backup. Otherwise it is
    ''' folder\name\name.est, with the backup at folder\name\BackUp\backup.mdb.
    ''' </summary>
    Public Sub OpenAndFillEstimate(ByVal pEstFolder As String, ByVal pEstimateFileName As String, _
                                   ByVal pNewEst As Boolean)

        If oEstimateCalc.EMconnManager.EstMasterConnStrProperty Is Nothing Then
            oEstimateCalc.EMconnManager.EstMasterConnStrProperty = Application.StartupPath & "\masterSORAOR.tpm"
        End If


        If dsEstMaster.DSR.Rows.Count = 0 Then
            oEstimateCalc.FillEstMasterDataset()
        End If
        If pEstFolder = String.Empty Then
            oEstimateCalc.CEconnManager.CurrEstConnStrProperty = Application.StartupPath + "\" + pEstimateFileName + ".etm"
            oEstimateCalc.EFDconnManager.BackUpConnStrProperty = String.Empty
        Else
            oEstimateCalc.CEconnManager.CurrEstConnStrProperty = pEstFolder + "\" + pEstimateFileName + "\" + _
            pEstimateFileName + ".est"
            Try
                oEstimateCalc.EFDconnManager.BackUpConnStrProperty = pEstFolder + "\" + pEstimateFileName + "\BackUp\backup.mdb"
            Catch
                MessageBox.Show("Could not find the backup database")
            End Try
        End If


        ' The order matters: the current estimate is filled, the master's InEstimate and
        ' IncludeInEst flags are cleared, and only then are the items of this estimate marked.
        ' Leftover flags from an earlier estimate therefore don't remain.
        oEstimateCalc.FillCurrEstDataset()
        oMasterDB.ClearInEstimate(dsEstMaster.DSR)
        oMasterDB.ClearSelection(dsEstMaster.DSR, "IncludeInEst", "Quantity", True, Nothing)
        Call MarkInEstimate()

        ' The options object is created on first use, then read for a new or an existing estimate.
        If oEstimateOptions Is Nothing Then oEstimateOptions = New EstimateOptions
        oEstimateOptions.ReadOptions(pNewEst)
    End Sub

#End Region

#Region "Justification"
    ''' <summary>
    ''' Sums the justified and estimated amounts of the analysed rate items and scales the justified
    ''' sum up to the whole estimate. It then ranks the tenders and copies the lowest three
    ''' tenderers' figures into the totals row, writing their rates into the items.
    ''' </summary>
    Public Sub UpdateJustPer()
        Dim drs As DataRow()

        drs = dsCurrEst.Items.Select("Analyse=true and isRateItem=true", "SortBy", DataViewRowState.CurrentRows)
        Dim tERow As CurrentEstDataSet.EstTotalsRow

        Dim TotJustAmt, TotEstAmtForJust As Decimal
        TotJustAmt = 0
        TotEstAmtForJust = 0

        ' When the user rate flag is set and JustRate is present, JustAmt is recomputed as
        ' Quantity × JustRate ÷ UnitMod, rounded to whole units.
        For Each dr As DataRow In drs
            If dr.Item("UserJustRate") IsNot System.DBNull.Value Then
                If dr.Item("UserJustRate") = True Then
                    If Not dr.Item("JustRate") Is System.DBNull.Value Then
                        ' A UnitMod of 0 counts as 1, as in EstTotals.
                        dr("JustAmt") = Math.Round(dr.Item("Quantity") * dr.Item("JustRate") / _
                                                   If(dr.Item("UnitMod") = 0, 1, dr.Item("UnitMod")), 0, MidpointRounding.AwayFromZero)
                    End If
                End If
            End If


            ' A missing justified amount asks the user: OK counts it as 0 and goes on, and Cancel
            ' stops before the totals row is touched.
            If (dr.Item("JustAmt") Is System.DBNull.Value) Then
                Dim dlgres As DialogResult = MessageBox.Show("Justified Amount not found for Item: " & _
                                                            dr.Item("ItemNum"), "MelsaRo", _
                                                            MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                If dlgres = DialogResult.Cancel Then Exit Sub
                TotJustAmt = TotJustAmt + 0
            Else
                TotJustAmt = TotJustAmt + dr.Item("JustAmt")
            End If
            dr.Item("EstAmtForJust") = dr.Item("Amount")
            TotEstAmtForJust = TotEstAmtForJust + dr.Item("EstAmtForJust")
        Next

        ' The totals row comes from EstTotals. Without it, or with a zero TotalAmount, nothing is
        ' written to it.
        If dsCurrEst.EstTotals.Rows.Count < 1 Then
            MessageBox.Show("First calculate the estimate amount")
            Exit Sub
        End If

        tERow = dsCurrEst.EstTotals.Rows(0)
        With tERow

            If .TotalAmount = 0 Then Exit Sub

            .JustAmt = TotJustAmt
            ' This replaces the jTotalAmount that EstTotals wrote with the estimated amount of the
            ' analysed items.
            .jTotalAmount = TotEstAmtForJust

            If TotEstAmtForJust <> 0 Then
                ' The analysed items' ratio of justified to estimated amount is applied to the
                ' whole estimate. For example, a total of 1000000, with analysed items estimated
                ' at 400000 and justified at 420000, gives 1050000 and a JustPer of 5.00.
                .JustAmtForTotalEC = Math.Round(.TotalAmount / TotEstAmtForJust * TotJustAmt, 0)
            Else
                .JustAmtForTotalEC = 0
            End If
            .JustPer = Math.Round((.JustAmtForTotalEC - .TotalAmount) / .TotalAmount * 100, 2)
        End With

        ' Positions are recalculated so the sort below finds the lowest net tender first.
        oEstimate.WorkOutTenderPosition()

        Dim tDRs As DataRow()

        tDRs = dsCurrEst.Tenderers.Select("", "TenderPosition", DataViewRowState.CurrentRows)
        If tDRs.Length <= 0 Then Exit Sub
        With tERow
            ' L1 is the tenderer at position 1. Its percentages above the estimate and above the
            ' justified amount are stored to 2 decimals, and the second only when the justified
            ' amount is not zero.
            .L1NetAmt = tDRs(0).Item("NetAmount")
            .L1name = tDRs(0).Item("Title") & " " & tDRs(0).Item("Name")
            .L1TenderPer = Math.Round((.L1NetAmt - .TotalAmount) / .TotalAmount * 100, 2)
            If .JustAmtForTotalEC <> 0 Then
                .L1TenderPeronJper = Math.Round((.L1NetAmt - .JustAmtForTotalEC) / .JustAmtForTotalEC * 100, 2)
            End If
            ' Only the first three tenderers are copied, into the L1 to L3 columns, and each of
            ' them also writes its rates to the items.
            For i = 0 To tDRs.Length - 1
                If i = 3 Then Exit For
                tERow("L" & i + 1 & "Amt") = tDRs(i).Item("Amount")
                tERow("L" & i + 1 & "Rebate") = tDRs(i).Item("Rebate")
                tERow("L" & i + 1 & "RebateAmt") = tDRs(i).Item("RebateAmount")
                tERow("L" & i + 1 & "NetAmt") = tDRs(i).Item("NetAmount")
                Call WriteTenderRatesToItems(tDRs(i).Item("ContractorID"))
            Next

        End With
    End Sub

    ''' <summary>
    ''' Copies one contractor's tender rates and amounts into the item columns for its position, so
    ''' position 2 fills L2Rate and L2Amt. Positions above 3 are refused. Rate items and the
    ''' contractor's rate tender rows are paired by index in SortBy order, so both lists must have
    ''' the same length and the same ItemNum at every index.
    ''' </summary>
    Public Sub WriteTenderRatesToItems(ByVal pContractorID As String)
        Dim tRow As DataRow
        tRow = dsCurrEst.Tenderers.FindByContractorID(pContractorID)

        Dim tenPosition As Integer = CInt(tRow.Item("TenderPosition"))

        If tenPosition > 3 Then
            MessageBox.Show("Tender rates upto only L3 can be written to Items")
            Exit Sub
        End If
        Dim rowItems As DataRow()
        Dim rowTenders As DataRow()

        rowItems = dsCurrEst.Items.Select("isRateItem=true", "SortBy", DataViewRowState.CurrentRows)
        rowTenders = dsCurrEst.Tenders.Select("ContractorID='" & pContractorID & "' and isRateItem=true", _
                                                    "SortBy", DataViewRowState.CurrentRows)

        If rowItems.Length <> rowTenders.Length Then
            MessageBox.Show("Mismatch in number of items between Items and Tender table" + vbCrLf + _
                            "for contractorId " + pContractorID)
            Exit Sub
        End If

        For i = 0 To rowItems.Length - 1
            ' On a mismatch it stops, and items already passed keep the values just written.
            If rowItems(i).Item("ItemNum") <> rowTenders(i).Item("ItemNum") Then
                MessageBox.Show("Item Number mismatch Items: " & rowItems(i).Item("ItemNum") & " tender: " & _
                                rowTenders(i).Item("ItemNum"))
                Exit Sub
            End If

            rowItems(i).Item("L" & tenPosition & "Rate") = rowTenders(i).Item("Rate")
            rowItems(i).Item("L" & tenPosition & "Amt") = rowTenders(i).Item("Amount")

        Next

    End Sub


    ''' <summary>
    ''' Spells a whole number in words using Indian grouping: crores (10000000), lakhs (100000),
    ''' thousands and hundreds. Each group's count is spelled by a recursive call, and an "s" is
    ''' added when the count is above 1. The first array holds tens words indexed by the tens digit,
    ''' and the second holds the words for 0 to 19.
    ''' </summary>
    Public Function ConvertNumberToWords(ByVal pNumber As Decimal) As String
        Dim strOnes() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", _
                                   "Seventy", "Eighty", "Ninety"}
        Dim strTeens() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", _
                                    "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", _
                                    "Thirteen", "Fourteen", "Fifteen", "Sixteen", _
                                    "Seventeen", "Eighteen", "Nineteen"}

        Dim andRipple As Boolean = True
        Dim strNumberEnglish As String = ""
        Dim number As Decimal = pNumber
        Dim Remainderholder As Decimal

        ' Worked example: 250315 gives "Two lakhs" with 50315 left, then "Fifty thousands" with
        ' 315 left, then "Three hundred", and 15 adds "and Fifteen".
        If number > 9999999 Then
            Remainderholder = number \ 10000000
            If Remainderholder > 0 Then
                strNumberEnglish = strNumberEnglish & " " & _
                    ConvertNumberToWords(Remainderholder) & " crore"
                If Remainderholder > 1 Then strNumberEnglish = strNumberEnglish & "s"
            End If
            number = number - (Remainderholder * 10000000)
        End If

        If number > 99999 Then
            Remainderholder = number \ 100000
            If Remainderholder > 0 Then
                strNumberEnglish = strNumberEnglish & " " & _
                    ConvertNumberToWords(Remainderholder) & " lakh"
                If Remainderholder > 1 Then strNumberEnglish = strNumberEnglish & "s"
            End If
            number = number - (Remainderholder * 100000)
        End If

        If number > 999 Then
            Remainderholder = number \ 1000
            If Remainderholder > 0 Then
                strNumberEnglish = strNumberEnglish & " " & _
                    ConvertNumberToWords(Remainderholder) & " thousand"
                If Remainderholder > 1 Then strNumberEnglish = strNumberEnglish & "s"
            End If
            number = number - (Remainderholder * 1000)
        End If
        If number > 99 Then
            Remainderholder = number \ 100
            If Remainderholder > 0 Then strNumberEnglish = strNumberEnglish & " " & ConvertNumberToWords(Remainderholder) & " hundred"

            number = number - (Remainderholder * 100)
        End If
        ' For numbers above 99, "and" is inserted once, before the tens word if there is one, or
        ' else before the units word. andRipple keeps it from appearing twice.
        If number > 19 Then
            Remainderholder = number \ 10
            If Remainderholder > 0 Then
                If pNumber > 99 Then
                    strNumberEnglish = strNumberEnglish & " and"
                    andRipple = False
                End If
                strNumberEnglish = strNumberEnglish & " " & strOnes(Remainderholder)
            End If
            number = number - (Remainderholder * 10)
        End If
        ' Zero adds no word at all, which is why GetRateinWords spells zero rupees itself.
        If number > 0 Then
            If pNumber > 99 Then
                If andRipple Then strNumberEnglish = strNumberEnglish & " and"
            End If
            strNumberEnglish = strNumberEnglish & " " & strTeens(number)
        End If
        Return strNumberEnglish.Trim
    End Function

    ''' <summary>
    ''' Splits a rate into rupees and paise after rounding to 2 decimals, and spells each part with
    ''' the singular form for 1. For example, 12.05 gives "Rupees Twelve and Five Paise only".
    ''' Math.Round here rounds halves to even. Any exception makes it return a single space.
    ''' </summary>
    Public Function GetRateinWords(ByVal pRate As Decimal) As String

        Dim tRate As Decimal = Math.Round(pRate, 2) * 100
        Dim PaisaRate As Integer = CInt(tRate Mod 100)
        Dim RupeeRate As Integer = CInt(tRate \ 100)
        Dim strInWords As String
        Try
            If RupeeRate = 0 Then
                strInWords = "Rupees Zero"
            ElseIf RupeeRate = 1 Then
                strInWords = "Rupee One"
            Else
                strInWords = "Rupees " & ConvertNumberToWords(RupeeRate)
            End If
            If PaisaRate = 0 Then
                strInWords = strInWords + " only"
            ElseIf PaisaRate = 1 Then
                strInWords = strInWords + " and one Paisa only"
            Else
                strInWords = strInWords + " and " & ConvertNumberToWords(PaisaRate) & " Paise only"
            End If
        Catch ex As Exception
            Return " "

        End Try
        Return strInWords
    End Function

#End Region

#Region "Letters"

    ''' <summary>
    ''' Fills the combo box with the names, without paths, of files in the folder that start with
    ''' Prefix and end in .doc, and selects the first one. A three-letter extension pattern in
    ''' GetFiles also matches longer extensions such as .docx.
    ''' </summary>
    Public Sub LoadComboBoxWithFiles(ByVal FolderName As String, ByVal Prefix As String, ByVal pcboFiles As ComboBoxEdit)
        Dim dir As New DirectoryInfo(FolderName)
        Dim fileArray() As FileInfo

        fileArray = dir.GetFiles(Prefix & "*.doc")
        pcboFiles.Properties.Items.Clear()

        Dim filename As FileInfo

        For Each filename In fileArray
            pcboFiles.Properties.Items.Add(filename.Name)
        Next
        If pcboFiles.Properties.Items.Count > 0 Then pcboFiles.SelectedIndex = 0

    End Sub

#End Region

#Region "Check Orphan and Redundant Items"
    ''' <summary>
    ''' Flags items for removal in DeleteItem and DeleteLev, after first clearing those flags on
    ''' every current item. The first pass handles non-rate items that have no child items, numbered
    ''' ItemNum plus a dot. Components of such items that are present in the estimate are flagged at
    ''' level 3. The second pass can override those flags.
    ''' </summary>
    Public Sub checkRedOrphItems(ByVal pFilterPanel As FilterItemsPanel)
        Dim tItems As CurrentEstDataSet.ItemsDataTable
        tItems = dsCurrEst.Items
        Dim drs As DataRow()
        Dim drSearch As DataRow()
        Dim tCErow As CurrentEstDataSet.ItemsRow
        Dim tItemName As String = ""
        Dim blnAllCopiesDeleted As Boolean
        Dim tDataTable As DataTable = Nothing


        drs = tItems.Select("", "SortBy", DataViewRowState.CurrentRows)
        For Each dr In drs
            dr.Item("DeleteLev") = System.DBNull.Value
            dr.Item("DeleteItem") = False
        Next

        Dim strCompItems As String()

        For Each dr In drs
            tItemName = dr.Item("ItemNum")

            ' The LIKE filter finds child items numbered under this one. For 5.3, rows such as
            ' 5.3.1 match.
            If dr.Item("IsRateItem") Is System.DBNull.Value OrElse dr.Item("IsRateItem") = False Then
                drSearch = tItems.Select("ItemNum like '" & tItemName & ".%'", _
                                          "SortBy", DataViewRowState.CurrentRows)
                If drSearch.Length = 0 Then
                    strCompItems = oEstimateCalc.GetItemComponents(tItemName)
                    If strCompItems.Length > 0 Then
                        Dim i As Integer
                        For i = 0 To strCompItems.Length - 1
                            tCErow = tItems.FindByItemNum(strCompItems(i))
                            If Not tCErow Is Nothing Then
                                tCErow.DeleteItem = True
                                tCErow.DeleteLev = 3
                            End If
                        Next
                    End If
                End If
            End If
        Next

        For Each dr In drs
            tItemName = dr.Item("ItemNum")
            ' For a rate item, when any of its components is missing from the estimate, every
            ' component that is present is flagged at level 2. When all are present, their
            ' DeleteItem is set back to False, which undoes any flag from the first pass.
            If dr.Item("IsRateItem") IsNot System.DBNull.Value AndAlso dr.Item("IsRateItem") = True Then
                strCompItems = oEstimateCalc.GetItemComponents(tItemName)
                If strCompItems.Length > 0 Then
                    blnAllCopiesDeleted = False
                    For i = 0 To strCompItems.Length - 1
                        tCErow = tItems.FindByItemNum(strCompItems(i))
                        If tCErow Is Nothing Then
                            blnAllCopiesDeleted = True
                            Exit For
                        End If
                    Next

                    For i = 0 To strCompItems.Length - 1
                        tCErow = tItems.FindByItemNum(strCompItems(i))
                        If tCErow IsNot Nothing Then
                            tCErow.DeleteItem = blnAllCopiesDeleted
                            If blnAllCopiesDeleted Then
                                tCErow.DeleteLev = 2
                            End If
                        End If
                    Next

                End If
            End If
        Next


        ' The filter panel's selections are set so the panel shows the result of the flagging.
        pFilterPanel.ComboBoxSelectedItems.SelectedIndex = 1
        pFilterPanel.ComboBoxRateItems.SelectedIndex = 0

    End Sub
#End Region

#Region "Analysis methods"

    ''' <summary>
    ''' Sets HasAnalysis on each current rate item according to whether the master DSR_RA table has
    ''' at least one analysis row for its ItemNum.
    ''' </summary>
    Public Sub MarkHasAnalysis()

        Dim drsRA As DataRow()
        Dim drs As DataRow() = dsCurrEst.Items.Select("israteitem=true", _
                               "SortBy", DataViewRowState.CurrentRows)
        For Each dr In drs
            drsRA = dsEstMaster.DSR_RA.Select("ItemNum='" & dr.Item("ItemNum") & "'", "SlNum", DataViewRowState.CurrentRows)
            If drsRA.Length > 0 Then
                dr.Item("HasAnalysis") = True
            Else
                dr.Item("HasAnalysis") = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the estimate's NSitems, NS_RA and NS_BM tables from the master. The master Analyse
    ''' flags are reset and then set for estimate rate items of ItemTyp above 1 that have an
    ''' analysis, and the helper objects are run. The three tables are then emptied and refilled
    ''' from master rows with Analyse set. The master DSR and DSR_BM default views are left filtered
    ''' to Analyse=true.
    ''' </summary>
    Public Sub CopyAnalysisFromMasterToEst()
        blnCalculating = True

        oDSRanalysis.ClearAnalyseAnalysisLev(dsEstMaster.DSR)
        Dim drs As DataRow() = dsCurrEst.Items.Select("ItemTyp > 1 and IsRateItem=true and HasAnalysis=true", "SortBy", DataViewRowState.CurrentRows)
        Dim tDSRrow As EstMasterDataSet.DSRRow

        For Each drItem In drs
            tDSRrow = dsEstMaster.DSR.FindByItemNum(drItem.Item("ItemNum"))
            If tDSRrow Is Nothing Then
                MessageBox.Show("Could not find item " & drItem.Item("ItemNum") & " in Master DB")
            Else
                tDSRrow.Item("Analyse") = True
            End If
        Next

        oNSItemAnalysis.CheckAndCopySubAnalysisItems()
        oDSRanalysis.markAllSubItems()
        oDSRanalysis.ListBasicComp()

        oNSItemAnalysis.markAllSubItems()
        oNSItemAnalysis.ListBasicComp()


        Dim drArray As DataRow()
        Dim tAnDataTable As DataTable
        Dim tviewAna As Data.DataView

        tAnDataTable = dsCurrEst.DSR_BM.DefaultView.ToTable

        ' Existing rows are marked deleted before the copies are imported, so the estimate holds
        ' only the current analysed set.
        DeleteRowsInTable(dsCurrEst.NSitems)
        DeleteRowsInTable(dsCurrEst.NS_RA)
        DeleteRowsInTable(dsCurrEst.NS_BM)

        tviewAna = dsEstMaster.DSR.DefaultView
        tviewAna.RowFilter = "Analyse=true"
        tAnDataTable = tviewAna.ToTable
        CopyToTable(tAnDataTable, dsCurrEst.NSitems)

        tviewAna = dsEstMaster.DSR_BM.DefaultView
        tviewAna.RowFilter = "Analyse=true"
        tAnDataTable = tviewAna.ToTable
        drArray = dsEstMaster.DSR.Select("Analyse=true", "SortBy", DataViewRowState.CurrentRows)
        ' Each analysed master item's analysis rows are copied one item at a time, with new row
        ' ids.
        For Each drItem In drArray
            copyDSRRAtoEstRA(drItem.Item("ItemNum"), dsCurrEst.NS_RA)
        Next

        CopyToTable(tAnDataTable, dsCurrEst.NS_BM)

        blnCalculating = False
    End Sub

    ''' <summary>
    ''' Marks every current row of the table deleted. Rows added since the last save disappear at
    ''' once, and the others remain as deletions to save.
    ''' </summary>
    Public Sub DeleteRowsInTable(ByVal pTable As DataTable)
        Dim drs As DataRow()
        drs = pTable.Select("", "", DataViewRowState.CurrentRows)
        For Each dr In drs
            dr.Delete()
        Next
    End Sub

    ''' <summary>
    ''' AcceptChanges on the source makes each row Unchanged. ImportRow keeps that state, and
    ''' SetAdded, which needs Unchanged rows, then makes each copy save as an insert. The source
    ''' table's own change state is lost.
    ''' </summary>
    Public Sub CopyToTable(ByVal pSourceTable As DataTable, ByVal DestTable As DataTable)
        pSourceTable.AcceptChanges()
        For Each dr As DataRow In pSourceTable.Rows
            DestTable.ImportRow(dr)
            DestTable.Rows(DestTable.Rows.Count - 1).SetAdded()
        Next
    End Sub

    ''' <summary>
    ''' Copies one item's master analysis rows, in SlNum order, into the given table. Each copy gets
    ''' a new GUID ItemId first, so it doesn't share the master row's id.
    ''' </summary>
    Private Sub copyDSRRAtoEstRA(ByVal pItemNum As String, ByVal pRAtable As DataTable)
        Dim tRAView As Data.DataView
        Dim tRAtable As DataTable

        tRAView = dsEstMaster.DSR_RA.DefaultView
        tRAView.RowFilter = "ItemNum = '" & pItemNum & "'"
        tRAView.Sort = "SlNum"
        tRAtable = tRAView.ToTable


        For i = 0 To tRAtable.Rows.Count - 1
            tRAtable.Rows(i).Item("ItemId") = Guid.NewGuid.ToString
        Next

        tRAtable.AcceptChanges()

        Dim tRArow As DataRow
        Dim pRArow As DataRow
        For Each tRArow In tRAtable.Rows
            pRAtable.ImportRow(tRArow)
            pRArow = pRAtable.Rows(pRAtable.Rows.Count - 1)
            pRArow.SetAdded()

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds BasicMatLab from scratch. For each current rate item, it computes a quantity factor
    ''' and expands every analysis row with SlNum below 10000 into basic components, and it
    ''' refreshes HasAnalysis on the way. The factor is Quantity ÷ UnitMod, rounded to 3 decimals,
    ''' and it is divided again by nDetCostFor when that differs from UnitMod.
    ''' </summary>
    Public Sub CalcBasicMatLab(ByVal pRAtable As DataTable, ByVal pDSRtable As DataTable)

        blnCalculating = True

        Dim drArray As DataRow()
        Dim drTemp As DataRow
        Dim drAnal As DataRow()
        Dim tItemName As String
        Dim tSortBy As String
        Dim qty As Double
        Dim AnalQty As Double
        Dim DetCostFor As Double

        drArray = dsCurrEst.BasicMatLab.Select("", "", DataViewRowState.CurrentRows)
        For Each drTemp In drArray
            drTemp.Delete()
        Next


        drArray = dsCurrEst.Items.Select("IsRateItem=true", "SortBy", DataViewRowState.CurrentRows)
        For Each dr As DataRow In drArray
            tItemName = dr.Item("ItemNum")
            tSortBy = dr.Item("SortBy")
            oJustification.CreateFullDesc(tItemName, tSortBy)

            qty = CDbl(dr.Item("Quantity"))
            AnalQty = CDbl(dr.Item("UnitMod"))
            DetCostFor = CDbl(dr.Item("nDetCostFor"))

            ' For example, a Quantity of 250 with a UnitMod of 10 gives 25. With an nDetCostFor of
            ' 100, that becomes 0.25.
            qty = Math.Round(qty / AnalQty, 3)
            If DetCostFor <> AnalQty Then
                qty = Math.Round(qty / DetCostFor, 3)
            End If

            drAnal = pRAtable.Select("ItemNum='" & tItemName & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
            If drAnal.Length > 0 Then
                dr.Item("HasAnalysis") = True
                For Each drAnalRow In drAnal
                    CalBasicMatLabForEachItem(tItemName, qty, drAnalRow, tSortBy, pRAtable, pDSRtable)
                Next
            Else
                dr.Item("HasAnalysis") = False
            End If
        Next

        blnCalculating = False
    End Sub

    ''' <summary>
    ''' Recursively turns one analysis row into basic quantities. A component whose CompId contains
    ''' a dot is expanded through its own analysis rows, with its quantity scaled down to that
    ''' component's nDetCostFor. Any other component is added to the BasicMatLab row for this item
    ''' and CompId. Rows without CompId, and longer ids starting with 999, are skipped.
    ''' </summary>
    Private Sub CalBasicMatLabForEachItem(ByVal pItemNum As String, ByVal pQty As Double, ByVal pdrAna As DataRow, _
                                          ByVal pSortBy As String, ByVal pRAtable As DataTable, ByVal pDSRtable As DataTable)

        Dim drTemp As DataRow()
        If pdrAna.Item("CompId") Is System.DBNull.Value Then Exit Sub
        Dim tCompId As String = CStr(pdrAna.Item("CompId"))
        If tCompId.Length > 4 Then
            If tCompId.StartsWith("999") Then Exit Sub
        End If

        If tCompId.Contains(".") Then 'comp is DSR item
            Dim qty, Unit As Double
            qty = pdrAna.Item("cQuantity")
            Unit = pdrAna.Item("nUnit")

            'getting rate and detCost of analysed item
            Dim drCompDSRanal As DataRow = pDSRtable.Rows.Find(tCompId)
            ' The component is looked up by primary key in the given DSR table. When it is absent,
            ' the row adds nothing.
            If drCompDSRanal Is Nothing Then Exit Sub
            Dim detWork As Double = CDbl(drCompDSRanal.Item("nDetCostFor"))


            ' For example, cQuantity 2 under a factor of 0.25, with an nDetCostFor of 10, gives
            ' 0.05. A leaf of cQuantity 3 below it then adds 0.15.
            qty = Math.Round(qty * pQty / detWork, 3)
            Dim drRA As DataRow() = pRAtable.Select("ItemNum='" & tCompId & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)

            If drRA.Length > 0 Then
                For Each dr As DataRow In drRA
                    CalBasicMatLabForEachItem(pItemNum, qty, dr, pSortBy, pRAtable, pDSRtable)
                Next
            End If

        Else 'comp is NS type item

            Dim qty, Unit As Double
            qty = pdrAna.Item("cQuantity")
            Unit = pdrAna.Item("nUnit")

            qty = Math.Round(qty * pQty, 3)

            ' There is one BasicMatLab row for each item and CompId pair. Repeats of the same
            ' component, through any path, add to its Quantity.
            drTemp = dsCurrEst.BasicMatLab.Select("ItemNum='" & pItemNum & "' and CompId='" & tCompId & "'", "", DataViewRowState.CurrentRows)
            If drTemp.Length > 0 Then
                drTemp(0).Item("Quantity") += qty
            Else
                ' Create the row
                Dim drBML As CurrentEstDataSet.BasicMatLabRow = dsCurrEst.BasicMatLab.NewBasicMatLabRow
                With drBML
                    .MatLabId = Guid.NewGuid.ToString
                    .ItemNum = pItemNum
                    .CompId = tCompId
                    .Quantity = qty
                    .SortBy = pSortBy
                    .cSortBy = oMasterDB.GetCompIdSortBy(tCompId)
                End With
                dsCurrEst.BasicMatLab.AddBasicMatLabRow(drBML)
            End If
        End If

        Dim drBML_BM As DataRow()
        ' This roll-up runs at the end of every call, recursive ones included. It recomputes each
        ' BML_BM row's total quantity and amount across all items from the BasicMatLab rows so
        ' far. Each BasicMatLab row's amount is Quantity × Rate ÷ nUnit to 2 decimals, with nUnit
        ' 0 counted as 1, and it is written only when the rate is not zero.
        drBML_BM = dsCurrEst.BML_BM.Select("", "cSortBy", DataViewRowState.CurrentRows)

        Dim Amount As Decimal
        Dim curAmount As Decimal
        Dim TotQty As Decimal
        Dim Quantity As Double
        Dim UnitMod As Double
        Dim Rate As Decimal

        For Each dr As DataRow In drBML_BM
            If dr.Item("Rate") IsNot System.DBNull.Value Then
                Rate = CDec(dr.Item("Rate"))
            Else
                Rate = 0
            End If

            drTemp = dsCurrEst.BasicMatLab.Select("CompId='" & dr.Item("CompId") & "'", "ItemNum", DataViewRowState.CurrentRows)

            Amount = 0
            TotQty = 0

            For Each drRow In drTemp
                Quantity = CDbl(drRow.Item("Quantity"))
                UnitMod = CDbl(drRow.Item("nUnit"))
                If UnitMod = 0 Then UnitMod = 1
                TotQty = TotQty + Quantity
                If Rate <> 0 Then
                    curAmount = Math.Round(Quantity * Rate / UnitMod, 2)
                    drRow.Item("Amount") = curAmount
                    Amount = Amount + curAmount
                End If
            Next

            ' A zero total is written as null, so the reports show it blank.
            dr.Item("Quantity") = If(TotQty = 0, DBNull.Value, CObj(TotQty))
            ' With a zero rate, no amount is added, so the total amount is written as null.
            dr.Item("Amount") = If(Amount = 0, DBNull.Value, CObj(Amount))

        Next

    End Sub

    ''' <summary>
    ''' Marks every row of the estimate's DSR, DSR_BM and DSR_RA tables deleted.
    ''' </summary>
    Public Sub DeleteAnalysisBRfromEstimate()

        DeleteAllRowsInTable(dsCurrEst.DSR)
        DeleteAllRowsInTable(dsCurrEst.DSR_BM)
        DeleteAllRowsInTable(dsCurrEst.DSR_RA)

    End Sub

    ''' <summary>
    ''' Has the same effect as DeleteRowsInTable: every current row is marked deleted from a
    ''' separate array taken by Select.
    ''' </summary>
    Public Sub DeleteAllRowsInTable(ByVal pTable As DataTable)
        Dim drs As DataRow()
        drs = pTable.Select("", "", DataViewRowState.CurrentRows)
        For Each dr In drs
            dr.Delete()
        Next
    End Sub

#End Region

End Class 'Estimate
