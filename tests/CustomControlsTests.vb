Imports System.Reflection
Imports CustomControls
Imports Xunit

' CustomControls as a form uses it: a FilterItemsPanel over an items list, a PercentageBar drawn to a bitmap.
Public Class CustomControlsTests

    ' The items in the master's DSR (selected by IncludeInEst) or, for estimate, the estimate's Items
    ' (selected by DeleteItem); 1 and 15.1 have no quantity.
    Private Shared Function NewItems(Optional estimate As Boolean = False) As BindingSource
        Dim t As DataTable = If(estimate, CType(New torriVio.CurrentEstDataSet().Items, DataTable), New torriVio.EstMasterDataSet().DSR)
        Dim cols = {"ItemNum", "Description", "IsRateItem", "ItemTyp", "SubHeadNo", If(estimate, "DeleteItem", "IncludeInEst"), "Quantity"}
        For Each r In {({"1", "Earth work", False, 1, 1, False, DBNull.Value}), ({"1.1", "Excavation in soil", True, 1, 1, True, 0}),
                       ({"1.2", "Men's toilet block", True, 2, 1, False, 5}), ({"7.1", "Brick work", True, 3, 7, True, 3}),
                       ({"15.1", "Cement mortar", True, 4, 15, False, DBNull.Value})}
            Dim row = t.NewRow()
            For i = 0 To cols.Length - 1
                row(cols(i)) = r(i)
            Next
            t.Rows.Add(row)
        Next
        Return New BindingSource With {.DataSource = t}
    End Function

    Private Shared Function NewSubHeads() As DataView
        Dim t As New DataTable("SubHeads")
        t.Columns.Add("EstSubHeadNo", GetType(Int16))
        t.Columns.Add("SubHeadNo", GetType(Int16))
        t.Columns.Add("SubHeadName", GetType(String))
        t.Rows.Add(12, 7, "Roads")
        t.Rows.Add(3, 15, "Bridges")
        t.Rows.Add(1, 1, "Earth work (excavation)")
        Return t.DefaultView
    End Function

    ' A panel on a shown form, its lists filled with every entry in enum order.
    Private Shared Function NewPanel(frm As Form) As FilterItemsPanel
        Dim p As New FilterItemsPanel
        frm.Controls.Add(p)
        frm.Show()
        p.PopulateCombBoxes({RateItems.MainAndRateItems, RateItems.RateItems}, CType([Enum].GetValues(GetType(DSRitem)), DSRitem()),
                            {SelectedItem.AllItems, SelectedItem.SelectedItems, SelectedItem.ZeroQtyItems, SelectedItem.ZeroQtySelectedItemsText, SelectedItem.JustifiedItems})
        Return p
    End Function

    Private Shared Function Shown(bs As BindingSource) As String
        Return String.Join(",", bs.Cast(Of DataRowView).Select(Function(r) r("ItemNum")))
    End Function

    ' Types the text into the search box and presses Enter.
    Private Shared Sub Search(p As FilterItemsPanel, text As String)
        p.ComboBoxSearchItem.Text = text
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.ComboBoxSearchItem, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub FilterItemsPanel_FiltersItemsList()
        Dim bs = NewItems(True)
        Using frm As New Form
            Dim p = NewPanel(frm)
            p.SetInitialFilterOptions(RateItems.RateItems, DSRitem.AllItemTypes, SelectedItem.SelectedItems, NewSubHeads(), bs, "DeleteItem", False, True)
            Assert.Equal("1.1,7.1", Shown(bs))
            p.ComboBoxDSRitem.SelectedIndex = DSRitem.DSRItems
            Assert.Equal("1.1", Shown(bs))
            p.ComboBoxDSRitem.SelectedIndex = 0
            p.ComboBoxSelectedItems.SelectedIndex = 0
            p.ComboBoxRateItems.SelectedIndex = 0
            Assert.Equal("1,1.1,1.2,7.1,15.1", Shown(bs))
            Search(p, "brick")
            Assert.Equal("7.1", Shown(bs))
            CType(p.Controls.Find("ButtonClearSearch", True)(0), Button).PerformClick()
            Assert.Equal("1,1.1,1.2,7.1,15.1", Shown(bs))
            Assert.Equal("7.1", CType(bs.Current, DataRowView)("ItemNum"))
        End Using
    End Sub

    <Fact>
    Public Sub FilterItemsPanel_SubHeadEntryFiltersByItsNumber()
        Dim bs = NewItems(), subHeads = NewSubHeads()
        Using frm As New Form
            Dim p = NewPanel(frm)
            p.SetInitialFilterOptions(RateItems.MainAndRateItems, DSRitem.AllItemTypes, SelectedItem.AllItems, subHeads, bs, True)
            Assert.Equal({"All Sub Heads", "1 (1) - Earth work (excavation)", "12 (7) - Roads", "3 (15) - Bridges"}, p.ComboBoxSubHead.Items.Cast(Of String))
            For Each pick In {"12 (7) - Roads=7.1", "3 (15) - Bridges=15.1", "1 (1) - Earth work (excavation)=1,1.1,1.2", "All Sub Heads=1,1.1,1.2,7.1,15.1"}
                p.ComboBoxSubHead.SelectedItem = pick.Split("="c)(0)
                Assert.Equal(pick.Split("="c)(1), Shown(bs))
            Next
            ' The master schedule's entries carry no estimate number: "No - Name".
            p.SetInitialFilterOptions(RateItems.MainAndRateItems, DSRitem.AllItemTypes, SelectedItem.AllItems, subHeads, bs, False)
            For Each pick In {"7 - Roads=7.1", "15 - Bridges=15.1", "1 - Earth work (excavation)=1,1.1,1.2"}
                p.ComboBoxSubHead.SelectedItem = pick.Split("="c)(0)
                Assert.Equal(pick.Split("="c)(1), Shown(bs))
            Next
            ' A sub-head added while the panel shows gets its entry, and the list goes back to all sub-heads.
            subHeads.Table.Rows.Add(4, 20, "Painting")
            Assert.Equal("20 - Painting", p.ComboBoxSubHead.Items(4))
            Assert.Equal(0, p.ComboBoxSubHead.SelectedIndex)
            Assert.Equal("1,1.1,1.2,7.1,15.1", Shown(bs))
        End Using
    End Sub

    <Fact>
    Public Sub FilterItemsPanel_OptionsAndSearchTextMakeAValidFilter()
        Dim bs = NewItems()
        Using frm As New Form
            Dim p = NewPanel(frm)
            p.SetInitialFilterOptions(RateItems.MainAndRateItems, DSRitem.AllItemTypes, SelectedItem.AllItems, NewSubHeads(), bs, False)
            Search(p, "men's")
            Assert.Equal("1.2", Shown(bs))
            Search(p, "work")
            Assert.Equal("1,7.1", Shown(bs))
            p.ComboBoxRateItems.SelectedIndex = RateItems.RateItems
            Assert.Equal("7.1", Shown(bs))
            CType(p.Controls.Find("ButtonClearSearch", True)(0), Button).PerformClick()
            p.ComboBoxSelectedItems.SelectedIndex = SelectedItem.ZeroQtyItems
            Assert.Equal("1.1,15.1", Shown(bs))
            p.ComboBoxDSRitem.SelectedIndex = DSRitem.DSRandmDSRitems
            p.ComboBoxSelectedItems.SelectedIndex = 0
            Assert.Equal("1.1,1.2", Shown(bs))
            ' Zero quantity items that are also selected, by the caller's flag.
            p.SetInitialFilterOptions(RateItems.MainAndRateItems, DSRitem.AllItemTypes, SelectedItem.ZeroQtyItems, NewSubHeads(), bs, "IncludeInEst", True, False)
            Assert.Equal("1.1", Shown(bs))
            ' A single item number overrides every option; a prefix alone applies to all items.
            p.FilterItemNum = "7.1"
            p.applyFilterItems()
            Assert.Equal("7.1", Shown(bs))
            p.FilterItemNum = ""
            p.FilterPrefix = "SubHeadNo <> 15 and "
            p.ComboBoxSelectedItems.SelectedIndex = 0
            Assert.Equal("1,1.1,1.2,7.1", Shown(bs))
        End Using
    End Sub

    ' Draws the bar of the given size and value to a bitmap, as it shows on a form.
    Private Shared Function DrawBar(value As Double, width As Integer) As Bitmap
        Using frm As New Form, bar As New PercentageBar With {.Size = New Size(width, 20), .BarColorProperty = Color.SteelBlue}
            frm.Controls.Add(bar)
            frm.Show()
            bar.PercentageValProperty = value
            Dim bmp As New Bitmap(width, 20)
            bar.DrawToBitmap(bmp, New Rectangle(0, 0, width, 20))
            Return bmp
        End Using
    End Function

    ' The fully black pixels inside the border of a bar drawing, or of the label drawn alone on white where the
    ' bar puts it: 4 pixels in, centred in the height, in the bar's font.
    Private Shared Function TextPixels(bmp As Bitmap, Optional label As String = Nothing) As String
        If label IsNot Nothing Then
            Using g = Graphics.FromImage(bmp), f As New Font("Tahoma", 8, FontStyle.Bold, GraphicsUnit.Point)
                g.Clear(Color.White)
                g.DrawString(label, f, Brushes.Black, 4, (bmp.Height - g.MeasureString(label, f).Height) / 2)
            End Using
        End If
        Return String.Join(" ", From x In Enumerable.Range(2, bmp.Width - 4), y In Enumerable.Range(2, bmp.Height - 4)
                                Where bmp.GetPixel(x, y).ToArgb() = Color.Black.ToArgb() Select x & "," & y)
    End Function

    <Fact>
    Public Sub PercentageBar_DrawsItsValue()
        Using bmp = DrawBar(40.0, 300)
            ' 300 * 40% - 2 = 118 pixels of fill from x = 1, in the bar colour; white after it.
            Assert.Equal(Color.SteelBlue.ToArgb(), bmp.GetPixel(118, 3).ToArgb())
            Assert.Equal(Color.SteelBlue.ToArgb(), bmp.GetPixel(100, 10).ToArgb())
            Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(119, 3).ToArgb())
            Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(298, 18).ToArgb())
            Assert.NotEmpty(TextPixels(bmp))
            Assert.Equal(TextPixels(New Bitmap(300, 20), "40.00%"), TextPixels(bmp))
        End Using
    End Sub

    <Fact>
    Public Sub PercentageBar_LabelRoundsHalfAwayFromZero()
        Using bmp = DrawBar(2.125, 200)
            Assert.Equal(TextPixels(New Bitmap(200, 20), "2.13%"), TextPixels(bmp))
        End Using
    End Sub

End Class
