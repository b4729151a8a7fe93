' Maintains the item tables of the master dataset (dsEstMaster) and the current estimate
' (dsCurrEst): it renumbers serial and item numbers, builds padded SortBy keys, marks items and
' their dependants for deletion and deletes them, and syncs Quantity and InEstimate between the
' two datasets. Deletion pairs MarkOrphDepItemsForDelete, which sets DeleteItem and a DeleteLev
' code, with DeleteMarked, which removes rows in descending DeleteLev order. Renumbering runs
' MarkItemForCopyRenumber first, which writes status codes into Quantity, and then
' RenumberDSRitems, which moves rows coded 1 or 2 to their NewItemNum. The Excel imports and
' WriteBasicRatesToExcel go through OpenWorkBookWorkSheet. It stores a new workbook set and
' designer in the class fields and returns with the workbook-set lock held, so each caller
' releases that lock in its Finally block.
Imports torriVio.EstMasterDataSet
Imports SpreadsheetGear.Windows.Forms
Imports SpreadsheetGear
Imports System.Windows.Forms
Public Class MasterDB


    ''' <summary>
    ''' Designer window created by OpenWorkBookWorkSheet. Each call replaces it, and
    ''' ImportEstFromExcel disposes it in its Finally block.
    ''' </summary>
    Dim SpreadShtApp As WorkbookDesigner
    ''' <summary>
    ''' Workbook set from the latest OpenWorkBookWorkSheet call. Its lock is taken there and
    ''' released by the calling import or export method, so only one spreadsheet session is tracked
    ''' at a time.
    ''' </summary>
    Dim wbkSet As IWorkbookSet

    ''' <summary>
    ''' Gives the rate-analysis rows of one item fresh serial numbers 10, 20, 30… in their current
    ''' SlNum order. Only rows below 10000 are touched, so rows numbered 10000 or above keep their
    ''' values. Example: SlNum 5, 7, 12 become 10, 20, 30.
    ''' </summary>
    Public Sub RenumberDSRRAslnum(ByVal pItemNum As String)
        Dim dr As System.Data.DataRow
        Dim lslnum As Integer = 0
        ' The array is a snapshot taken before any SlNum changes, so rewriting SlNum inside the
        ' loop does not reorder the rows being visited.
        Dim drST() As DataRow = dsEstMaster.DSR_RA.Select("ItemNum='" & pItemNum & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
        For Each dr In drST
            lslnum += 10
            dr("SlNum") = lslnum
        Next

    End Sub


    ''' <summary>
    ''' Applies the same 10-step renumbering to every current Stamps row, ordered by its existing
    ''' SlNum.
    ''' </summary>
    Public Sub RenumberDesignation()

        Dim dr As DataRow
        Dim lslnum As Integer = 0
        Dim drST() As DataRow = dsEstMaster.Stamps.Select("", "SlNum", DataViewRowState.CurrentRows)
        For Each dr In drST
            lslnum += 10
            dr("SlNum") = lslnum
        Next

    End Sub

    ''' <summary>
    ''' Deletes every row flagged DeleteItem in either the master DSR table (pDeleteTable = 1) or
    ''' the estimate Items table (pDeleteTable = 3). For master rows, the item's DSR_RA and DSR_BM
    ''' rows are deleted along with it. For estimate rows, the matching master row is reset instead.
    ''' pPlaceDateId is not read here.
    ''' </summary>
    Public Sub DeleteMarked(ByVal pDeleteTable As Integer, ByVal pPlaceDateId As String)

        Dim tItNum As String
        Dim drItem() As DataRow
        Dim drRA() As DataRow
        Dim drST() As DataRow
        Dim ltable As DataTable = Nothing
        Dim tFilter As String = ""
        Dim tSubTable As DataTable = Nothing

        ' Only codes 1 and 3 choose a table. With any other code ltable stays Nothing, so the
        ' Select below is reached with no table.
        Select Case pDeleteTable
            Case 1
                ltable = dsEstMaster.DSR
                tFilter = ""
                tSubTable = dsEstMaster.SubHeads
            Case 3

                ltable = dsCurrEst.Items
                tFilter = ""
                tSubTable = dsCurrEst.SubHeads
        End Select

        ' Rows are taken in descending DeleteLev order, so rows added by MarkOrphDepItemsForDelete
        ' (levels 4, 3, 2) are deleted before the rows the user flagged (level 1).
        drItem = ltable.Select(tFilter & "DeleteItem=true", "DeleteLev Desc", DataViewRowState.CurrentRows)
        For nRows As Integer = 0 To drItem.Length - 1
            tItNum = drItem(nRows)("ItemNum")
            Select Case pDeleteTable
                Case 1
                    ' Deletes the analysis rows that belong to this item (DSR_RA rows whose
                    ' ItemNum is the item).
                    drRA = dsEstMaster.DSR_RA.Select("ItemNum='" & tItNum & "'", "SlNum", DataViewRowState.CurrentRows)
                    If drRA.Length > 0 Then
                        For K As Integer = 0 To drRA.Length - 1
                            drRA(K).Delete()
                        Next
                    End If
                    ' Deletes basic-material rows whose CompId equals the item number.
                    drRA = dsEstMaster.DSR_BM.Select("CompId='" & tItNum & "'", "CompId", DataViewRowState.CurrentRows)
                    If drRA.Length > 0 Then
                        For K As Integer = 0 To drRA.Length - 1
                            drRA(K).Delete()
                        Next
                    End If
                    drItem(nRows).Delete()

                Case 3

                    Dim tItemTyp As Integer = drItem(nRows)("ItemTyp")
                    drST = Nothing
                    Dim drmasterItem As DataRow = Nothing
                    ' The master row with the same ItemNum is no longer in the estimate, so its
                    ' InEstimate flag and Quantity are cleared. An estimate item with no master
                    ' row is simply deleted.
                    drmasterItem = dsEstMaster.DSR.FindByItemNum(tItNum)

                    If Not drmasterItem Is Nothing Then
                        drmasterItem("InEstimate") = False
                        drmasterItem("Quantity") = System.DBNull.Value
                    End If

                    drItem(nRows).Delete()

            End Select


        Next

        ' Runs once after all rows are deleted, so sub-heads are checked against the final set of
        ' remaining items.
        GlobalValues.oEstimate.DeleteSHnotRequired()

    End Sub

    ''' <summary>
    ''' Plans a renumbering of the master rows flagged IncludeInEst by writing a status code into
    ''' Quantity. 3 means no NewItemNum. 4 means a later duplicate of another row's NewItemNum. 5
    ''' means the NewItemNum already exists as an ItemNum. 6 means the NewItemNum's sub-head number
    ''' is not in SubHeads. 2 marks a planned child. Rows still coded 1 afterwards get their
    ''' descendants planned, and RenumberDSRitems then applies codes 1 and 2.
    ''' </summary>
    Public Sub MarkItemForCopyRenumber()

        Dim dr As DataRow
        Dim dr1 As DataRow
        Dim drIt() As DataRow
        Dim ltable As DSRDataTable = GlobalValues.dsEstMaster.DSR
        drIt = ltable.Select("IncludeInEst=true", "SortBy", DataViewRowState.CurrentRows)
        Dim nRows As Integer
        Dim X As Integer
        Dim tSubHead As String
        Dim drSubHead As DataRow
        Dim tNewItemNum As String
        Dim drChild As DataRow
        ' Any row without a NewItemNum is coded 3, which both later loops skip.
        For Each dr In drIt
            If dr("NewItemNum") Is DBNull.Value Then
                dr("Quantity") = 3
            End If
        Next
        For nRows = 0 To drIt.Length - 1
            ' Rows already coded 3 (no target) or 4 (a duplicate found earlier) are not checked
            ' again.
            If drIt(nRows)("Quantity") = 3 Or drIt(nRows)("Quantity") = 4 Then
                Continue For
            End If
            tNewItemNum = drIt(nRows)("NewItemNum")
            dr1 = ltable.FindByItemNum(tNewItemNum)
            ' The sub-head number is the part before the first dot, e.g. "15.2" gives 15. A number
            ' with no dot is its own sub-head.
            If tNewItemNum.IndexOf(".") < 0 Then
                tSubHead = tNewItemNum
            Else
                tSubHead = tNewItemNum.Substring(0, tNewItemNum.IndexOf("."))
            End If
            drSubHead = dsEstMaster.SubHeads.FindBySubHeadNo(CShort(tSubHead))
            ' The target number is already used by a master row, so the move would clash and the
            ' row is coded 5.
            If Not dr1 Is Nothing Then
                drIt(nRows)("Quantity") = 5
            Else
                ' The target's sub-head does not exist, so the row is coded 6.
                If drSubHead Is Nothing Then
                    drIt(nRows)("Quantity") = 6
                Else
                    ' Later rows in SortBy order that aim at the same NewItemNum are coded 4, so
                    ' only the earliest keeps its code. Rows already coded 3 or 4 are left alone.
                    For X = nRows + 1 To drIt.Length - 1
                        If drIt(X)("Quantity") = 3 Or drIt(X)("Quantity") = 4 Then
                            Continue For
                        End If
                        If drIt(X)("NewItemNum") = tNewItemNum Then
                            drIt(X)("Quantity") = 4
                        End If
                    Next
                End If
            End If
        Next

        ' A fresh selection: only rows that still have Quantity = 1 after the checks above take
        ' part in moving their children.
        drIt = ltable.Select("IncludeInEst=true and Quantity=1", "SortBy", DataViewRowState.CurrentRows)
        Dim tOldItemNum As String
        Dim nLenItemNum As Integer
        Dim tSortBy As String
        Dim drS() As DataRow
        Dim tNewItemNum1 As String
        For Each dr In drIt
            tOldItemNum = dr("ItemNum")
            nLenItemNum = tOldItemNum.Length()
            ' The ".*" pattern takes the rows below the item only, not siblings (12.30 for 12.3).
            drS = ltable.Select("ItemNum like '" & tOldItemNum & ".*'", "SortBy", DataViewRowState.CurrentRows)
            tNewItemNum = dr("NewItemNum")
            For Each drChild In drS
                If drChild("ItemNum") = tOldItemNum Then Continue For
                tSortBy = drChild("ItemNum")
                ' The child keeps its suffix after the parent's number. Old parent "12.3" moving
                ' to "15.1" sends child "12.3.2" to "15.1" & ".2" = "15.1.2".
                tNewItemNum1 = tNewItemNum & tSortBy.Substring(nLenItemNum)
                drChild("NewItemNum") = tNewItemNum1
                drChild("IncludeInEst") = True
                ' A child whose computed number is already taken is coded 5 and stays out of
                ' RenumberDSRitems. Otherwise it is coded 2 and moves with its parent.
                dr1 = ltable.FindByItemNum(tNewItemNum1)
                If dr1 Is Nothing Then
                    drChild("Quantity") = 2
                Else
                    drChild("Quantity") = 5
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Applies the plan from MarkItemForCopyRenumber. Each row coded 1 or 2 takes its NewItemNum as
    ''' ItemNum, with SortBy and SubHeadNo recomputed from it, and references in DSR_RA and DSR_BM
    ''' follow it.
    ''' </summary>
    Public Sub RenumberDSRitems()

        Dim tSortBy As String
        Dim tOldItemNum As String
        Dim tNewItemNum As String
        Dim dr As DataRow
        Dim ltable As DataTable = GlobalValues.dsEstMaster.DSR
        Dim drIt() As DataRow
        ' The chosen rows (Quantity=1) and their planned children (Quantity=2), both with
        ' IncludeInEst=true.
        drIt = ltable.Select("IncludeInEst=true and (Quantity =1 or Quantity=2)", "SortBy", DataViewRowState.CurrentRows)

        ' The rows are a snapshot selected before any ItemNum changes, so rows renamed in this
        ' loop are not selected again.
        For Each dr In drIt
            tOldItemNum = dr("ItemNum")
            tNewItemNum = dr("NewItemNum")
            tSortBy = GetSortBy(tNewItemNum)
            ' References are looked up by the old number held in tOldItemNum, so they can be
            ' rewritten in either order relative to the row itself.
            ReplaceItNumInRA_BMtables(tOldItemNum, tNewItemNum)
            dr("ItemNum") = tNewItemNum
            dr("SortBy") = tSortBy
            ' SubHeadNo is the leading number of the new ItemNum, e.g. "15.1.2" gives "15".
            If tNewItemNum.IndexOf(".") < 0 Then
                dr("SubHeadNo") = tNewItemNum
            Else
                dr("SubHeadNo") = tNewItemNum.Substring(0, tNewItemNum.IndexOf("."))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Builds a sort key from a dotted item number by left-padding each part with zeros. The second
    ''' part gets width 4 and all other parts width 2, and each part's width grows by the number of
    ''' trailing letters it carries. Blank input returns "". Parts longer than their width are kept
    ''' whole, because PadLeft never truncates.
    ''' </summary>
    Public Function GetSortBy(ByVal ItNum As String) As String

        Dim alphas As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        ItNum = ItNum.Trim()
        If ItNum = "" Then Return ""

        Dim strArr() As String = ItNum.Split(".")
        Dim nLe As Integer
        Dim nAlphas As Integer
        Dim tAlph As String
        Dim psize As Integer
        Dim tS As String = ""
        For nLe = 0 To strArr.Length - 1
            ' nLe = 1 is the second dotted part. Example widths for "12.3.5" are 2, 4 and 2.
            If nLe = 1 Then
                psize = 4
            Else
                psize = 2
            End If
            nAlphas = 0
            tAlph = strArr(nLe).ToUpper
            ' Counts letters at the end of the part only, scanning backwards until the first
            ' non-letter. "3A" gives 1 and "A3" gives 0.
            For nc As Integer = tAlph.Length - 1 To 0 Step -1
                If alphas.IndexOf(tAlph.Substring(nc, 1)) < 0 Then
                    Exit For
                Else
                    nAlphas += 1
                End If
            Next
            ' Worked example: "12.3a.5" → "12" stays "12"; "3a" is padded to 4 + 1 = 5 characters,
            ' giving "0003a"; "5" becomes "05". Each part is followed by a dot, so the result so
            ' far is "12.0003a.05.". The case of the letters is kept.
            tS &= strArr(nLe).PadLeft(psize + nAlphas, "0") & "."
        Next
        ' Removes the dot added after the last part.
        If tS <> "" Then tS = tS.Substring(0, tS.Length - 1)
        Return tS

    End Function

    ''' <summary>
    ''' Sort key for a component id: dotted ids use GetSortBy, and plain ids are left-padded to 7
    ''' characters, so "45" gives "0000045".
    ''' </summary>
    Public Function GetCompIdSortBy(ByVal pCompId As String) As String
        Dim tString As String
        pCompId = pCompId.Trim()
        If pCompId.IndexOf(".") >= 0 Then
            tString = GetSortBy(pCompId)
        Else
            tString = pCompId.PadLeft(7, "0")
        End If

        Return tString

    End Function

    ''' <summary>
    ''' Rewrites every reference to an item number from tItemNum to tNewItemNum. This covers DSR_RA
    ''' rows that use it as a component, DSR_RA rows that belong to it, and DSR_BM rows with it as
    ''' CompId.
    ''' </summary>
    Public Sub ReplaceItNumInRA_BMtables(ByVal tItemNum As String, ByVal tNewItemNum As String)

        Dim drArr() As DataRow
        Dim dr, dr1, dr2 As DataRow
        ' Analysis rows in which the item appears as a component of another item.
        drArr = dsEstMaster.DSR_RA.Select("CompId='" & tItemNum & "'", "cSortBy", DataViewRowState.CurrentRows)

        If drArr.Length > 0 Then
            For Each dr In drArr
                dr("CompId") = tNewItemNum
            Next
        End If

        ' Analysis rows owned by the item. Their cSortBy key is rebuilt from the new number, so
        ' they sort by it.
        drArr = dsEstMaster.DSR_RA.Select("ItemNum='" & tItemNum & "'", "cSortBy", DataViewRowState.CurrentRows)

        If drArr.Length > 0 Then
            For Each dr1 In drArr
                dr1("ItemNum") = tNewItemNum
                dr1("cSortBy") = GetSortBy(tNewItemNum)
            Next
        End If

        ' Basic-material rows keyed by the item number.
        drArr = dsEstMaster.DSR_BM.Select("CompId='" & tItemNum & "'", "CompId", DataViewRowState.CurrentRows)

        If drArr.Length > 0 Then
            For Each dr2 In drArr
                dr2("CompId") = tNewItemNum
            Next
        End If

    End Sub


    ''' <summary>
    ''' Returns the leading whole number of an item number, e.g. "12.3" → 12 and "7" → 7. An empty
    ''' string returns 0.
    ''' </summary>
    Public Function GetSubHeadNo(ByVal ItemNum As String) As Integer

        If ItemNum = "" Then Return 0
        Dim nInt As Integer
        Dim pos As Integer = ItemNum.IndexOf(".")
        Dim tSubHead As String
        If pos < 0 Then
            tSubHead = ItemNum
        Else
            tSubHead = ItemNum.Substring(0, pos)
        End If
        ' When the prefix is not numeric (e.g. "A1"), TryParse fails and nInt stays 0, the same
        ' result as an empty input.
        Integer.TryParse(tSubHead, nInt)
        Return nInt

    End Function

    ''' <summary>
    ''' Looks up the sub-head by its key. Nothing found means False.
    ''' </summary>
    Public Function IsSubHeadNoExists(ByVal SubHeadNo As Integer) As Boolean

        Dim dr As DataRow
        dr = dsEstMaster.SubHeads.FindBySubHeadNo(SubHeadNo)
        If dr Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Looks up the master row by its ItemNum key. Nothing found means False.
    ''' </summary>
    Public Function IsItemNumExists(ByVal ItemNum As String) As Boolean

        Dim dr As DataRow
        dr = dsEstMaster.DSR.FindByItemNum(ItemNum)
        If dr Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Overload that clears the selection on all rows, not only NS items.
    ''' </summary>
    Public Sub ClearSelection(ByVal curDataTable As DataTable, ByVal pSelectField As String, ByVal DataField As String, ByVal SetInEst As Boolean, ByVal dgvItems As DataGridView)
        ClearSelection(False, curDataTable, pSelectField, DataField, SetInEst, dgvItems)
    End Sub


    ''' <summary>
    ''' Unticks every row whose pSelectField is true and clears its DataField. With SetInEst it then
    ''' re-reads Quantity and InEstimate from the estimate's Items. With pNSitems only rows of
    ''' ItemTyp 3 are touched. When a grid is passed, its pending edit is committed and its
    ''' BindingSource filter is removed for the loop and restored afterwards.
    ''' </summary>
    Public Sub ClearSelection(ByVal pNSitems As Boolean, ByVal curDataTable As DataTable, ByVal pSelectField As String, ByVal DataField As String, ByVal SetInEst As Boolean, ByVal dgvItems As DataGridView)

        ' The flag is raised for the whole update and lowered at the end. Other code can read
        ' GlobalValues.blnCalculating while the rows change.
        GlobalValues.blnCalculating = True
        Dim drs() As DataRow
        Dim dr, dr1 As DataRow
        Dim tBindingFilter As String = ""

        ' EndEdit pushes any value still being typed in the grid into its row, so the Select below
        ' sees it.
        If Not dgvItems Is Nothing Then
            dgvItems.EndEdit()
            tBindingFilter = CType(dgvItems.DataSource, BindingSource).Filter
            CType(dgvItems.DataSource, BindingSource).Filter = ""
        End If
        ' ItemTyp 3 is the type that ImportNSitemsFromExcel gives items whose number starts with
        ' "N".
        If pNSitems Then
            drs = curDataTable.Select(pSelectField & "=true and ItemTyp=3", "SortBy", DataViewRowState.CurrentRows)
        Else
            drs = curDataTable.Select(pSelectField & "=true", "SortBy", DataViewRowState.CurrentRows)
        End If
        For Each dr In drs
            dr(pSelectField) = False
            ' DataField is written only when it is not already DBNull.
            If Not dr(DataField) Is DBNull.Value Then
                dr(DataField) = DBNull.Value
            End If
            dr.EndEdit()
            ' When DataField is "Quantity", as in the Excel imports, Quantity is first cleared
            ' here and then refilled from the estimate item of the same ItemNum. It stays DBNull
            ' if the estimate has no such item.
            If SetInEst Then
                dr1 = dsCurrEst.Items.FindByItemNum(dr("ItemNum"))
                If dr1 Is Nothing Then
                    dr("Quantity") = System.DBNull.Value
                    dr("InEstimate") = False
                Else
                    dr("Quantity") = dr1("Quantity")
                    dr("InEstimate") = True
                End If
            End If
        Next

        ' Puts back the filter saved before the loop and repaints the grid.
        If Not dgvItems Is Nothing Then
            CType(dgvItems.DataSource, BindingSource).Filter = tBindingFilter
            dgvItems.Refresh()
        End If

        GlobalValues.blnCalculating = False

    End Sub


    ''' <summary>
    ''' Re-syncs Quantity and InEstimate for rate items from the estimate's Items by ItemNum. With
    ''' pNSitems only rows of the current NS PlaceDateID are included.
    ''' </summary>
    Public Sub SetInEstimate(ByVal pNSitems As Boolean, ByVal curDataTable As DataTable)

        Dim drs() As DataRow
        Dim dr, dr1 As DataRow
        If pNSitems Then
            ' The PlaceDateID comes from oEstimate.currentNSplaceDateID at the time of the call.
            drs = curDataTable.Select("PlaceDateID = '" & GlobalValues.oEstimate.currentNSplaceDateID & "' " & _
                                         "and isRateItem = true", "SortBy", DataViewRowState.CurrentRows)
        Else
            drs = curDataTable.Select("isRateItem = true", "SortBy", DataViewRowState.CurrentRows)
        End If
        For Each dr In drs
            dr1 = dsCurrEst.Items.FindByItemNum(dr("ItemNum"))
            If dr1 Is Nothing Then
                dr("Quantity") = DBNull.Value
                dr("InEstimate") = False
            Else
                dr("Quantity") = dr1("Quantity")
                dr("InEstimate") = True
            End If
        Next

    End Sub


    ''' <summary>
    ''' Extends the user's deletion marks before DeleteMarked runs. Flagged rows get DeleteLev 1.
    ''' Their descendants get level 2. For the master table, items whose analysis uses a marked item
    ''' as a component get level 4. Ancestors left without any unmarked children get level 3 through
    ''' MarkRedundantItems.
    ''' </summary>
    Public Sub MarkOrphDepItemsForDelete(ByVal pDeleteTable As Integer, ByVal pPlaceDateId As String, ByVal pFilterPanel As CustomControls.FilterItemsPanel)

        Dim DsrRows() As DataRow
        Dim tDSR As DataRow
        Dim FilterPref As String
        Dim SortFiltersTable As DataTable
        Dim ItNum As String
        Dim drDel() As DataRow

        Dim ItemsTable As DataTable = Nothing
        FilterPref = ""
        SortFiltersTable = Nothing
        ' Code 1 works on the master DSR with DSR_RA as the analysis table. Code 3 works on the
        ' estimate Items and has no analysis table, so the component search below is skipped.
        Select Case pDeleteTable
            Case 1
                ItemsTable = dsEstMaster.DSR
                FilterPref = ""
                SortFiltersTable = dsEstMaster.DSR_RA
            Case 3
                ItemsTable = dsCurrEst.Items
                FilterPref = ""
        End Select
        ' Every row the user flagged is set to level 1, overwriting any earlier level.
        DsrRows = ItemsTable.Select(FilterPref & "DeleteItem=true", "SortBy", DataViewRowState.CurrentRows)
        For Each tDSR In DsrRows
            tDSR("DeleteLev") = 1
        Next

        ' Selects the same rows again, now carrying level 1. Descendants marked in the loop below
        ' are not in this snapshot, so the outer loop visits only the user's own rows.
        DsrRows = ItemsTable.Select(FilterPref & "DeleteItem=true", "SortBy", DataViewRowState.CurrentRows)

        For Each tDSR In DsrRows
            ItNum = tDSR("ItemNum")
            ' "%" matches any suffix, so "12.3.%" takes children at every depth below 12.3 but not
            ' the sibling 12.30.
            drDel = ItemsTable.Select(FilterPref & "ItemNum like '" & ItNum & ".%'", "SortBy", DataViewRowState.CurrentRows)
            For Each dr2 As DataRow In drDel
                If dr2("DeleteItem") Is DBNull.Value OrElse dr2("DeleteItem") = False Then
                    dr2("DeleteItem") = True
                    dr2("DeleteLev") = 2
                    ' Only rows newly marked here get level 2. A row the user flagged keeps level
                    ' 1, and its users are found when the outer loop reaches it.
                    If pDeleteTable = 1 Or pDeleteTable = 2 Then MarkItemsWithSubAnalysisItem(dr2("ItemNum"), ItemsTable, SortFiltersTable, FilterPref)
                End If
            Next
            If pDeleteTable = 1 Or pDeleteTable = 2 Then
                MarkItemsWithSubAnalysisItem(ItNum, ItemsTable, SortFiltersTable, FilterPref)
            End If
        Next
        ' Runs after all descendants are marked, so only rows still unmarked count as surviving
        ' children.
        MarkRedundantItems(ItemsTable, FilterPref)

        'The following code is used to set the dscMasterDB to unit filter off = showSelected
        pFilterPanel.ComboBoxSelectedItems.SelectedIndex = 1
        pFilterPanel.ComboBoxRateItems.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Finds the DSR_RA rows whose Compid is pItemNum. Each such row's ItemNum is an item whose
    ''' analysis uses pItemNum, and that item is marked with DeleteLev 4 unless it is already
    ''' marked. pFilterPref is put in front of the expression as it stands.
    ''' </summary>
    Private Sub MarkItemsWithSubAnalysisItem(ByVal pItemNum As String, ByVal pItemTable As DataTable, ByVal pRAtable As DataTable, ByVal pFilterPref As String)

        Dim ItNum As String
        Dim DrItNumArr() As DataRow
        Dim DrItem() As DataRow
        Dim drowItem As DataRow
        ' A component may appear in many analyses, so one call can mark several items.
        DrItNumArr = pRAtable.Select(pFilterPref & " Compid = '" & pItemNum & "'", "cSortBY", DataViewRowState.CurrentRows) 'take compId

        For Each drowItem In DrItNumArr
            ItNum = drowItem("ItemNum")
            DrItem = pItemTable.Select(pFilterPref & " ItemNum='" & ItNum & "'", "SortBY", DataViewRowState.CurrentRows)
            If DrItem.Length > 0 Then
                ' An item already marked keeps its existing DeleteLev, so a level 1 or 2 mark is
                ' not replaced by 4.
                If DrItem(0)("DeleteItem") Is DBNull.Value OrElse DrItem(0)("DeleteItem") = False Then
                    DrItem(0)("DeleteItem") = True
                    DrItem(0)("DeleteLev") = 4
                    DrItem(0).EndEdit()
                End If
            End If
        Next


    End Sub

    ''' <summary>
    ''' For each level-1 row, walks up its chain from GetItemComponents. Each entry that has no
    ''' unmarked child left is marked with DeleteLev 3. The walk stops at the first entry that still
    ''' has an unmarked child.
    ''' </summary>
    Private Sub MarkRedundantItems(ByVal pItemTable As DataTable, ByVal FilterPref As String)

        Dim DrARow() As DataRow
        Dim DrRow() As DataRow
        Dim ItemArr() As String
        Dim drowItem As DataRow
        Dim ItemNum As String
        ' Starting value for the ancestor check. Only an item number beginning with "9999999."
        ' would be skipped on the first row.
        Dim prevItNum As String = "9999999" ' not to be deleted
        Dim Y As Integer
        ' Rows come in SortBy order, so descendants follow their ancestor. A row below the
        ' previously processed number (that number and a ".") is skipped, because that row's
        ' ancestors have already been checked.
        DrRow = pItemTable.Select(FilterPref & "DeleteItem = true and DeleteLev = 1", "SortBy", DataViewRowState.CurrentRows)
        For Each drowItem In DrRow
            ItemNum = drowItem("ItemNum")
            If ItemNum.StartsWith(prevItNum & ".") Then
                Continue For
            Else
                ' ItemArr comes from GetItemComponents. Its entries are used below as item numbers
                ' whose children are matched with ".*".
                ItemArr = GlobalValues.oEstimateCalc.GetItemComponents(ItemNum)
                ' The walk starts at the second-to-last entry and goes back to the first, so the
                ' last entry is never looked at here.
                For Y = ItemArr.Length - 2 To 0 Step -1
                    ' Any unmarked child of this entry ends the walk, because it and every entry
                    ' before it are still needed.
                    DrARow = pItemTable.Select(FilterPref & "ItemNum like '" & ItemArr(Y) & ".*' and  DeleteItem = false", "Sortby", DataViewRowState.CurrentRows)
                    If DrARow.Length <> 0 Then Exit For
                    ' The entry itself is marked only if it exists and is not yet marked. The walk
                    ' then goes on to the next entry back.
                    DrARow = pItemTable.Select(FilterPref & "ItemNum = '" & ItemArr(Y) & "' and  DeleteItem = false", "Sortby", DataViewRowState.CurrentRows)
                    If DrARow.Length > 0 Then
                        DrARow(0)("DeleteItem") = True
                        DrARow(0)("DeleteLev") = 3
                        DrARow(0).EndEdit()
                    End If
                Next
            End If
            prevItNum = ItemNum
        Next

    End Sub

    ''' <summary>
    ''' Clears InEstimate and Quantity on every live row of the given table. Values are written only
    ''' where they differ from the cleared state.
    ''' </summary>
    Public Sub ClearInEstimate(ByVal curDataTable As DataTable)

        For Each dr As DataRow In curDataTable.Rows
            ' The fields of a Deleted row cannot be read, so such rows, and Detached ones, are
            ' skipped.
            If dr.RowState = DataRowState.Deleted Or dr.RowState = DataRowState.Detached Then Continue For
            ' A DBNull InEstimate is left as DBNull and not turned into False.
            If dr("inestimate") IsNot DBNull.Value AndAlso dr("inestimate") = True Then dr("inestimate") = False
            If dr("Quantity") IsNot DBNull.Value Then dr("Quantity") = DBNull.Value
        Next

    End Sub

    ''' <summary>
    ''' Checks a unit against the LKunit table. A blank unit shows a message and returns False. An
    ''' unknown unit asks the user whether to add it: No returns False, and Yes adds a row with just
    ''' the Unit column and returns True.
    ''' </summary>
    Public Function IsUnitExists(ByVal pUnit As String) As Boolean
        'Returns true when value selected by user
        pUnit = pUnit.Trim()
        If pUnit = "" Then
            MessageBox.Show("Unit cannot be blank", "MelsaRo")
            Return False
        End If
        ' The unit has already been trimmed, so " m " and "m" find the same row.
        Dim dr As DataRow = dsEstMaster.LKunit.FindByUnit(pUnit)
        If dr Is Nothing Then
            If MessageBox.Show("The unit - " & pUnit & " is not found in unit table" _
                & vbNewLine & "Do you want to add it to the table?", "MelsaRo", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Return False
            End If
            ' The row is added to the local table only, with every column except Unit left at its
            ' default.
            dr = dsEstMaster.LKunit.NewRow()
            dr("Unit") = pUnit
            dsEstMaster.LKunit.Rows.Add(dr)
        End If

        Return True


    End Function

    ''' <summary>
    ''' Goes through every live master DSR row. It sets ItemTyp to DSRItems, turns a zero Rate into
    ''' DBNull and sets IsRateItem for a non-zero Rate, and recomputes SubHeadNo from ItemNum. The
    ''' lbl argument is not used, and no SortBy value is written here.
    ''' </summary>
    Public Sub CreateSortByandSplitUnit(ByVal lbl As ToolStripStatusLabel)

        Dim tItNum As String
        Dim dr As DataRow

        For Each dr In dsEstMaster.DSR.Rows
            If dr.RowState = DataRowState.Deleted Or dr.RowState = DataRowState.Detached Then Continue For
            With dr
                tItNum = dr("ItemNum")
                dr("ItemTyp") = CustomControls.DSRitem.DSRItems
                ' Rows whose Rate is already DBNull keep their current IsRateItem value.
                If dr("Rate") IsNot DBNull.Value Then
                    If dr("Rate") = 0 Then
                        dr("Rate") = DBNull.Value
                    Else
                        dr("IsRateItem") = True
                    End If
                End If

                dr("SubHeadNo") = GetSubHeadNo(tItNum)
            End With
        Next

        MessageBox.Show("Sortby created and units have been split")

    End Sub

    ''' <summary>
    ''' Left-pads every live DSR_BM CompID with zeros to at least 4 characters.
    ''' ImportBasicRatesFromExcel pads short codes the same way before looking them up.
    ''' </summary>
    Public Sub SplitBMunit()

        Dim tItNum As String
        Dim dr As DataRow

        For Each dr In dsEstMaster.DSR_BM.Rows
            If dr.RowState = DataRowState.Deleted Or dr.RowState = DataRowState.Detached Then Continue For
            With dr
                tItNum = dr("CompID")
                ' "7" becomes "0007". A code of 4 or more characters is unchanged.
                tItNum = tItNum.PadLeft(4, "0")
                dr("CompID") = tItNum
            End With

        Next

        MessageBox.Show("Basic materials units have been split")

    End Sub


    ''' <summary>
    ''' Builds an estimate selection from a spreadsheet the user picks. Column A holds item numbers
    ''' starting at the second row, and the first blank cell ends the list. Numbers starting with
    ''' "N" or "M" are added to the master as new items of type 3 or 2. Any other number is looked
    ''' up in the master and ticked, with its quantity taken from column B.
    ''' </summary>
    Public Sub ImportEstFromExcel()

        Try
            Dim tItNum As String
            Dim tQty As Double
            Dim dr As DSRRow
            Dim tRow As Integer

            Dim lsht As IWorksheet
            Try
                ' A failed open, including a cancelled file dialog, shows one message and returns.
                ' The Finally block below still runs.
                lsht = openWorkSheet()
            Catch ex As Exception
                MessageBox.Show("Select a excel compatible workbook")
                Return
            End Try

            Dim dvSchItems As DataView = dsEstMaster.DSR.DefaultView
            Dim oAddItmOpt As New AddItemOptions
            ' Clears all previous IncludeInEst ticks and quantities, then re-reads the quantities
            ' of items already in the estimate, so the sheet's items are added on top of the
            ' current estimate.
            ClearSelection(dsEstMaster.DSR, "IncludeInEst", "Quantity", True, Nothing)
            ' Cells are zero-based, so row 1 is the second sheet row and row 0 is left for
            ' headings.
            tRow = 1

            Do
                If Trim(lsht.Cells(tRow, 0).Value) = "" Then Exit Do
                tItNum = Trim(lsht.Cells(tRow, 0).Value)
                ' The new item's number is produced by AddItemOptions, not taken from column A.
                ' Only the first letter decides the item type. The returned flag is not checked,
                ' so a failed row is passed over and the loop goes on.
                If tItNum.StartsWith("N") Then
                    AddNSMDSRitems(lsht, tRow, oAddItmOpt, dvSchItems, 3, True)
                ElseIf tItNum.StartsWith("M") Then
                    AddNSMDSRitems(lsht, tRow, oAddItmOpt, dvSchItems, 2, True)
                Else
                    ' A number not in the master shows a message and the loop moves to the next
                    ' row.
                    dr = dsEstMaster.DSR.FindByItemNum(tItNum)
                    tQty = lsht.Cells(tRow, 1).Value
                    If dr Is Nothing Then
                        MessageBox.Show("Could not find item " & tItNum & " in master schedule")
                    Else
                        dr("IncludeInEst") = True
                        ' A blank or zero quantity leaves the Quantity set by ClearSelection in
                        ' place.
                        If tQty <> 0 Then dr("Quantity") = tQty
                        GlobalValues.oEstimateCalc.SelDeSelMainItems(tItNum, True, dvSchItems, "IncludeInEst")
                    End If
                End If
                tRow += 1
            Loop

            MessageBox.Show("Items have been imported. Click the copy" & vbNewLine & _
                            "to estimate button in Select items from Master DB form " & vbNewLine & _
                            "to copy the items to estimate", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Both release steps sit in a Try with an empty Catch, so a lock that was never taken
            ' or a designer already gone does not throw from Finally.
            Try
                wbkSet.ReleaseLock()
                SpreadShtApp.Dispose()
            Catch ex As Exception
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Adds NS ("N", type 3) and modified-schedule ("M", type 2) items from a spreadsheet to the
    ''' master, without estimate quantities. Rows with any other prefix get a warning and are
    ''' skipped. A cancelled or failed open returns without a message.
    ''' </summary>
    Public Sub ImportNSitemsFromExcel()

        Try
            Dim nt As Integer
            Dim lsht As IWorksheet
            Dim dvSchItems As DataView
            Dim tItemT As Integer
            Dim tItmNum As String

            Try
                lsht = openWorkSheet()
            Catch ex As Exception
                Return
            End Try

            Dim oAddItmOpt As New AddItemOptions
            dvSchItems = dsEstMaster.DSR.DefaultView
            ClearSelection(dsEstMaster.DSR, "IncludeInEst", "Quantity", True, Nothing)
            nt = 1
            Do
                ' Column A is read from the second sheet row on, and the first blank cell ends the
                ' import.
                tItmNum = Trim(lsht.Cells(nt, 0).Value)
                If tItmNum = "" Then Exit Do
                If tItmNum.StartsWith("N") Then
                    tItemT = 3
                ElseIf tItmNum.StartsWith("M") Then
                    tItemT = 2
                Else
                    MessageBox.Show("The column should contain either NS or Modified Schedule item", _
                                    "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' The row counter must advance before Continue Do, otherwise the same row
                    ' would be read again forever.
                    nt += 1
                    Continue Do
                End If
                AddNSMDSRitems(lsht, nt, oAddItmOpt, dvSchItems, tItemT, False)
                nt += 1
            Loop

            MessageBox.Show("Import of items Completed", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Try
                wbkSet.ReleaseLock()
            Catch ex As Exception
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Adds one new master row from sheet row I. Column B names the existing item to place it
    ''' after, C is the description, and D, E and F are unit multiplier, unit and rate. G is the
    ''' quantity when forEst is set. oAddItemOpt keeps ItemNumAfterProperty between rows, so a blank
    ''' column B places the row relative to the number set by an earlier row.
    ''' </summary>
    Private Function AddNSMDSRitems(ByVal Sht As IWorksheet, ByVal I As Integer, _
                                    ByVal oAddItemOpt As AddItemOptions, _
                                    ByVal dvSchItems As DataView, _
                                    ByVal tItemT As Integer, ByVal forEst As Boolean) As Boolean

        Dim dr As DSRRow
        Dim tRate, tQty As Double
        Dim tUnit As String
        Dim tItmNumAfter, tItNo As String
        Dim SHNo As Integer

        ' Column B is read as the item after which the new one goes.
        tItmNumAfter = Trim(Sht.Cells(I, 1).Value)
        ' A blank column B needs an anchor from an earlier row. The message reports the one-based
        ' sheet row, so I = 4 shows "Row - 5".
        If tItmNumAfter = "" And oAddItemOpt.ItemNumAfterProperty = String.Empty Then
            MessageBox.Show("Sub Items should be placed below main items Row - " & I + 1)
            Return False
        End If

        ' A blank column B uses the stored anchor with ItemLevelProperty False. A filled one must
        ' name an existing master item and sets ItemLevelProperty True.
        If tItmNumAfter = "" Then
            oAddItemOpt.ItemLevelProperty = False
        Else
            dr = dsEstMaster.DSR.FindByItemNum(tItmNumAfter)
            If dr Is Nothing Then
                MessageBox.Show("Could not find Item Num " & tItmNumAfter & vbNewLine & "in Master Database")
                ' Clearing the anchor makes the following blank-B rows fail too, until a row names
                ' a valid item again.
                oAddItemOpt.ItemNumAfterProperty = String.Empty
                Return False
            End If
            oAddItemOpt.ItemNumAfterProperty = tItmNumAfter
            oAddItemOpt.ItemLevelProperty = True
        End If

        ' GenerateNewItemNum fills in NewItemNumProperty and SubHeadNoProperty from the anchor and
        ' level set above. An empty number or sub-head 0 rejects the row.
        oAddItemOpt.GenerateNewItemNum()
        tItNo = oAddItemOpt.NewItemNumProperty
        SHNo = oAddItemOpt.SubHeadNoProperty

        If tItNo = "" Then
            MessageBox.Show("Could not generate item number")
            Return False
        End If
        If SHNo = 0 Then
            MessageBox.Show("The Item number should start with existing SH no.")
            Return False
        End If

        dr = dsEstMaster.DSR.NewDSRRow()

        With dr
            .ItemNum = oAddItemOpt.NewItemNumProperty
            .ItemTyp = tItemT
            .SubHeadNo = oAddItemOpt.SubHeadNoProperty
            .Sortby = GetSortBy(.ItemNum)
            .Description = Trim(Sht.Cells(I, 2).Value)
            ' A blank column D makes a heading-like row with IsRateItem False and no unit, rate or
            ' multiplier.
            If Trim(Sht.Cells(I, 3).Value) = "" Then
                .IsRateItem = False
            Else
                .IsRateItem = True
                tQty = Sht.Cells(I, 3).Value
                ' A zero or blank multiplier is taken as 1, so "per 1 unit" needs no entry.
                If tQty = 0 Then tQty = 1
                tUnit = Trim(Sht.Cells(I, 4).Value)
                tRate = Sht.Cells(I, 5).Value
                ' A blank unit or zero rate rejects the row and clears the anchor before the row
                ' is added.
                If tQty = 0 Or tUnit = "" Or tRate = 0 Then
                    MessageBox.Show("Error in unit and / or rate")
                    oAddItemOpt.ItemNumAfterProperty = ""
                    Return False
                End If
                .UnitMod = tQty
                .Unit = tUnit
                .Rate = tRate
            End If
            .IncludeInEst = True
            ' The estimate quantity from column G is read only for estimate imports.
            If forEst Then
                .Quantity = Sht.Cells(I, 6).Value
            End If

        End With
        dsEstMaster.DSR.AddDSRRow(dr)

        ' After a row placed by an explicit column B, the anchor moves to the new item. Following
        ' rows with a blank column B are then placed relative to it.
        If tItmNumAfter <> "" Then
            oAddItemOpt.ItemNumAfterProperty = tItNo
        End If

    End Function


    ''' <summary>
    ''' Writes basic resource rows to a new spreadsheet so market rates can be entered in column F
    ''' and read back by ImportBasicRatesFromExcel. The rows come from the master or the estimate,
    ''' chosen by pAnalysisType. createWorkSheet(False) leaves the workbook-set lock held, and the
    ''' Finally block releases it.
    ''' </summary>
    Public Sub WriteBasicRatesToExcel(ByVal pAnalysisType As AnalysisTypeEnum)

        Try
            Dim lsht As IWorksheet
            Try
                lsht = createWorkSheet(False)
            Catch ex As Exception
                MessageBox.Show("Could not write basic resource rates to excel compatible spreadsheet")
                Return
            End Try

            Dim BMrows() As DataRow = Nothing
            ' DSR analysis and NS analysis read the master's DSR_BM. Justification reads the
            ' estimate's DSR_BM and the total-resources report its BML_BM. Only NS analysis
            ' includes rows of every CompType.
            Select Case pAnalysisType
                Case AnalysisTypeEnum.DSRanalysis
                    BMrows = dsEstMaster.DSR_BM.Select("Analyse=true and CompType=1", "cSortBy", DataViewRowState.CurrentRows)
                Case AnalysisTypeEnum.NSItemAnalysis
                    BMrows = dsEstMaster.DSR_BM.Select("Analyse=true", "cSortBy", DataViewRowState.CurrentRows)
                Case AnalysisTypeEnum.Justification
                    BMrows = dsCurrEst.DSR_BM.Select("Analyse=true and CompType=1", "cSortBy", DataViewRowState.CurrentRows)
                Case AnalysisTypeEnum.TotalBasicResources
                    BMrows = dsCurrEst.BML_BM.Select("Analyse=true and CompType=1", "cSortBy", DataViewRowState.CurrentRows)
            End Select

            Dim BMrow As DataRow
            Dim tRow As Integer = 2

            ' Layout, zero-based: row 0 holds the name of work, row 1 the headings, and data
            ' starts at row 2. Columns hold code, description, nUnit, unit description, schedule
            ' rate and the rate in F. The import reads the same rows and columns.
            With lsht

                .Cells(0, 0).Value = "N/W: " & dsCurrEst.EstData.Rows(0)("NameOfWork")
                .Cells(0, 0).WrapText = False
                .Cells(1, 0).Value = "Code"
                .Cells(1, 1).Value = "Description"
                .Cells(1, 2).Value = ""
                .Cells(1, 3).Value = "Unit"
                .Cells(1, 5).Value = "Rate"
                ' For the estimate reports column E shows the schedule rate (DSRrate) and F the
                ' current Rate. For NS analysis E shows Rate and F shows NSRate. The DSR analysis
                ' has only the F "Rate" heading.
                If pAnalysisType = AnalysisTypeEnum.Justification Or pAnalysisType = AnalysisTypeEnum.TotalBasicResources Then
                    .Cells(1, 4).Value = "Sch/Est Rate"
                    .Cells(1, 5).Value = "Market Rate"
                ElseIf pAnalysisType = AnalysisTypeEnum.NSItemAnalysis Then
                    .Cells(1, 4).Value = "Sch Rate"
                    .Cells(1, 5).Value = "Market Rate"
                End If
                ' With no matching rows, or an analysis type not listed above, only the headings
                ' are written.
                For Each BMrow In BMrows
                    .Cells(tRow, 0).Value = BMrow("CompId")
                    .Cells(tRow, 1).Value = BMrow("CompDesc")
                    .Cells(tRow, 2).Value = BMrow("nUnit")
                    .Cells(tRow, 3).Value = BMrow("UnitDesc")
                    If pAnalysisType = AnalysisTypeEnum.NSItemAnalysis Then
                        If BMrow("Rate") IsNot Nothing Then
                            .Cells(tRow, 4).Value = BMrow("Rate")
                        End If
                        If BMrow("NSRate") IsNot Nothing Then
                            .Cells(tRow, 5).Value = BMrow("NSRate")
                        End If
                    Else
                        If BMrow("Rate") IsNot Nothing Then
                            .Cells(tRow, 5).Value = BMrow("Rate")
                        End If
                        If pAnalysisType = AnalysisTypeEnum.Justification Or pAnalysisType = AnalysisTypeEnum.TotalBasicResources Then
                            .Cells(tRow, 4).Value = BMrow("DSRrate")
                        End If
                    End If
                    tRow += 1
                Next

            End With

            MessageBox.Show("Basic resource rates have been written to excel compatible spreadsheet." & vbNewLine & _
                            "Enter the market rates in the F column, save and close the spreadsheet" & vbNewLine & _
                            "Then import the market rates into the program", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Try
                wbkSet.ReleaseLock()
            Catch ex As Exception
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Reads rates back from column F of a spreadsheet laid out by WriteBasicRatesToExcel, matching
    ''' column A codes against CompId through a DataView sorted on CompId. NS analysis writes into
    ''' NSRate and the others into Rate. Codes not found and blank rates are gathered into one
    ''' warning message.
    ''' </summary>
    Public Sub ImportBasicRatesFromExcel(ByVal pAnalysisType As AnalysisTypeEnum)

        Try
            Dim tItemCode As String
            Dim tRow, NotFound, nvBlank As Integer
            Dim drv() As DataRowView
            Dim dv1 As DataView
            Dim BMrows() As DataRow
            Dim tRateField As String
            Dim tNotFound As String
            Dim tNvBlank As String
            Dim lsht As IWorksheet
            Try
                lsht = openWorkSheet()
            Catch ex As Exception
                MessageBox.Show("Could not import basic resource rates")
                Return
            End Try

            dv1 = Nothing
            BMrows = Nothing
            tRateField = "Rate"
            ' FindRows searches on the view's Sort column, so each view is sorted on CompId. The
            ' RowFilter limits which rows can be matched.
            Select Case pAnalysisType
                Case AnalysisTypeEnum.DSRanalysis
                    dv1 = dsEstMaster.DSR_BM.DefaultView
                    dv1.RowFilter = ""
                    dv1.Sort = "CompId"
                Case AnalysisTypeEnum.NSItemAnalysis
                    dv1 = dsEstMaster.DSR_BM.DefaultView
                    dv1.RowFilter = "Analyse=true"
                    dv1.Sort = "CompId"
                    tRateField = "NSRate"
                Case AnalysisTypeEnum.Justification
                    dv1 = dsCurrEst.DSR_BM.DefaultView
                    dv1.RowFilter = "Analyse=true and CompType=1"
                    dv1.Sort = "CompId"
                    ' For the two estimate reports the current rates are cleared first. Any rate
                    ' still DBNull after the import was missing from the sheet and is reported
                    ' below.
                    BMrows = dsCurrEst.DSR_BM.Select("Analyse=true and CompType = 1", "CompId", DataViewRowState.CurrentRows)
                    For Each BMrow As DataRow In BMrows
                        BMrow("Rate") = DBNull.Value
                    Next
                Case AnalysisTypeEnum.TotalBasicResources
                    dv1 = dsCurrEst.BML_BM.DefaultView
                    dv1.RowFilter = "Analyse=true and CompType=1"
                    dv1.Sort = "CompId"
                    BMrows = dsCurrEst.BML_BM.Select("Analyse=true and CompType = 1", "CompId", DataViewRowState.CurrentRows)
                    For Each BMrow As DataRow In BMrows
                        BMrow("Rate") = DBNull.Value
                    Next
            End Select

            tRow = 2
            NotFound = 0
            nvBlank = 0
            tNotFound = "Could not find basic resource rate code: "
            tNvBlank = "Rate is blank for the following: "

            With lsht

                ' Starts at sheet row 3 (index 2), under the name-of-work and heading rows, and
                ' stops at the first blank code.
                Do
                    tItemCode = Trim(.Cells(tRow, 0).Value)
                    If tItemCode = "" Then Exit Do
                    ' Short plain codes are padded like SplitBMunit, so "7" in the sheet matches
                    ' "0007". Dotted codes are used as typed.
                    If tItemCode.Length < 4 AndAlso tItemCode.IndexOf(".") < 0 Then tItemCode = tItemCode.PadLeft(4, "0")
                    ' Only the first match is updated if a code appears more than once in the
                    ' view.
                    drv = dv1.FindRows(tItemCode)
                    If drv.Length > 0 Then
                        ' An empty F cell keeps the existing rate and is listed with its one-based
                        ' sheet row, so index 2 shows as row 3.
                        If .Cells(tRow, 5).Value Is Nothing Then
                            tNvBlank &= vbNewLine & "Code: " & drv(0).Row("CompId") & _
                                    ", RowNo: " & tRow + 1 & vbNewLine
                            nvBlank = 1
                        Else
                            drv(0).Row(tRateField) = .Cells(tRow, 5).Value
                        End If
                    Else
                        ' Codes are listed five per line: the 1st, 6th, 11th… start a new line.
                        ' Codes a–f give "a, b, c, d, e" on one line and "f" on the next.
                        If NotFound Mod 5 = 0 Then
                            tNotFound &= "" & vbNewLine & tItemCode
                        Else
                            tNotFound &= ", " & tItemCode
                        End If
                        NotFound += 1
                    End If
                    tRow += 1
                Loop

            End With


            ' Builds the warning text: not-found codes followed by blank rates, blank rates alone,
            ' or nothing.
            If NotFound > 0 Then
                If nvBlank > 0 Then
                    tNotFound &= vbNewLine & tNvBlank
                End If
            ElseIf nvBlank > 0 Then
                tNotFound = vbNewLine & tNvBlank
            Else
                tNotFound = ""
            End If

            ' BMrows is filled only for these two types, so the check runs only where the rates
            ' were cleared first.
            If pAnalysisType = AnalysisTypeEnum.Justification Or pAnalysisType = AnalysisTypeEnum.TotalBasicResources Then
                For Each BMrow1 As DataRow In BMrows
                    If BMrow1(tRateField) Is DBNull.Value Then
                        tNotFound &= vbNewLine & "Some of the rates required are not found in excel" & vbNewLine & _
                                    "They have been marked with lightpink colour"
                        Exit For
                    End If
                Next
            End If

            ' The warning comes before the completion message, and the completion message is shown
            ' in every case.
            If Not tNotFound = "" Then
                MessageBox.Show(tNotFound, "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            MessageBox.Show("Import of basic resource rates from excel completed.", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Try
                wbkSet.ReleaseLock()
            Catch ex As Exception
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Exports to a new spreadsheet either the comparative statement (pCompStat with tenderer rate
    ''' and amount columns), the estimate, or an NIT schedule built from the estimate's Items. The
    ''' item loop writes one row per item, then the totals row. Comparative statements also get the
    ''' ItemTyp 99 summary rows with percentages and tender positions. Missing values are not
    ''' written; their cells are coloured with ColorIndex 33 instead.
    ''' </summary>
    Public Sub WriteCompStatementToExcel(ByVal pCompStat As DataTable, ByVal statementType As StatementTypeEnum)

        Dim drItem() As DataRow
        Dim drT() As DataRow
        Dim dr0, dr, dr1 As DataRow
        Dim row As Integer
        Dim tRowStart, i As Integer
        Dim nLenOldItemNum As Integer
        Dim lTendererLast As String
        Dim lHeadingRNo As Integer
        Dim lAmTendererHead As Integer

        ' A separate workbook set and designer are used here, not the class fields, and the lock
        ' is released in the Finally block.
        Dim wbSet As IWorkbookSet = Factory.GetWorkbookSet
        Dim WBDsgner As New WorkbookDesigner(wbSet)
        WBDsgner.Show()
        wbSet.GetLock()
        wbSet.Workbooks.Add()
        Dim lWbk As IWorkbook = wbSet.Workbooks(0)
        Dim lSht As IWorksheet = lWbk.Worksheets("Sheet1")
        Dim tNumbOfItems As Integer
        ' lAmTendererHead is the zero-based amount column: 6 (G) for NIT schedules, where F holds
        ' the rate in words, and 5 (F) otherwise.
        If statementType = StatementTypeEnum.NITforPercentageRateTender _
                    Or statementType = StatementTypeEnum.NITforItemRateTender Then
            lAmTendererHead = 6
        Else
            lAmTendererHead = 5
        End If
        Try

            If dsCurrEst.EstData.Rows(0)("NameOfWork") Is DBNull.Value Then
                lSht.Cells(0, 0).Interior.ColorIndex = 33
            Else
                Dim tNOW As String = dsCurrEst.EstData.Rows(0)("NameOfWork")
                tNOW = tNOW.Replace(vbCr, " ")
                lSht.Cells(0, 0).Value = tNOW
            End If

            drT = Nothing

            ' For the comparative statement each tenderer r (1-based) gets rate column r*2+4 and
            ' amount column r*2+5, so tenderer 1 uses G and H. Rows 1–3 carry its "r/n" index,
            ' name and the Rate/Amount headings.
            If statementType = StatementTypeEnum.ComparativeStatement Then
                drItem = pCompStat.Select("ItemTyp < 10", "SortBy", DataViewRowState.CurrentRows)
                drT = dsCurrEst.Tenderers.Select("", "TendererNum", DataViewRowState.CurrentRows)
                tNumbOfItems = drT.Length
                For row = 1 To drT.Length
                    ' The leading apostrophe makes "1/3" stored as text, not read as a number or
                    ' date.
                    lSht.Cells(1, row * 2 + 4).Value = "'" & row & "/" & (drT.Length)
                    If drT(row - 1)("Name") Is DBNull.Value Then
                        lSht.Cells(2, row * 2 + 4).Interior.ColorIndex = 33
                    Else
                        lSht.Cells(2, row * 2 + 4).Value = drT(row - 1)("Title") & " " & drT(row - 1)("Name")
                    End If
                    lSht.Cells(3, row * 2 + 4).Value = "Rate"
                    lSht.Cells(3, row * 2 + 5).Value = "Amount"
                    lSht.Range(1, row * 2 + 4, 1, row * 2 + 5).MergeCells = True
                    lSht.Range(2, row * 2 + 4, 2, row * 2 + 5).MergeCells = True
                Next

                ' The comparative heading row is index 3, under the three tenderer heading rows.
                DoFormat(lSht, 3, drT.Length, False)

                ' Column 6 + n*2 is the last tenderer's amount column: with 2 tenderers, 10 = "J".
                lTendererLast = ColumnLetters(6 + drT.Length * 2)
                lHeadingRNo = 3
                tRowStart = 4
                ' This selection replaces the ItemTyp < 10 one above. Every type below 99 is
                ' listed, and the type-99 summary rows are written after the totals.
                drItem = pCompStat.Select("ItemTyp < 99", "SortBy", DataViewRowState.CurrentRows)
            Else
                ' Estimates and NIT schedules list every estimate item in SortBy order. Their
                ' heading is row index 1 and the last bordered column is G (with rate in words) or
                ' F.
                drItem = dsCurrEst.Items.Select("", "SortBy", DataViewRowState.CurrentRows)
                If statementType = StatementTypeEnum.NITforItemRateTender _
                    Or statementType = StatementTypeEnum.NITforPercentageRateTender Then
                    DoFormat(lSht, 1, 0, True)
                    lTendererLast = "G"
                Else
                    DoFormat(lSht, 1, 0, False)
                    lTendererLast = "F"
                End If
                lHeadingRNo = 1
                tRowStart = 2
            End If

            For Each dr1 In drItem

                ' tRowStart is the one-based sheet row of the current item, and tRowStart - 1 its
                ' zero-based index. With the comparative start of 4, the first item goes to index
                ' 4, sheet row 5.
                tRowStart += 1
                ' Both numbers are written only when both are present.
                If Not dr1("EstItemNum") Is DBNull.Value AndAlso Not dr1("ItemNum") Is DBNull.Value Then
                    If statementType = StatementTypeEnum.NITforItemRateTender _
                    Or statementType = StatementTypeEnum.NITforPercentageRateTender Then
                        lSht.Cells(tRowStart - 1, 0).Value = "'" & dr1("EstItemNum")
                        lSht.Cells(tRowStart - 1, 7).Value = "'" & dr1("ItemNum")
                    Else
                        ' Column A shows the estimate number over the master number. Both are also
                        ' written as text past the last tenderer column (G and H when there are no
                        ' tenderers).
                        lSht.Cells(tRowStart - 1, 0).Value = dr1("EstItemNum") & vbLf & _
                                                    dr1("ItemNum")
                        nLenOldItemNum = dr1("EstItemNum").ToString.Trim.Length
                        lSht.Cells(tRowStart - 1, 6 + tNumbOfItems * 2).Value = "'" & dr1("EstItemNum")
                        lSht.Cells(tRowStart - 1, 7 + tNumbOfItems * 2).Value = "'" & dr1("ItemNum")
                    End If
                End If
                If dr1("Description") Is DBNull.Value Then
                    lSht.Cells(tRowStart - 1, 1).Interior.ColorIndex = 33
                Else
                    lSht.Cells(tRowStart - 1, 1).Value = dr1("Description").ToString.Replace(vbCr, " ")
                End If


                ' A row with DBNull IsRateItem, or IsRateItem False, shows only its numbers and
                ' description. It gets no unit, quantity, rates or row border.
                If dr1("IsRateItem") IsNot DBNull.Value Then

                    If dr1("IsRateItem") = False Then
                        Continue For
                    Else
                        If dr1("Unit") Is DBNull.Value Or dr1("UnitMod") Is DBNull.Value Then
                            lSht.Cells(tRowStart - 1, 2).Interior.ColorIndex = 33
                        Else
                            ' A multiplier of 1 shows the bare unit. Otherwise the two are joined
                            ' without a space, e.g. 10 and "sqm" give "10sqm".
                            If dr1("UnitMod") = 1 Then
                                lSht.Cells(tRowStart - 1, 2).Value = dr1("Unit")
                            Else
                                lSht.Cells(tRowStart - 1, 2).Value = dr1("UnitMod") & dr1("Unit")
                            End If
                        End If
                        If dr1("Quantity") Is DBNull.Value Then
                            lSht.Cells(tRowStart - 1, 3).Interior.ColorIndex = 33
                        Else
                            lSht.Cells(tRowStart - 1, 3).Value = dr1("Quantity")
                        End If
                        ' An item-rate NIT leaves rate and amount empty. The other statements
                        ' write the estimate rate in E and the amount in column lAmTendererHead.
                        If Not statementType = StatementTypeEnum.NITforItemRateTender Then
                            If dr1("Rate") Is DBNull.Value Then
                                lSht.Cells(tRowStart - 1, 4).Interior.ColorIndex = 33
                            Else
                                lSht.Cells(tRowStart - 1, 4).Value = dr1("Rate")
                            End If
                            If dr1("Amount") Is DBNull.Value Then
                                lSht.Cells(tRowStart - 1, lAmTendererHead).Interior.ColorIndex = 33
                            Else
                                lSht.Cells(tRowStart - 1, lAmTendererHead).Value = dr1("Amount")
                            End If
                        End If
                        ' For a percentage-rate NIT, F gets the rate in words from
                        ' oEstimate.GetRateinWords.
                        If statementType = StatementTypeEnum.NITforPercentageRateTender Then
                            lSht.Cells(tRowStart - 1, 5).Value = GlobalValues.oEstimate.GetRateinWords(dr1("Rate"))
                        End If
                        ' Tenderer values are read from pCompStat columns named by the tenderer's
                        ' ContractorID followed by "Rate" or "Amt".
                        If statementType = StatementTypeEnum.ComparativeStatement Then
                            For i = 1 To drT.Length
                                dr0 = drT(i - 1)
                                If dr1(dr0("ContractorID") & "Rate") Is DBNull.Value Then
                                    lSht.Cells(tRowStart - 1, i * 2 + 4).Interior.ColorIndex = 33
                                Else
                                    lSht.Cells(tRowStart - 1, i * 2 + 4).Value = dr1(dr0("ContractorID") & "Rate")
                                End If
                                If dr1(dr0("ContractorID") & "Amt") Is DBNull.Value Then
                                    lSht.Cells(tRowStart - 1, i * 2 + 5).Interior.ColorIndex = 33
                                Else
                                    lSht.Cells(tRowStart - 1, i * 2 + 5).Value = dr1(dr0("ContractorID") & "Amt")
                                End If
                            Next

                        End If
                        ' Range addresses are one-based, so tRowStart here is the same sheet row
                        ' as index tRowStart - 1 above.
                        lSht.Range("A" & tRowStart & ":" & lTendererLast & tRowStart).Borders(BordersIndex.EdgeBottom).Weight = BorderWeight.Hairline

                    End If
                End If

            Next

            ' The vertical rules run from the heading row to the last item row. Right edges of D
            ' and F separate quantity and amount, and the NIT layouts add E and G.
            lSht.Range(lHeadingRNo, 0, tRowStart - 1, 0).Borders(BordersIndex.EdgeLeft).Weight = BorderWeight.Hairline
            lSht.Range("D" & lHeadingRNo + 1 & ":D" & tRowStart).Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
            lSht.Range("F" & lHeadingRNo + 1 & ":F" & tRowStart).Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline

            If statementType = StatementTypeEnum.NITforItemRateTender Then
                lSht.Range("G" & lHeadingRNo + 1 & ":G" & tRowStart).Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
            ElseIf statementType = StatementTypeEnum.NITforPercentageRateTender Then
                lSht.Range("E" & lHeadingRNo + 1 & ":E" & tRowStart).Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
                lSht.Range("G" & lHeadingRNo + 1 & ":G" & tRowStart).Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
            End If

            ' Adds the right rule of each tenderer's amount column (H, J, …). tNumbOfItems holds
            ' the tenderer count and is 0 outside the comparative statement.
            For i = 1 To tNumbOfItems
                lSht.Range(ColumnLetters(6 + i * 2) & lHeadingRNo & ":" & ColumnLetters(6 + i * 2) & tRowStart).Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
            Next

            lSht.Range("A" & tRowStart & ":" & lTendererLast & tRowStart).Borders(BordersIndex.EdgeBottom).Weight = BorderWeight.Hairline


            ' Moves to the row under the last item for the estimate total. Each summary row below
            ' also advances it.
            tRowStart += 1
            If Not statementType = StatementTypeEnum.NITforItemRateTender Then
                If Not dsCurrEst.EstTotals.Rows(0)("TotalAmount") Is DBNull.Value Then
                    lSht.Cells(tRowStart - 1, lAmTendererHead).Value = dsCurrEst.EstTotals.Rows(0)("TotalAmount")
                End If
            End If
            ' Summary rows (ItemTyp 99) are written one per row under the total, with their amount
            ' in F and tenderer values in the tenderer columns.
            If statementType = StatementTypeEnum.ComparativeStatement Then
                Dim tNthString As String
                drItem = pCompStat.Select("ItemTyp = 99", "SortBy", DataViewRowState.CurrentRows)
                For Each dr In drItem
                    If Not dr("Description") Is DBNull.Value Then
                        lSht.Cells(tRowStart - 1, 1).Value = dr("Description")
                    End If
                    If Not dr("Amount") Is DBNull.Value Then
                        lSht.Cells(tRowStart - 1, 5).Value = dr("Amount")
                    End If
                    For i = 1 To drT.Length
                        dr0 = drT(i - 1)
                        If Not dr(dr0("ContractorID") & "Rate") Is DBNull.Value Then
                            ' The percentage row shows the sign as words: -5 gives "5% below" and
                            ' 3 gives "3% above", merged across the tenderer's rate and amount
                            ' cells.
                            If dr("Description") = "Percentage on Estimated Cost" Then
                                If dr(dr0("ContractorID") & "Rate") < 0 Then
                                    lSht.Cells(tRowStart - 1, i * 2 + 4).Value = System.Math.Abs(dr(dr0("ContractorID") & "Rate")) & "% below"
                                Else
                                    lSht.Cells(tRowStart - 1, i * 2 + 4).Value = dr(dr0("ContractorID") & "Rate") & "% above"
                                End If
                                lSht.Range(tRowStart - 1, i * 2 + 4, tRowStart - 1, i * 2 + 5).Merge()
                                lSht.Range(tRowStart - 1, i * 2 + 4, tRowStart - 1, i * 2 + 5).HorizontalAlignment = 3
                            Else
                                lSht.Cells(tRowStart - 1, i * 2 + 4).Value = dr(dr0("ContractorID") & "Rate") & "%"
                            End If
                        End If
                        If Not dr(dr0("ContractorID") & "Amt") Is DBNull.Value Then
                            If dr("Description") = "Tender Position" Then
                                ' Builds the ordinal suffix for ranks up to 43. 2 gives "2nd
                                ' lowest" and 11 gives "11th lowest". Rank 1 is also set in bold
                                ' below.
                                Select Case dr(dr0("ContractorID") & "Amt")
                                    Case 1, 21, 31, 41
                                        tNthString = "st "
                                    Case 2, 22, 32, 42
                                        tNthString = "nd "
                                    Case 3, 23, 33, 43
                                        tNthString = "rd "
                                    Case Else
                                        tNthString = "th "
                                End Select
                                lSht.Cells(tRowStart - 1, i * 2 + 4).Value = dr(dr0("ContractorID") & "Amt") & tNthString & "lowest"
                                lSht.Range(tRowStart - 1, i * 2 + 4, tRowStart - 1, i * 2 + 5).Merge()
                                lSht.Range(tRowStart - 1, i * 2 + 4, tRowStart - 1, i * 2 + 5).HorizontalAlignment = 3
                                If dr(dr0("ContractorID") & "Amt") = 1 Then
                                    lSht.Range(tRowStart - 1, i * 2 + 4, tRowStart - 1, i * 2 + 5).Font.Bold = True
                                End If
                            Else
                                lSht.Cells(tRowStart - 1, i * 2 + 5).Value = dr(dr0("ContractorID") & "Amt")
                            End If
                        End If
                    Next
                    tRowStart += 1
                Next
                MessageBox.Show("Export of comparative statement completed", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf statementType = StatementTypeEnum.Estimate Then
                MessageBox.Show("Export of estimate completed", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf statementType = StatementTypeEnum.NITforItemRateTender Then
                MessageBox.Show("Export of NIT schedule completed", "MelsaRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' i is one past the last tenderer here, so the range runs to the column after the last
            ' amount column. With no tenderers, column 8 = "H" covers the G and H number columns.
            lSht.Range("C" & lHeadingRNo + 1 & ":" & ColumnLetters(6 + i * 2) & tRowStart).Columns.AutoFit()
            ' The designer is shown again after the sheet is filled, and the lock is released in
            ' Finally.
            WBDsgner.Show()
        Finally
            wbSet.ReleaseLock()
        End Try
    End Sub

    ''' <summary>
    ''' The letters of a 1-based sheet column: 8 is "H", 27 is "AA".
    ''' </summary>
    Private Shared Function ColumnLetters(ByVal nColumn As Integer) As String
        ' For columns past Z, the leading letters come from the recursive call and the last letter
        ' from the remainder. 28 gives ColumnLetters(1) = "A" plus Chr(65 + 1) = "B", so "AB". 52
        ' gives "AZ".
        If nColumn > 26 Then Return ColumnLetters((nColumn - 1) \ 26) & Chr(65 + (nColumn - 1) Mod 26)
        ' Columns 1–26 map straight to "A"–"Z" by character code.
        Return Chr(64 + nColumn)
    End Function

    ''' <summary>
    ''' Column letters are computed with ColumnLetters from 1-based numbers. 6 is "F" and 7 is "G", so
    ''' the heading border runs to G when there is a "Rate in Words" column. Tenderer I's rate column
    ''' is 5 + I*2 and its amount column 6 + I*2: for I = 1, these are G and H.
    ''' </summary>
    Public Sub DoFormat(ByVal Sht As IWorksheet, ByVal HeadingRNo As Integer, ByVal nTenderers As Integer, ByVal NIT As Boolean)

        Dim tRngText As Integer
        Dim I As Integer


        ' tRngText is the one-based last heading column before the tenderer columns: G (7) with
        ' the rate-in-words column, F (6) without.
        If NIT Then
            tRngText = 7
        Else
            tRngText = 6
        End If
        With Sht
            If nTenderers > 0 Then
                ' Boxes sheet rows 2–3, the tenderer index and name rows, from G to the last
                ' tenderer's amount column.
                With .Range("G2" & ":" & ColumnLetters(6 + nTenderers * 2) & 3)
                    .Borders(BordersIndex.EdgeLeft).Weight = BorderWeight.Hairline
                    .Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
                    .Borders(BordersIndex.EdgeTop).Weight = BorderWeight.Hairline
                    .Borders(BordersIndex.EdgeBottom).Weight = BorderWeight.Hairline
                    .Borders(BordersIndex.InsideVertical).Weight = BorderWeight.Hairline
                    .Borders(BordersIndex.InsideHorizontal).Weight = BorderWeight.Hairline
                End With
            End If
            ' Boxes the single heading row, HeadingRNo + 1 in one-based terms. Two tenderers
            ' extend it from F to J.
            With .Range("A" & (HeadingRNo + 1) & ":" & ColumnLetters(tRngText + nTenderers * 2) & HeadingRNo + 1)
                .Borders(BordersIndex.EdgeLeft).Weight = BorderWeight.Hairline
                .Borders(BordersIndex.EdgeRight).Weight = BorderWeight.Hairline
                .Borders(BordersIndex.EdgeTop).Weight = BorderWeight.Hairline
                .Borders(BordersIndex.EdgeBottom).Weight = BorderWeight.Hairline
                .Borders(BordersIndex.InsideVertical).Weight = BorderWeight.Hairline
            End With

            ' Cells uses zero-based indexes, so these headings land on the same row boxed above.
            .Cells(HeadingRNo, 0).Value = "ItemNo"
            .Cells(HeadingRNo, 1).Value = "Description"
            .Cells(HeadingRNo, 2).Value = "Unit"
            .Cells(HeadingRNo, 3).Value = "Quantity"

            If NIT Then
                .Cells(HeadingRNo, 4).Value = "Rate in Figures"
                .Cells(HeadingRNo, 5).Value = "Rate in Words"
                .Cells(HeadingRNo, 6).Value = "Amount"
            Else
                .Cells(HeadingRNo, 4).Value = "Rate"
                .Cells(HeadingRNo, 5).Value = "Amount"
            End If


            .Cells.Columns("A:A").ColumnWidth = 10.14
            .Cells.Columns("B:B").ColumnWidth = 37.0
            .Cells.Columns("C:C").ColumnWidth = 8.86
            .Cells.Columns("D:D").ColumnWidth = 9.86
            .Cells.Columns("E:E").ColumnWidth = 8.0

            If NIT Then
                .Cells.Columns("F:F").ColumnWidth = 38.0
                .Cells.Columns("G:G").ColumnWidth = 10.57
            Else
                .Cells.Columns("F:F").ColumnWidth = 10.57
            End If

            With .Cells.Columns("A:B")
                .VerticalAlignment = VAlign.Top
                .WrapText = True
                .Orientation = 0
                .AddIndent = False
                .ShrinkToFit = False
                .MergeCells = False
            End With

            With .Cells.Columns("B:B")
                .HorizontalAlignment = HAlign.Justify
                .VerticalAlignment = VAlign.Top
                .WrapText = True
                .Orientation = 0
                .AddIndent = False
                .ShrinkToFit = False
                .MergeCells = False
            End With

            With .Cells.Columns("C:Z")
                .VerticalAlignment = VAlign.Top
                .HorizontalAlignment = HAlign.Right
                .WrapText = True
                .Orientation = 0
                .AddIndent = False
                .ShrinkToFit = False
            End With

            .Cells.Columns("D:D").NumberFormat = "General"
            .Cells.Columns("E:E").NumberFormat = "###0.00"
            If NIT Then
                .Cells.Columns("F:F").NumberFormat = "General" 'Changed from "@" to "General" so that it can be aligned properly on 8th Sept 2008
                .Cells.Columns("F:F").HorizontalAlignment = 1
                .Cells.Columns("F:F").WrapText = True
                .Cells.Columns("G:G").NumberFormat = "#,##0"
            Else
                .Cells.Columns("F:F").NumberFormat = "#,##0"
            End If

            ' Tenderer I's rate column is formatted like the estimate rate and its amount column
            ' like the estimate amount, each with a fixed width.
            For I = 1 To nTenderers
                .Cells.Columns(ColumnLetters(5 + I * 2) & ":" & ColumnLetters(5 + I * 2)).NumberFormat = "###0.00"
                .Cells.Columns(ColumnLetters(6 + I * 2) & ":" & ColumnLetters(6 + I * 2)).NumberFormat = "#,##0"
                .Cells.Columns(ColumnLetters(5 + I * 2) & ":" & ColumnLetters(5 + I * 2)).ColumnWidth = 9.0
                .Cells.Columns(ColumnLetters(6 + I * 2) & ":" & ColumnLetters(6 + I * 2)).ColumnWidth = 10.57
            Next

            ' Centres the rows above the heading row (title and tenderer headings). Row 1 is set
            ' back to left alignment below.
            .Cells.Rows("1:" & HeadingRNo).HorizontalAlignment = HAlign.Center

            With .PageSetup
                ' The title rows down to and including the heading row repeat on every printed
                ' page.
                .PrintTitleRows = "$1:$" & HeadingRNo + 1
                .PrintTitleColumns = ""
                .LeftHeader = ""
                .CenterHeader = ""
                .RightHeader = ""
                .LeftFooter = ""
                .CenterFooter = ""
                ' NIT schedules and statements with tenderers print landscape, and plain estimates
                ' portrait.
                If NIT Or nTenderers > 0 Then
                    .Orientation = PageOrientation.Landscape
                Else
                    .Orientation = PageOrientation.Portrait
                End If
            End With

        End With

        ' The name of work in A1 is merged across the table width ending at column 6 + 2 ×
        ' tenderers. The row height is fitted and the text wrapped and left-aligned.
        Sht.Range("A1:" & ColumnLetters(6 + nTenderers * 2) & "1").Merge()
        Sht.Range("A1:" & ColumnLetters(6 + nTenderers * 2) & "1").Rows.AutoFit()
        Sht.Cells.Rows("1:1").WrapText = True
        Sht.Cells.Rows("1:1").HorizontalAlignment = HAlign.Left

    End Sub

    ''' <summary>
    ''' Asks the user for a workbook and returns its "Sheet1". On return the workbook-set lock is
    ''' held, and the caller must release wbkSet.
    ''' </summary>
    Public Function openWorkSheet() As IWorksheet

        Dim lWbk As IWorkbook = Nothing
        openWorkSheet = Nothing
        Try
            OpenWorkBookWorkSheet(lWbk, openWorkSheet, False)
        Catch ex As Exception
            ' Any failure, including a cancelled dialog, is rethrown as a plain Exception without
            ' the inner message. Callers catch it and show their own text.
            Throw New Exception
        End Try

    End Function

    ''' <summary>
    ''' Creates a new workbook and returns its "Sheet1". With ReleaseLock True the lock is dropped
    ''' before returning; with False the caller keeps it and must release wbkSet later.
    ''' </summary>
    Public Function createWorkSheet(ByVal ReleaseLock As Boolean) As IWorksheet

        Dim lWbk As IWorkbook = Nothing
        createWorkSheet = Nothing
        Try
            OpenWorkBookWorkSheet(lWbk, createWorkSheet, True)
        Catch ex As Exception
            Throw New Exception
        End Try
        ' Errors from releasing are ignored, so the sheet is still returned.
        If ReleaseLock Then
            Try
                wbkSet.ReleaseLock()
            Catch exr As Exception
            End Try
        End If

    End Function

    ''' <summary>
    ''' Same as openWorkSheet but returns the opened workbook instead of its sheet, with the lock
    ''' likewise left held.
    ''' </summary>
    Public Function openWorkBook() As IWorkbook

        Dim lWsht As IWorksheet = Nothing
        openWorkBook = Nothing
        Try
            OpenWorkBookWorkSheet(openWorkBook, lWsht, False)
        Catch ex As Exception
            Throw New Exception
        End Try

    End Function

    ''' <summary>
    ''' Opens a user-chosen workbook (pCreate False) or adds a new one (pCreate True) in a fresh
    ''' workbook set, shows the designer, and returns the workbook and its "Sheet1" through the
    ''' ByRef arguments. Failures are raised as exceptions with a short message.
    ''' </summary>
    Public Sub OpenWorkBookWorkSheet(ByRef pWbK As IWorkbook, ByRef pSht As IWorksheet, ByVal pCreate As Boolean)

        Dim lLocaFile As OpenFileDialog = Nothing
        Dim lFileName As String = ""

        ' The file dialog is shown before any workbook set is created. A cancel throws before
        ' wbkSet and SpreadShtApp are replaced.
        If Not pCreate Then
            lLocaFile = New OpenFileDialog
            lLocaFile.Filter = "*.xls|*.xls|*.xlsx|*.xlsx"
            If lLocaFile.ShowDialog() = DialogResult.Cancel Then
                Throw New Exception("File dialog cancelled")
            End If
            lFileName = lLocaFile.FileName
        End If

        ' Each call replaces the class fields, so only the workbook set from the latest call can
        ' be released through wbkSet.
        wbkSet = Factory.GetWorkbookSet()
        SpreadShtApp = New WorkbookDesigner(wbkSet)
        Dim lSht As IWorksheet
        Dim lWbk As IWorkbook
        Try
            ' The lock is taken here and is not released on success. The matching ReleaseLock is
            ' in the callers.
            wbkSet.GetLock()
            If pCreate Then
                lWbk = wbkSet.Workbooks.Add()
            Else
                lWbk = wbkSet.Workbooks.Open(lFileName)
            End If
        Catch ex As Exception
            Dim smessage As String
            If pCreate Then
                smessage = "Could not create spreadsheet"
            Else
                smessage = "Select an excel compatible workbook"
            End If
            Throw New Exception(smessage)
        Finally
            ' The dialog exists only when a file was opened, so it is disposed only in that case.
            If Not pCreate Then lLocaFile.Dispose()
        End Try

        ' The worksheet is looked up by the name "Sheet1", so an opened workbook is read through a
        ' sheet with that name.
        SpreadShtApp.Show()
        lSht = lWbk.Worksheets("Sheet1")
        pWbK = lWbk
        pSht = lSht

    End Sub

    ''' <summary>
    ''' Returns a message listing the master items (by unit) and basic resource rows (by UnitDesc)
    ''' that use the given unit, ending with "Hence it cannot be deleted". An empty string means
    ''' nothing uses it, or the unit could not be read from the row.
    ''' </summary>
    Public Function IsUnitRequired(ByVal pUnitRow As DataRow) As String

        Dim i As Integer
        Dim drT(), drR() As DataRow
        Dim tString1 As String
        Dim tUnit As String

        Try
            ' A unit that cannot be read as a String (e.g. DBNull) makes the conversion throw, and
            ' the function returns "".
            tUnit = pUnitRow("unit")
        Catch ex As Exception
            Return ""
        End Try

        tString1 = ""
        drT = dsEstMaster.DSR.Select("unit='" & tUnit & "'", "Sortby", DataViewRowState.CurrentRows)
        If drT.Length > 0 Then
            tString1 = "This unit is required for the following items" & vbNewLine
            For i = 0 To drT.Length - 1
                tString1 &= drT(i)("ItemNum") & ", "
                ' Starts a new line after every tenth number.
                If (i + 1) Mod 10 = 0 Then
                    tString1 &= vbNewLine
                End If
            Next
            ' Drops the last ", " and trims. With exactly ten numbers the text ends in ", " plus a
            ' line break. Removing two characters takes away the line break, Trim takes off the
            ' space, and the next line removes the comma left behind.
            tString1 = tString1.Substring(0, tString1.Length - 2).Trim
            If tString1.EndsWith(",") Then tString1 = tString1.Substring(0, tString1.Length - 1)
        End If
        ' The basic-rate list is appended after the item list, or starts the message if no item
        ' uses the unit.
        drR = dsEstMaster.DSR_BM.Select("UnitDesc='" & tUnit & "'", "cSortBy", DataViewRowState.CurrentRows)
        If drR.Length > 0 Then
            tString1 &= vbNewLine & "This unit is required for the following basic resource rates" & vbNewLine
            For i = 0 To drR.Length - 1
                tString1 &= drR(i)("CompId") & ", "
                If (i + 1) Mod 10 = 0 Then
                    tString1 &= vbNewLine
                End If
            Next
            tString1 = tString1.Substring(0, tString1.Length - 2).Trim
            If tString1.EndsWith(",") Then tString1 = tString1.Substring(0, tString1.Length - 1)
        End If

        ' Only a non-empty list gets the closing sentence, so an unused unit returns "".
        If tString1 <> "" Then
            tString1 &= vbNewLine & "Hence it cannot be deleted"
        End If
        Return tString1

    End Function


End Class
