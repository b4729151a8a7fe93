' A filter bar control that turns the user's choices in several combo boxes into a DataView-style
' filter expression and applies it to a caller-supplied BindingSource. The host calls
' PopulateCombBoxes to fill the option lists, then SetInitialFilterOptions to attach the binding
' source and sub-head view and set the starting choices. Each combo or search event updates one of
' the Curr* fields and calls applyFilterItems, which rebuilds the whole expression from those
' fields. The blnLoading flag stops filtering while combos are being set in code, because setting
' SelectedIndex raises the same change events a user would.
Imports System.ComponentModel

Public Class FilterItemsPanel

    Public CurrRateItem As RateItems
    Public CurrDSRitem As DSRitem
    Public CurrSelectedItem As SelectedItem
    Public CurrSubheadNo As Integer
    Public CurrSearch As String
    Public SelectedFieldName As String
    Public ZeroQtySelectedItem As Boolean
    Public BindingSourceItemsToFilter As BindingSource
    ''' <summary>
    ''' When non-empty, this overrides every other filter choice and shows only the row with this
    ''' ItemNum.
    ''' </summary>
    Public FilterItemNum As String

    ''' <summary>
    ''' Starts True so the change events raised inside InitializeComponent and the constructor do
    ''' not try to filter before a binding source exists.
    ''' </summary>
    Private blnLoading As Boolean = True
    Public FilterPrefix As String
    Public isEstimate As Boolean

    Private WithEvents dvSubHead As DataView
    Private ToolTipHlp As ToolTip

    Public Sub New()
        ' This call is required by the Windows Form Designer
        InitializeComponent()

        CurrRateItem = RateItems.RateItems
        CurrDSRitem = DSRitem.AllItemTypes
        CurrSelectedItem = SelectedItem.AllItems
        CurrSubheadNo = 0
        CurrSearch = String.Empty
        SelectedFieldName = "IncludeInEst"
        ZeroQtySelectedItem = False
        FilterItemNum = ""
        FilterPrefix = ""

        ToolTipHlp = New ToolTip
        ToolTipHlp.SetToolTip(Me.ComboBoxRateItems, "Filter rate items and non rate items")
        ToolTipHlp.SetToolTip(Me.ComboBoxDSRitem, "Filter on Item Types")
        ToolTipHlp.SetToolTip(Me.ComboBoxSelectedItems, "Filter on Selected items")
        ToolTipHlp.SetToolTip(Me.ComboBoxSubHead, "Filter on Sub Heads")
        ToolTipHlp.SetToolTip(Me.ComboBoxSearchItem, "Search description of the item")
        blnLoading = False
    End Sub
    ''' <summary>
    ''' Sets the combos one by one with blnLoading on, so their change handlers only record values,
    ''' then applies the filter once at the end. The combos must already hold items from
    ''' PopulateCombBoxes, because an index past the item count throws.
    ''' </summary>
    Public Sub SetInitialFilterOptions(ByVal pRateItem As RateItems, ByVal pDSRitem As DSRitem, ByVal pSelectedItem As SelectedItem, ByVal pSubHead As DataView, ByVal pBindingSource As BindingSource, ByVal pSelFieldName As String, ByVal pZeroQtySelItem As Boolean, ByVal pEstimate As Boolean)
        blnLoading = True

        CurrRateItem = pRateItem
        CurrDSRitem = pDSRitem
        CurrSelectedItem = pSelectedItem
        isEstimate = pEstimate
        dvSubHead = pSubHead
        ' Rebuilt after isEstimate is set, because the label format depends on it.
        PopulateSHcomboBox()
        SelectedFieldName = pSelFieldName
        ZeroQtySelectedItem = pZeroQtySelItem
        BindingSourceItemsToFilter = pBindingSource
        ComboBoxRateItems.SelectedIndex = CurrRateItem

        ' The item-type combo may hold only a subset of types, so an enum value can exceed its
        ' item count; the first entry is used instead.
        Try
            ComboBoxDSRitem.SelectedIndex = CurrDSRitem
        Catch
            ComboBoxDSRitem.SelectedIndex = 0
        End Try

        ComboBoxSelectedItems.SelectedIndex = CurrSelectedItem
        ComboBoxSubHead.SelectedIndex = 0
        ComboBoxSearchItem.Text = CurrSearch

        blnLoading = False

        applyFilterItems()

    End Sub
    ''' <summary>
    ''' Index 0 is always "All Sub Heads", so entry i+1 is the i-th sub head sorted by SubHeadNo.
    ''' ComboBoxSubHead_SelectedIndexChanged parses the number back out of these labels, so the two
    ''' formats must stay in step.
    ''' </summary>
    Private Sub PopulateSHcomboBox()
        ComboBoxSubHead.Items.Clear()
        dvSubHead.Sort = "SubHeadNo"
        ComboBoxSubHead.Items.Add("All Sub Heads")
        Dim SubheadName As String
        For Each r As DataRowView In dvSubHead
            If isEstimate Then
                SubheadName = r.Item("EstSubHeadNo") & " (" & r.Item("SubHeadNo") & ") - " & r.Item("SubHeadName")
            Else
                SubheadName = r.Item("SubHeadNo") & " - " & r.Item("SubHeadName")
            End If
            ComboBoxSubHead.Items.Add(SubheadName)
        Next
    End Sub
    ''' <summary>
    ''' Each label array is indexed by enum value, so aDSRitem = {0, 5} adds "All Item Types" and
    ''' "Schedule &amp; Modified Schedule items". For rate items only a non-null array matters; both
    ''' labels are always added.
    ''' </summary>
    Public Sub PopulateCombBoxes(ByVal aRateItem() As RateItems, ByVal aDSRitem() As DSRitem, ByVal aSelectedItem() As SelectedItem)

        Dim m_RateItems() As String = {"Main and Rates Items", "Rate Items"} ' aRateItem
        Dim m_DSRitem() As String = {"All Item Types", "Schedule Items", "Modified Schedule Items", "Non Scheduled Items", "Sub Analysis Items", "Schedule & Modified Schedule items"} 'aDSRitem
        Dim m_SelectedItem() As String = {"All Items", "Selected Items", "Zero Quantity Items", "Zero Quantity Selected Items", "Justified Items"} 'aSelectedItem

        Dim i As Integer

        If aRateItem IsNot Nothing Then
            ComboBoxRateItems.Items.AddRange(m_RateItems)
        End If

        If aDSRitem IsNot Nothing Then
            For i = 0 To aDSRitem.Length - 1
                ComboBoxDSRitem.Items.Add(m_DSRitem(aDSRitem(i)))
            Next
        End If

        If aSelectedItem IsNot Nothing Then
            For i = 0 To aSelectedItem.Length - 1
                ComboBoxSelectedItems.Items.Add(m_SelectedItem(aSelectedItem(i)))
            Next
        End If
    End Sub

    Public Sub SetInitialFilterOptions(ByVal pRateItem As RateItems, ByVal pDSRitem As DSRitem, ByVal pSelectedItem As SelectedItem, ByVal pSubHead As DataView, ByVal pBindingSource As BindingSource, ByVal pEstimate As Boolean)
        SetInitialFilterOptions(pRateItem, pDSRitem, pSelectedItem, pSubHead, pBindingSource, "IncludeInEst", False, pEstimate)
    End Sub

    ''' <summary>
    ''' Builds the expression from the Curr* fields in a fixed order: rate item, selected item, sub
    ''' head, item type, search text, then the prefix. Example: RateItems, SelectedItems with field
    ''' "IncludeInEst", sub head 5 and search "o'k" give "isRateItem = true and IncludeInEst = true
    ''' and  SubHeadNo = 5 and Description like '*o''k*'".
    ''' </summary>
    Public Sub applyFilterItems()

        If blnLoading Or BindingSourceItemsToFilter Is Nothing Then Exit Sub

        If FilterItemNum <> "" Then
            BindingSourceItemsToFilter.Filter = "ItemNum = '" + FilterItemNum + "'"
            Exit Sub
        End If

        Dim sfilter As String = ""

        If CurrRateItem = RateItems.RateItems Then
            If sfilter = "" Then
                sfilter = "isRateItem = true"
            Else
                sfilter = sfilter + " and isRateItem = true"
            End If
        End If

        ' Adds the joiner before the selected-item clause only when an earlier clause exists.
        If CurrSelectedItem > 0 Then
            If sfilter <> "" Then sfilter = sfilter + " and "
        End If

        If CurrSelectedItem = SelectedItem.SelectedItems Then
            sfilter = sfilter & SelectedFieldName & " = true"
        ElseIf CurrSelectedItem = SelectedItem.ZeroQtyItems And ZeroQtySelectedItem = True Then
            sfilter = sfilter & " IncludeinEst = true and  IsRateItem = true and IsNull(Quantity, 0) = 0"
        ElseIf CurrSelectedItem = SelectedItem.ZeroQtyItems Then
            sfilter = sfilter & " IsRateItem = true and IsNull(Quantity, 0) = 0"
        End If

        If (CurrSubheadNo <> 0) Then
            If sfilter <> "" Then
                sfilter = sfilter + " and "
            End If
            sfilter = sfilter + " SubHeadNo = " & CurrSubheadNo
        End If

        ' Zero means all item types, so no clause is added. Any other value except the combined
        ' one is written as its integer itemtyp code.
        If (CurrDSRitem > 0) Then
            If sfilter <> "" Then
                sfilter = sfilter + " and "
            End If

            If CurrDSRitem = DSRitem.DSRandmDSRitems Then
                sfilter = sfilter + " (itemtyp = 1 or itemtyp = 2) "
            Else
                sfilter = sfilter + " itemtyp = " & CInt(CurrDSRitem)
            End If
        End If

        If CurrSearch <> String.Empty Then
            ' Single quotes are doubled so that text such as o'k stays inside the quoted LIKE
            ' literal.
            Dim searchText As String = CurrSearch.Replace("'", "''")
            If sfilter = "" Then
                sfilter = "Description like '*" & searchText & "*'"
            Else
                sfilter = sfilter & " and Description like '*" & searchText & "*'"
            End If
        End If

        ' The prefix is joined directly before the bracketed group, so it must carry its own
        ' trailing operator. With no other clause, the group becomes "( True )", so only the
        ' prefix filters.
        If FilterPrefix <> "" Then
            If sfilter = "" Then
                sfilter = True
            End If
            sfilter = FilterPrefix + "( " + sfilter + " )"
        End If

        ' An expression the data source rejects is ignored, and the previous filter stays in
        ' place.
        Try
            BindingSourceItemsToFilter.Filter = sfilter
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Notes the current row's ItemNum before clearing the search, then looks it up again after
    ''' refiltering so the user stays on the same item. With no current row, it searches for an
    ''' empty ID.
    ''' </summary>
    Private Sub ButtonClearSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClearSearch.Click
        Dim r As DataRow
        Dim pos As Integer
        Dim selectedID As String

        Try
            'Current selected Item (so we can reselect it)
            r = CType(BindingSourceItemsToFilter.Current, DataRowView).Row
            selectedID = r.Item("ItemNum")
        Catch ex As Exception
            selectedID = ""
        End Try

        ComboBoxSearchItem.Text = String.Empty
        CurrSearch = String.Empty

        applyFilterItems()

        Try
            pos = BindingSourceItemsToFilter.Find("ItemNum", selectedID)
            BindingSourceItemsToFilter.Position = pos
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The final value comes from the combo's position, not from the label match, so the combo
    ''' order must match the RateItems enum order.
    ''' </summary>
    Private Sub ComboBoxRateItems_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxRateItems.SelectedValueChanged

        Select Case ComboBoxRateItems.SelectedItem
            Case "Main and Rates Items"
                CurrRateItem = RateItems.MainAndRateItems
            Case "Rate Items"
                CurrRateItem = RateItems.RateItems
        End Select

        CurrRateItem = ComboBoxRateItems.SelectedIndex
        applyFilterItems()
    End Sub

    Private Sub ComboBoxSearchItem_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxSearchItem.KeyUp
        ' Key code 13 is Enter. Each search is added to the dropdown as history, repeated text
        ' included.
        If e.KeyCode = 13 Then 'return
            ComboBoxSearchItem.Items.Add(ComboBoxSearchItem.Text)
            CurrSearch = ComboBoxSearchItem.Text
            applyFilterItems()
        End If
    End Sub

    Private Sub ComboBoxDSRitem_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxDSRitem.SelectedValueChanged
        Select Case ComboBoxDSRitem.SelectedItem
            Case "All Item Types"
                CurrDSRitem = DSRitem.AllItemTypes
            Case "Schedule Items"
                CurrDSRitem = DSRitem.DSRItems
            Case "Modified Schedule Items"
                CurrDSRitem = DSRitem.ModifiedDSRItems
            Case "Non Scheduled Items"
                CurrDSRitem = DSRitem.NonScheduleItems
            Case "Sub Analysis Items"
                CurrDSRitem = DSRitem.SubAnalysisItems
            Case "Schedule & Modified Schedule items"
                CurrDSRitem = DSRitem.DSRandmDSRitems

        End Select

        applyFilterItems()

    End Sub

    Private Sub ComboBoxSelectedItems_SelectedvalueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSelectedItems.SelectedValueChanged
        Select Case ComboBoxSelectedItems.SelectedItem
            Case "All Items"
                CurrSelectedItem = SelectedItem.AllItems
            Case "Selected Items"
                CurrSelectedItem = SelectedItem.SelectedItems
            Case "Zero Quantity Items"
                CurrSelectedItem = SelectedItem.ZeroQtyItems
            Case "Zero Quantity Selected Items"
                CurrSelectedItem = SelectedItem.ZeroQtyItems
            Case "Justified Items"
                CurrSelectedItem = SelectedItem.JustifiedItems
        End Select

        ' The position overwrites the label match above. The combo order must therefore follow
        ' SelectedItem's numbering, or a filled subset gives different values.
        CurrSelectedItem = ComboBoxSelectedItems.SelectedIndex
        applyFilterItems()
    End Sub

    Public Sub DisableSelectedItemsComboBox()
        ComboBoxSelectedItems.Enabled = False
    End Sub

    Private Sub ComboBoxSubHead_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSubHead.SelectedIndexChanged
        '        ComboBoxSubHead.SelectedItem:Just Estimate: 5B1 (5A) = EstSubHeadNo (SubHead No)
        '        ComboBoxSubHead.SelectedItem:Item Estimate (BOQ345): 5A
        If (ComboBoxSubHead.SelectedIndex = 0) Then
            CurrSubheadNo = 0
        Else
            Try
                Dim subHeadCode As String = ComboBoxSubHead.SelectedItem

                Dim posStart As Integer
                Dim posEnd As Integer

                ' Estimate labels look like "3 (12) - Earthwork", so the number is read between
                ' the brackets and gives 12. Other labels look like "12 - Earthwork": the text
                ' before the dash is "12 ", which TryParse accepts despite the trailing space.
                If isEstimate Then
                    posStart = subHeadCode.IndexOf("("c) + 1 'Position of "(" in string "subHeadCode"
                    posEnd = subHeadCode.IndexOf(")"c) 'Position of ")" in string "subHeadCode"
                Else
                    posStart = 0
                    posEnd = subHeadCode.IndexOf("-"c)
                End If

                Dim strSubHeadCode As String = subHeadCode.Substring(posStart, posEnd - posStart)

                ' A non-numeric code makes TryParse return 0, which removes the sub-head filter.
                Int32.TryParse(strSubHeadCode, CurrSubheadNo)

            Catch ex As Exception
                CurrSubheadNo = 0
            End Try
        End If

        applyFilterItems()
    End Sub

    ''' <summary>
    ''' Only row additions or deletions rebuild the list. Other change types, such as the reset from
    ''' setting Sort, leave the combo alone.
    ''' </summary>
    Private Sub dvSubHead_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles dvSubHead.ListChanged
        'we listen to the changes in the subhead dataview so we get new comboBox items
        If blnLoading Then Exit Sub

        If e.ListChangedType = ListChangedType.ItemAdded Or e.ListChangedType = ListChangedType.ItemDeleted Then
            PopulateSHcomboBox()
            ' Selecting index 0 raises SelectedIndexChanged, which clears the sub-head filter and
            ' reapplies the filter.
            ComboBoxSubHead.SelectedIndex = 0
        End If
    End Sub
End Class
