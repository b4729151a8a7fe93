''' <summary>
''' Keeps per-estimate options in an XML file in the estimate's folder: the estimate and tender lock
''' flags, a full-description height, and fourteen tender-notice fields. It also keeps an
''' items-analysis lock in an application-wide XML file. ReadOptions falls back to WriteOptions when
''' either file is missing. The one-argument WriteOptions re-reads the notice fields first, because
''' each write rebuilds the estimate file from scratch. Justification builds a working set of items,
''' rate-analysis rows and basic materials from the current estimate, the NSitems schedule and the
''' master schedule, and writes computed rates back to the estimate as JustRate and JustAmt.
''' </summary>
Public Class EstimateOptions
    Public isEstimateLocked As Boolean
    Public isTenderLocked As Boolean
    Public isItemsAnalysisLocked As Boolean
    ''' <summary>
    ''' Reassigned at the start of each read or write method, so no data in it carries over between
    ''' calls.
    ''' </summary>
    Private xmlDoc As System.Xml.XmlDocument

    ''' <summary>
    ''' Saved as the FDht element. New or deleted option writes reset it to 150.
    ''' </summary>
    Public FullDescHt As Integer
    ''' <summary>
    ''' Fourteen slots, index-aligned with NITdataHeading. WriteOptions fills them through
    ''' ReadNITdata just before saving.
    ''' </summary>
    Private NITdata(13) As String
    Private NITdataHeading As String()

    ''' <summary>
    ''' When either the estimate file or AppOptions.xml is missing, defaults are written instead of
    ''' read. pNewEst True writes every lock cleared, False writes every lock set. Because the check
    ''' uses Or, a missing AppOptions.xml alone also rewrites the estimate's locks.
    ''' </summary>
    Public Sub ReadOptions(ByVal pNewEst As Boolean)
        Dim fileName As String = EstFolder & "\" & EstimateFileName & "\EstOptions.xml"
        xmlDoc = New System.Xml.XmlDocument
        If Not IO.File.Exists(fileName) Or Not IO.File.Exists(Application.StartupPath & "\AppOptions.xml") Then
            If pNewEst Then
                WriteOptions(WriteOptionsCondEnum.NewOpt)
            Else
                WriteOptions(WriteOptionsCondEnum.DeletedOpt)
            End If
            Return
        Else
            xmlDoc.Load(fileName)
        End If

        Dim element As Xml.XmlElement
        element = CType(xmlDoc.GetElementsByTagName("EL").Item(0), Xml.XmlElement)
        ' WriteOptions stores Booleans as their text, which CType turns back into the same value.
        isEstimateLocked = CType(element.InnerText, Boolean)

        element = CType(xmlDoc.GetElementsByTagName("TL").Item(0), Xml.XmlElement)
        isTenderLocked = CType(element.InnerText, Boolean)

        element = CType(xmlDoc.GetElementsByTagName("FDht").Item(0), Xml.XmlElement)
        ' TryParse sets FullDescHt to 0 when the text is not a whole number.
        Integer.TryParse(element.InnerText, Me.FullDescHt)

        ' The same document object is reloaded with the application file, so the items-analysis
        ' lock is shared by every estimate rather than kept per estimate.
        xmlDoc.Load(Application.StartupPath & "\AppOptions.xml")
        element = CType(xmlDoc.GetElementsByTagName("IL").Item(0), Xml.XmlElement)
        isItemsAnalysisLocked = CType(element.InnerText, Boolean)
        xmlDoc = Nothing
    End Sub

    ''' <summary>
    ''' Each heading is looked up as a tag name, and its text goes into the same index of pNITdata.
    ''' A heading with no element leaves its slot unchanged. With no estimate file, indices 0 to 13
    ''' are blanked, so pNITdata needs at least fourteen slots.
    ''' </summary>
    Public Sub ReadNITdata(ByVal pNITdataHeading() As String, ByVal pNITdata() As String)
        Dim fileName As String = EstFolder & "\" & EstimateFileName & "\EstOptions.xml"
        xmlDoc = New System.Xml.XmlDocument
        If Not IO.File.Exists(fileName) Then
            For k As Integer = 0 To 13
                pNITdata(k) = ""
            Next
            Return
        Else
            xmlDoc.Load(fileName)
        End If
        Dim element As Xml.XmlElement
        For i As Integer = 0 To pNITdataHeading.Length - 1
            element = CType(xmlDoc.GetElementsByTagName(pNITdataHeading(i)).Item(0), Xml.XmlElement)
            If Not element Is Nothing Then
                pNITdata(i) = element.InnerText
            End If
        Next
        xmlDoc = Nothing
    End Sub

    ''' <summary>
    ''' The saved notice values are read back before rewriting, so changing a lock or the height
    ''' keeps them. Without this step the rebuilt file would lose every notice element.
    ''' </summary>
    Public Sub WriteOptions(ByVal pCond As WriteOptionsCondEnum)
        NITdataHeading = New String() {"nwork", "ecost", "ecostwords", "timeallowed", "division", "circle", "TSno", _
                            "NITno", "timeforPG", "extforPG", "daystoStart", "tendercost", "emd", "grosswork"}
        ReadNITdata(NITdataHeading, NITdata)
        WriteOptions(pCond, NITdataHeading, NITdata)
    End Sub

    ''' <summary>
    ''' Nothing is written, not even AppOptions.xml, when the estimate folder is the startup folder.
    ''' NewOpt clears all three locks and DeletedOpt sets them. Any other condition keeps the
    ''' current field values. The estimate file is written only when both the folder and the file
    ''' name are non-empty, while the application file is written on every call that passes the
    ''' first check.
    ''' </summary>
    Public Sub WriteOptions(ByVal pCond As WriteOptionsCondEnum, ByVal pNITdataHeading() As String, ByVal pNITdata() As String)
        If EstFolder = Application.StartupPath Then
            Return
        End If
        Select Case pCond
            Case WriteOptionsCondEnum.NewOpt
                isEstimateLocked = False
                isItemsAnalysisLocked = False
                isTenderLocked = False
                Me.FullDescHt = 150
            Case WriteOptionsCondEnum.DeletedOpt
                isEstimateLocked = True
                isItemsAnalysisLocked = True
                isTenderLocked = True
                Me.FullDescHt = 150
        End Select
        Dim fileName As String
        Dim element As Xml.XmlElement
        Dim xmlDeclaration As Xml.XmlDeclaration
        If Not EstFolder = "" And Not EstimateFileName = "" Then
            fileName = EstFolder & "\" & EstimateFileName & "\EstOptions.xml"
            xmlDoc = New System.Xml.XmlDocument
            xmlDeclaration = xmlDoc.CreateXmlDeclaration("1.0", Nothing, String.Empty)
            ' On a fresh document DocumentElement is Nothing, so InsertBefore appends the
            ' declaration as the first and only child.
            xmlDoc.InsertBefore(xmlDeclaration, xmlDoc.DocumentElement)
            Dim optionsElement As Xml.XmlElement = xmlDoc.CreateElement("Options")
            xmlDoc.InsertAfter(optionsElement, xmlDeclaration)
            element = xmlDoc.CreateElement("EL")
            ' The Boolean is converted to its text form, which ReadOptions converts back with
            ' CType.
            element.InnerText = isEstimateLocked
            optionsElement.AppendChild(element)

            element = xmlDoc.CreateElement("TL")
            element.InnerText = isTenderLocked
            optionsElement.AppendChild(element)

            element = xmlDoc.CreateElement("FDht")
            element.InnerText = Me.FullDescHt
            optionsElement.AppendChild(element)

            ' With no headings, only EL, TL and FDht are saved. Otherwise pNITdata must be at
            ' least as long as the heading array.
            If Not pNITdataHeading Is Nothing Then
                For i As Integer = 0 To pNITdataHeading.Length - 1
                    ' Each heading becomes a tag name, which lets ReadNITdata find the value again
                    ' with GetElementsByTagName.
                    element = xmlDoc.CreateElement(pNITdataHeading(i))
                    element.InnerText = pNITdata(i)
                    optionsElement.AppendChild(element)
                Next
            End If

            xmlDoc.Save(fileName)
        End If
        'Save Items Analysis Lock state
        fileName = Application.StartupPath & "\AppOptions.xml"
        ' The application file is replaced entirely and holds only the IL element.
        xmlDoc = New System.Xml.XmlDocument
        xmlDeclaration = xmlDoc.CreateXmlDeclaration("1.0", Nothing, String.Empty)
        xmlDoc.InsertBefore(xmlDeclaration, xmlDoc.DocumentElement)
        Dim optionsElement1 As Xml.XmlElement = xmlDoc.CreateElement("AppOptions")
        xmlDoc.InsertAfter(optionsElement1, xmlDeclaration)
        element = xmlDoc.CreateElement("IL")
        element.InnerText = isItemsAnalysisLocked
        optionsElement1.AppendChild(element)
        xmlDoc.Save(fileName)
        xmlDoc = Nothing
    End Sub
End Class

''' <summary>
''' Binds the base Analysis table properties to the estimate dataset's DSR, DSR_RA, DSR_BM and
''' ItemFullDesc tables, so inherited logic works on the justification copies rather than on the
''' master schedule.
''' </summary>
Public Class Justification
    Inherits Analysis

    Public Sub New()
        MyBase.New()

        ItemsTableProperty = dsCurrEst.DSR
        RATableProperty = dsCurrEst.DSR_RA
        BMTableProperty = dsCurrEst.DSR_BM
        FullDescTableProperty = dsCurrEst.ItemFullDesc

    End Sub

    Public Sub markItemsForAnalysis()
        markItemsForAnalysis(False)
    End Sub
    ''' <summary>
    ''' SelAllItems True takes every rate item, whatever its Analyse or UserJustRate values. False
    ''' takes only selected rate items whose rate the user has not set. The work runs in a fixed
    ''' order: clear the justification flags, select the items, copy them in, mark their sub items,
    ''' then copy the sub items in.
    ''' </summary>
    Public Sub markItemsForAnalysis(ByVal SelAllItems As Boolean)

        Dim sItemNum As String
        Dim drJustItemRow As DataRow
        Dim drEstMasterItem As torriVio.EstMasterDataSet.DSRRow
        Dim dv As DataView
        Dim dt As DataTable
        Dim drCurrItemSelect As DataRow
        Dim drCurrEstItem As DataRow
        Dim drMasters As DataRow
        Dim drNSitem As DataRow
        Dim drNSitemUpdate As DataRow

        blnCalculating = True

        Dim aDrs As DataRow()
        aDrs = Me.itemsTable.Select("SubAnalysisItem=true", "SortBy", DataViewRowState.CurrentRows)
        For Each drJustItemRow In aDrs
            drJustItemRow.Item("SubAnalysisItem") = False
        Next

        aDrs = Me.itemsTable.Select("Analyse=true", "SortBy", DataViewRowState.CurrentRows)
        For Each drJustItemRow In aDrs
            drJustItemRow.Item("Analyse") = False
        Next

        aDrs = dsCurrEst.Items.Select("Analyse=true", "SortBy", DataViewRowState.CurrentRows)
        ' A null UserJustRate would not satisfy the "UserJustRate = false" filter below, so nulls
        ' on selected items are set to False first.
        For Each drCurrItemSelect In aDrs
            If drCurrItemSelect.Item("UserJustRate") Is DBNull.Value Then
                drCurrItemSelect.Item("UserJustRate") = False
            End If
        Next


        If SelAllItems Then
            aDrs = dsCurrEst.Items.Select("IsRateItem=true", "SortBy", DataViewRowState.CurrentRows)
        Else
            aDrs = dsCurrEst.Items.Select("Analyse=true and IsRateItem=true and UserJustRate = false", "SortBy", DataViewRowState.CurrentRows)
        End If

        ' aDrs must keep this selection until the sub-analysis loop further down, which walks the
        ' same rows.
        For Each drCurrItemSelect In aDrs
            oEstimateCalc.SelDeSelMainItems(drCurrItemSelect.Item("ItemNum"), True, dsCurrEst.Items.DefaultView, "Analyse")
        Next
        'now copy Items to Justification
        dv = dsCurrEst.Items.DefaultView
        'We don't want items with analysaborated rates, items with fixed rates which are not selected, group titles
        dv.RowFilter = "Analyse=true and IsRateItem=false"
        dv.Sort = "SortBy"
        ' ToTable takes a snapshot of the filtered view. The filter is cleared next so other users
        ' of the shared DefaultView see all rows again.
        dt = dv.ToTable
        dv.RowFilter = ""
        ' AcceptChanges makes the copied rows Unchanged. SetAdded below only works on Unchanged
        ' rows, and ImportRow keeps the source row state.
        dt.AcceptChanges()

        For Each drCurrItemSelect In dt.Rows
            ' Rows already in the justification table are left as they are, so repeated runs add
            ' no duplicates and keep earlier edits.
            drJustItemRow = Me.itemsTable.Rows.Find(drCurrItemSelect.Item("ItemNum"))
            If drJustItemRow Is Nothing Then
                Me.itemsTable.ImportRow(drCurrItemSelect)
                Me.itemsTable.Rows(Me.itemsTable.Rows.Count - 1).SetAdded()
            End If
        Next

        ClearAnalyseAnalysisLev(dsEstMaster.DSR)
        ClearAnalyseAnalysisLev(dsCurrEst.NSitems)

        'Now mark items which have been selected only for sub analysing e.g. item 1.1 of a selected item with aggregate rates
        For Each drCurrItemSelect In aDrs
            ' NSitems is checked before the master DSR, so an item number found in both is marked
            ' only in NSitems. An item found in neither is skipped.
            drNSitemUpdate = dsCurrEst.NSitems.FindByItemNum(drCurrItemSelect.Item("ItemNum"))
            If drNSitemUpdate Is Nothing Then
                drNSitemUpdate = dsEstMaster.DSR.FindByItemNum(drCurrItemSelect.Item("ItemNum"))
            End If
            If Not drNSitemUpdate Is Nothing Then
                drNSitemUpdate.Item("Analyse") = True
            End If
        Next

        markAllSubItems(False)
        markAllSubItems(True)

        'Now mark all selected sub items for analysis
        aDrs = dsCurrEst.NSitems.Select("Analyse=true and SubAnalysisItem=true", "SortBy", DataViewRowState.CurrentRows)
        ' Only rows flagged both Analyse and SubAnalysisItem by the steps above are expanded here.
        For Each drNSitem In aDrs
            oEstimateCalc.SelDeSelMainItems(drNSitem.Item("ItemNum"), True, dsCurrEst.NSitems.DefaultView, "Analyse")
        Next
        'Now mark all selected Master items for analysis
        aDrs = dsEstMaster.DSR.Select("Analyse=true and SubAnalysisItem=true", "SortBy", DataViewRowState.CurrentRows)
        For Each drMasters In aDrs
            oEstimateCalc.SelDeSelMainItems(drMasters.Item("ItemNum"), True, dsEstMaster.DSR.DefaultView, "Analyse")
        Next
        ' copy item from master schedule and alternate schedules
        CopyItemsToEstimateDSR(False)
        ' NSitems is copied before the master. Existing items are skipped, so an item present in
        ' both tables comes from NSitems.
        CopyItemsToEstimateDSR(True)

        blnCalculating = False
    End Sub

    ''' <summary>
    ''' Adds analysed non-rate items from either schedule that the justification table lacks. Each
    ''' is tagged "SubAI" in EstItemNum, the same tag copyAnalysisItemsToJust gives items with no
    ''' matching estimate row.
    ''' </summary>
    Private Sub CopyItemsToEstimateDSR(fromMaster As Boolean)
        Dim dv As DataView
        Dim drJustItemRow As DataRow

        If fromMaster Then
            dv = dsEstMaster.DSR.DefaultView
        Else
            dv = dsCurrEst.NSitems.DefaultView
        End If
        'We don't want items with analysaborated rates, items with fixed rates which are not selected, group titles
        dv.RowFilter = "Analyse=true and IsRateItem=false"
        dv.Sort = "SortBy"
        Dim dt1 As DataTable = dv.ToTable()
        dv.RowFilter = ""
        dt1.AcceptChanges()

        For Each drMasters As DataRow In dt1.Rows
            drJustItemRow = Me.itemsTable.Rows.Find(drMasters.Item("ItemNum"))
            If drJustItemRow Is Nothing Then
                Me.itemsTable.ImportRow(drMasters)
                Me.itemsTable.Rows(Me.itemsTable.Rows.Count - 1).SetAdded()
                Me.itemsTable.Rows(Me.itemsTable.Rows.Count - 1).Item("EstItemNum") = "SubAI"
            End If
        Next

    End Sub

    ''' <summary>
    ''' A new material gets its schedule rate copied into DSRrate and its rate cleared, so the
    ''' justification rate starts empty. A material already present only has Analyse set back to
    ''' True, keeping any rate entered for it.
    ''' </summary>
    Public Sub CopyBMtoJust(ByVal fromMaster As Boolean)
        Dim drCompofAnalysis As DataRow
        Dim drJustBM As DataRow
        Dim dt As DataTable
        Dim DV As DataView
        If (fromMaster) Then
            DV = dsEstMaster.DSR_BM.DefaultView
        Else
            DV = dsCurrEst.NS_BM.DefaultView
        End If
        DV.Sort = "cSortBy"
        DV.RowFilter = "Analyse =True"
        dt = DV.ToTable
        dt.AcceptChanges()

        'now copy basic materials to Justification
        For Each drMasterBM As DataRow In dt.Rows
            drJustBM = Me.BMTable.Rows.Find(drMasterBM.Item("CompId"))
            If drJustBM Is Nothing Then
                Me.BMTable.ImportRow(drMasterBM)
                drCompofAnalysis = Me.BMTable.Rows(Me.BMTable.Rows.Count - 1)
                drCompofAnalysis.SetAdded()
                drCompofAnalysis.Item("DSRrate") = drCompofAnalysis.Item("Rate")
                drCompofAnalysis.Item("rate") = DBNull.Value
            Else
                drJustBM.Item("Analyse") = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' The base update runs first, and pdrItem's Rate is then copied to the estimate. Items not in
    ''' the estimate, such as sub-analysis items, stop after the base update.
    ''' </summary>
    Protected Overrides Sub UpdateItemRate(ByVal pdrItem As DataRow, ByVal dTotal As Decimal)
        MyBase.UpdateItemRate(pdrItem, dTotal)
        Dim sItemNum As String
        Dim drCurrItem As DataRow
        Dim dItemJustAmt As Decimal
        sItemNum = pdrItem.Item("ItemNum")
        drCurrItem = dsCurrEst.Items.FindByItemNum(sItemNum)
        If drCurrItem Is Nothing Then
            Exit Sub
        End If
        drCurrItem.Item("JustRate") = pdrItem.Item("Rate")

        ' Amount is quantity times rate over the unit modifier, rounded to whole units with halves
        ' away from zero. For example, 3 x 155.5 / 1 = 466.5, which is stored as 467. A UnitMod of 0
        ' counts as 1, as in the estimate's amounts.
        dItemJustAmt = (drCurrItem.Item("Quantity") * pdrItem.Item("Rate")) / If(drCurrItem.Item("UnitMod") = 0, 1, drCurrItem.Item("UnitMod"))
        drCurrItem.Item("JustAmt") = Math.Round(dItemJustAmt, 0, MidpointRounding.AwayFromZero)
    End Sub

    ''' <summary>
    ''' The order matters. Items are copied first so the base listing sees them. The BM Analyse
    ''' flags are then cleared, and CopyBMtoJust sets them again only for materials currently marked
    ''' in the NS_BM or master DSR_BM tables.
    ''' </summary>
    Public Overrides Sub ListBasicComp()
        blnCalculating = True
        ClearAnalyseAnalysisLev(Me.itemsTable)

        copyAnalysisItemsToJust(False)
        copyAnalysisItemsToJust(True)

        MyBase.ListBasicComp(False)
        MyBase.ListBasicComp(True)

        'Now clear Analyse fields in BM table
        Dim aDrs As DataRow()
        aDrs = Me.BMTable.Select("Analyse=true", "", DataViewRowState.CurrentRows)
        For Each drJustBM As DataRow In aDrs
            drJustBM.Item("Analyse") = False
        Next

        'And copy BM of Selected Items
        CopyBMtoJust(False)
        CopyBMtoJust(True)
        blnCalculating = False
    End Sub

    'Following two functions are called from ListBasicComp on list of selected comp. to be altered.
    Private Sub copyAnalysisItemsToJust(ByVal fromMaster As Boolean)
        Dim drAnalysisItem As DataRow
        Dim drJustItemRow, drCurrItemUpdate As DataRow

        Dim sItemNum As String
        Dim aDrs() As DataRow
        Dim dtTemp As New torriVio.CurrentEstDataSet.DSRDataTable()
        If fromMaster Then
            aDrs = dsEstMaster.DSR.Select("Analyse = true", "SortBy", DataViewRowState.CurrentRows)
        Else
            aDrs = dsCurrEst.NSitems.Select("Analyse = true", "SortBy", DataViewRowState.CurrentRows)
        End If
        For Each drAnalysisItem In aDrs
            'If item is not yet in Justification, copy it there with its rate analysis
            sItemNum = drAnalysisItem.Item("ItemNum")
            drJustItemRow = Me.itemsTable.Rows.Find(sItemNum)
            If drJustItemRow Is Nothing Then
                dtTemp.ImportRow(drAnalysisItem)
                dtTemp.AcceptChanges()
                Me.itemsTable.ImportRow(dtTemp.Rows(dtTemp.Rows.Count - 1))

                drJustItemRow = Me.itemsTable.Rows(Me.itemsTable.Rows.Count - 1)
                drJustItemRow.SetAdded()
                ' Rate-analysis rows are copied only for newly added items, so an item already
                ' present keeps its current analysis.
                copyDSRRAtoJustRA(sItemNum, fromMaster)
            Else
                drJustItemRow.Item("Analyse") = True
                drJustItemRow.Item("AnalysisLev") = drAnalysisItem.Item("AnalysisLev")
                drJustItemRow.Item("SubAnalysisItem") = drAnalysisItem.Item("SubAnalysisItem")
            End If
            'copy EstItemNum

            drCurrItemUpdate = dsCurrEst.Items.FindByItemNum(sItemNum)
            ' EstItemNum comes from the matching estimate row when one exists. Otherwise the item
            ' is tagged "SubAI", as in CopyItemsToEstimateDSR.
            If Not drCurrItemUpdate Is Nothing Then
                drJustItemRow.Item("EstItemNum") = drCurrItemUpdate.Item("EstItemNum")
            Else
                drJustItemRow.Item("EstItemNum") = "SubAI"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Takes the item's rate-analysis rows in SlNum order from NS_RA or the master DSR_RA, as a
    ''' snapshot copy. Each copy gets a new Guid as its ItemId, so the imported rows carry ids
    ''' different from their source rows.
    ''' </summary>
    Private Sub copyDSRRAtoJustRA(ByVal pItemNum As String, ByVal fromMaster As Boolean)
        Dim drCurrRAItem As DataRow
        Dim drJustRAItemRow As DataRow
        Dim i As Integer
        Dim aDrs As DataRow()
        Dim dv As DataView
        Dim dtTemp As DataTable

        If fromMaster Then
            dv = dsEstMaster.DSR_RA.DefaultView
        Else
            dv = dsCurrEst.NS_RA.DefaultView
        End If
        'Filter this table on Item Number
        dv.RowFilter = "ItemNum = '" & pItemNum & "'"

        dv.Sort = "SlNum"

        dtTemp = dv.ToTable()
        For i = 0 To dtTemp.Rows.Count - 1

            'new unique id for every record
            dtTemp.Rows(i)("ItemId") = Guid.NewGuid().ToString
        Next
        ' Makes the copied rows Unchanged so SetAdded below is allowed after ImportRow.
        dtTemp.AcceptChanges()

        For Each drCurrRAItem In dtTemp.Rows
            Me.RATable.ImportRow(drCurrRAItem)
            drJustRAItemRow = Me.RATable.Rows(Me.RATable.Rows.Count - 1)
            drJustRAItemRow.SetAdded()
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the justification from scratch. Master Analyse and AnalysisLev are reset, then
    ''' every selected estimate rate item is marked at level 1 in the master. All current
    ''' justification item and rate-analysis rows are deleted, and the marked master rows are
    ''' imported along with their rate-analysis children. With no selected items, it stops before
    ''' anything in the justification is deleted.
    ''' </summary>
    Public Sub MarkItforJust()
        Dim dtItemsTable As DataTable
        Dim dtMasterTable As DataTable
        Dim drItemLocal As DataRow
        Dim drMasters As DataRow
        Dim drRateAnalysis As DataRow
        Dim drj As DataRow
        Dim drArray() As DataRow
        Dim drMasterrow As torriVio.EstMasterDataSet.DSRRow
        Dim dv As DataView
        Dim dvMaster As DataView
        Dim dtTemp As DataTable
        Dim sItemNum As String
        Dim drMasterLocal As DataRow, drLocal1 As DataRowView
        Dim drRATempLocal As DataRow
        Dim drItemTempLocal As DataRow
        For Each drMasterLocal In dsEstMaster.DSR
            ' Deleted rows are skipped because reading or writing their values raises an
            ' exception.
            If Not drMasterLocal.RowState = DataRowState.Deleted Then
                drMasterLocal.Item("analyse") = False
                drMasterLocal.Item("AnalysisLev") = DBNull.Value
            End If
        Next
        'First mark selected items in master table
        dv = dsCurrEst.Items.DefaultView
        dv.RowFilter = "IsRateItem=true and analyse = true"

        dvMaster = dsEstMaster.DSR.DefaultView
        dvMaster.Sort = "ItemNum"
        If dv.Count = 0 Then
            MessageBox.Show("No items for justification")
            Exit Sub
        End If
        For Each drLocal1 In dv
            sItemNum = drLocal1.Item("ItemNum")
            drMasterrow = dsEstMaster.DSR.FindByItemNum(sItemNum)
            If drMasterrow Is Nothing Then
                ' A missing item is reported and skipped, and the remaining items are still
                ' marked.
                MessageBox.Show("Could not find " & sItemNum & " in master schedule")
                Continue For
            End If
            With drMasterrow
                .Item("Analyse") = True
                .Item("AnalysisLev") = 1
            End With
        Next
        'Now copy master items to justification
        dvMaster.RowFilter = "Analyse=true"
        dvMaster.Sort = "SortBy"
        dtItemsTable = Me.itemsTable
        ' Select with no arguments returns current rows only, so rows already deleted are not
        ' visited again.
        For Each drItemTempLocal In itemsTable.Select
            drItemTempLocal.Delete()
        Next
        For Each drRATempLocal In RATable.Select

            drRATempLocal.Delete()
        Next
        dtMasterTable = dvMaster.ToTable
        dtMasterTable.AcceptChanges()
        For i As Integer = 0 To dtMasterTable.Rows.Count - 1
            drMasters = dtMasterTable.Rows.Item(i)
            ' The estimate's own row is imported when one exists, after taking the master's flags.
            ' Its AcceptChanges makes it Unchanged so SetAdded can run. Master rows are already
            ' Unchanged from the AcceptChanges above.
            drItemLocal = dsCurrEst.Items.FindByItemNum(drMasters.Item("ItemNum"))
            If drItemLocal Is Nothing Then
                dtItemsTable.ImportRow(drMasters)
            Else
                drItemLocal.Item("Analyse") = True
                drItemLocal.Item("AnalysisLev") = drMasters.Item("AnalysisLev")
                drItemLocal.AcceptChanges()
                dtItemsTable.ImportRow(drItemLocal)
            End If
            dtItemsTable.Rows(dtItemsTable.Rows.Count - 1).SetAdded()
            ' ToTable does not copy relations, so child rows are read from the view row at the
            ' same index. This relies on dvMaster keeping the same filter and sort that produced
            ' dtMasterTable.
            drArray = dvMaster.Item(i).Row.GetChildRows("DSRDSR_RA")
            If drArray.Length > 0 Then
                For Each drj In drArray
                    ' AcceptChanges runs on the master's own rate-analysis row, so its Unchanged
                    ' state carries into the import and SetAdded can run.
                    drj.AcceptChanges()
                    Me.RATable.ImportRow(drj)
                    Me.RATable.Rows(Me.RATable.Rows.Count - 1).SetAdded()
                Next

            End If
        Next
        ' Only the master filter is cleared. The view keeps the SortBy sort set above.
        dsEstMaster.DSR.DefaultView.RowFilter = ""

    End Sub
End Class
