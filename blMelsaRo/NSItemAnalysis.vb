' Adapts the base Analysis so that it works on the master schedule tables of
' GlobalValues.dsEstMaster. UpdateItemRate stores a computed total as the item's Rate. For items
' analysed above level 1, it also records that total as an NSRate row in the BM table.
' getBasicRate reads NSrate back from a basic component row. CheckAndCopySubAnalysisItems passes
' each selected rate item to the recursive CheckAndCopySAforNSitem. That method clones each
' referenced sub item, together with its analysis rows, under an "NS" suffix, and then points the
' reference at the clone.
Imports torriVio
Imports torriVio.EstMasterDataSet
Imports torriVio.CurrentEstDataSet
Imports System.Data
Imports System.Windows.Forms
Public Class NSItemAnalysis
    Inherits Analysis
    Dim NSItemTable As DataTable
    Dim NSRAtable As DataTable
    Dim NSBMtable As DataTable
    Dim FilterPref As String
    ''' <summary>
    ''' The table references are read only once, here, so construct this only after dsEstMaster has
    ''' been loaded.
    ''' </summary>
    Sub New()
        Me.ItemsTableProperty = GlobalValues.dsEstMaster.DSR
        Me.RATableProperty = GlobalValues.dsEstMaster.DSR_RA
        Me.BMTableProperty = GlobalValues.dsEstMaster.DSR_BM
        Me.FullDescTableProperty = GlobalValues.dsEstMaster.ItemFullDesc
        MyBase.RArateCol = "cRate"
        MyBase.RAamountCol = "cAmount"
    End Sub
    ''' <summary>
    ''' The BM table keeps one row per analysed item, keyed by a CompId equal to the item number.
    ''' </summary>
    Protected Overrides Sub UpdateItemRate(ByVal pdrItem As System.Data.DataRow, _
                                           ByVal dTotal As Decimal)
        pdrItem("Rate") = dTotal
        ' AndAlso short-circuits, so a null level is never compared. A null level or level 1 only
        ' sets Rate. For example, item 12.5 at level 2 with a total of 340.50 gets Rate 340.50 and
        ' a BM row with CompId 12.5 and NSRate 340.50.
        If pdrItem("AnalysisLev") IsNot DBNull.Value AndAlso pdrItem("AnalysisLev") > 1 Then
            'if analysis level >  1, update or add row in dsr_bm
            Dim strNSCompId As String = pdrItem("ItemNum")
            Dim drsNSR As DataRow()
            Dim drNS As DataRow
            ' If several rows match, only the first in cSortBy order is updated.
            drsNSR = BMTable.Select("CompId='" & strNSCompId & "'", "cSortBy", _
                                    DataViewRowState.CurrentRows)
            If drsNSR.Length > 0 Then
                ' always overwrite previous rate value, which might have been entered by the user 
                ' since NSRate does not change with any changes by the user.
                drsNSR(0)("NSRate") = dTotal
            Else ' does not exist in the table yet
                ' The new row presents the item as one unit at the computed rate, marked for
                ' analysis as a SubAI component and sorted by the master database's key.
                drNS = BMTable.NewRow
                drNS("CompId") = strNSCompId
                drNS("cSortBy") = oMasterDB.GetCompIdSortBy(strNSCompId)
                drNS("CompDesc") = "Rate as per Item Number " & strNSCompId
                drNS("nUnit") = 1
                drNS("UnitDesc") = pdrItem("Unit")
                drNS("NSRate") = dTotal
                drNS("Analyse") = True
                drNS("CompType") = CustomControls.CompTypes.SubAI
                drNS("ItemTyp") = pdrItem("ItemTyp")
                BMTable.Rows.Add(drNS)
            End If
        End If
    End Sub

    ''' <summary>
    ''' When NSrate is null the user is warned, and Return Nothing yields 0 for a Decimal. The
    ''' component then adds nothing and the calculation goes on.
    ''' </summary>
    Protected Overrides Function getBasicRate(ByVal pdrBasicComp As System.Data.DataRow) As Decimal
        'for NSitem analysis, basic resources are picked from 
        ' master schedule data
        If pdrBasicComp("NSrate") Is DBNull.Value Then
            MessageBox.Show("Could not find basic rate for code " & pdrBasicComp("CompId"))
            Return Nothing
        End If
        Return pdrBasicComp("NSrate")
    End Function
    Public Sub CheckAndCopySubAnalysisItems()
        Dim drsNSitem As DataRow()
        ' Select returns a fixed array, so DSR rows added while copying are not visited here. The
        ' recursion in CheckAndCopySAforNSitem reaches them instead.
        drsNSitem = GlobalValues.dsEstMaster.DSR.Select("Analyse=true and IsRateItem = true and ItemTyp=3", _
                                                                          "SortBy", DataViewRowState.CurrentRows)
        For Each drNS As DataRow In drsNSitem
            CheckAndCopySAforNSitem(drNS)
        Next
    End Sub
    ''' <summary>
    ''' Only analysis rows with SlNum below 10000 are taken, in SlNum order. Rows with a null CompId
    ''' are reported and skipped.
    ''' </summary>
    Public Sub CheckAndCopySAforNSitem(ByRef pdrNS As DataRow)
        Dim drsRA As DataRow()
        Dim drRA As DataRow
        Dim drSub As DataRow
        Dim drsAddItems As DataRow()
        Dim drAddedItem As DataRow
        Dim tblNSerted As New EstMasterDataSet.DSRDataTable
        Dim tblNSRAerted As New EstMasterDataSet.DSR_RADataTable
        Dim strNSItemNum As String = pdrNS("ItemNum")
        Dim strCompId As String
        drsRA = GlobalValues.dsEstMaster.DSR_RA.Select("ItemNum='" & strNSItemNum & "' and SlNum < 10000", "SlNum", _
                                                                      DataViewRowState.CurrentRows)
        For Each drRA In drsRA
            If drRA("CompId") Is DBNull.Value Then
                MessageBox.Show("Cannot work with Null compid")
                Continue For
            End If
            strCompId = drRA("CompId")
            ' A CompId with a dot, such as 4.2, is treated as a sub item. A missing sub item or an
            ' untyped one is reported and skipped. A sub item that is already non-schedule is left
            ' as it is.
            If strCompId.Contains(".") Then
                Dim strSubItemNum, strSubSortBy As String
                'The resource is a sub item
                ' copy sub item and subanalysis items
                drSub = GlobalValues.dsEstMaster.DSR.FindByItemNum(strCompId)
                If drSub Is Nothing Then
                    MessageBox.Show("Could not find sub item " & strCompId & " in Master Schedule")
                    Continue For
                End If
                If drSub("ItemTyp") Is DBNull.Value Then
                    MessageBox.Show("Item type is not mentioned for item " & strNSItemNum)
                    Continue For
                End If
                If drSub("ItemTyp") <> CustomControls.DSRitem.NonScheduleItems Then   ' Non schedule item with 0 qty i.e., rate item
                    strSubItemNum = drSub("ItemNum")
                    strSubSortBy = drSub("SortBy")
                    drAddedItem = GlobalValues.dsEstMaster.DSR.FindByItemNum(strSubItemNum & "NS")
                    'change the strCompId in drRA to point to the NS subitem
                    drRA("CompId") = strCompId & "NS"
                    If drAddedItem IsNot Nothing Then 'Already exists
                        Continue For
                    End If

                    'Add NS sub item
                    tblNSerted.ImportRow(drSub)
                    tblNSerted.Rows(tblNSerted.Rows.Count - 1)("ItemTyp") = CustomControls.DSRitem.NonScheduleItems
                    tblNSerted.Rows(tblNSerted.Rows.Count - 1)("ItemNum") = strSubItemNum & "NS"
                    tblNSerted.Rows(tblNSerted.Rows.Count - 1)("SortBy") = strSubSortBy & "NS"
                    tblNSerted.AcceptChanges()
                    GlobalValues.dsEstMaster.DSR.ImportRow(tblNSerted.Rows(tblNSerted.Rows.Count - 1))
                    ' This relies on ImportRow appending the copy as the last row.
                    drAddedItem = GlobalValues.dsEstMaster.DSR.Rows(GlobalValues.dsEstMaster.DSR.Rows.Count - 1)
                    drAddedItem.SetAdded()
                    drsAddItems = GlobalValues.dsEstMaster.DSR_RA.Select("ItemNum='" & strSubItemNum _
                                                                            & "' and SlNum < 10000", "SlNum", DataViewRowState.CurrentRows)
                    For Each drAddRA As DataRow In drsAddItems
                        'Add NS sub item RA
                        tblNSRAerted.ImportRow(drAddRA)
                        ' Each copied analysis row gets a fresh GUID, so it does not share an
                        ' ItemID with its source.
                        tblNSRAerted.Rows(tblNSRAerted.Rows.Count - 1)("ItemID") = Guid.NewGuid().ToString()
                        tblNSRAerted.Rows(tblNSRAerted.Rows.Count - 1)("ItemNum") = strSubItemNum & "NS"
                        tblNSRAerted.Rows(tblNSRAerted.Rows.Count - 1)("cSortBy") = strSubSortBy & "NS"
                        tblNSRAerted.AcceptChanges()
                        GlobalValues.dsEstMaster.DSR_RA.ImportRow(tblNSRAerted.Rows(tblNSRAerted.Rows.Count - 1))
                        drRA = GlobalValues.dsEstMaster.DSR_RA.Rows(GlobalValues.dsEstMaster.DSR_RA.Rows.Count - 1)
                        drRA.SetAdded()
                    Next
                    ' Recursing on the clone copies nested sub items and redirects the clone's own
                    ' references. The recursion ends where clones already exist or no dotted
                    ' CompIds remain.
                    CheckAndCopySAforNSitem(drAddedItem)    ' recurse to include sub items of subanalysis
                End If
            End If
        Next
    End Sub
End Class
