<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FilterItemsPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FilterItemsPanel))
        Me.PanelFilterItems = New System.Windows.Forms.Panel
        Me.ComboBoxSubHead = New System.Windows.Forms.ComboBox
        Me.ButtonClearSearch = New System.Windows.Forms.Button
        Me.ComboBoxSearchItem = New System.Windows.Forms.ComboBox
        Me.ComboBoxSelectedItems = New System.Windows.Forms.ComboBox
        Me.ComboBoxDSRitem = New System.Windows.Forms.ComboBox
        Me.ComboBoxRateItems = New System.Windows.Forms.ComboBox
        Me.ToolTipFilterBar = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelFilterItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelFilterItems
        '
        Me.PanelFilterItems.Controls.Add(Me.ComboBoxSubHead)
        Me.PanelFilterItems.Controls.Add(Me.ButtonClearSearch)
        Me.PanelFilterItems.Controls.Add(Me.ComboBoxSearchItem)
        Me.PanelFilterItems.Controls.Add(Me.ComboBoxSelectedItems)
        Me.PanelFilterItems.Controls.Add(Me.ComboBoxDSRitem)
        Me.PanelFilterItems.Controls.Add(Me.ComboBoxRateItems)
        Me.PanelFilterItems.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelFilterItems.Location = New System.Drawing.Point(0, 0)
        Me.PanelFilterItems.Name = "PanelFilterItems"
        Me.PanelFilterItems.Size = New System.Drawing.Size(940, 28)
        Me.PanelFilterItems.TabIndex = 0
        '
        'ComboBoxSubHead
        '
        Me.ComboBoxSubHead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSubHead.FormattingEnabled = True
        Me.ComboBoxSubHead.Location = New System.Drawing.Point(475, 4)
        Me.ComboBoxSubHead.Name = "ComboBoxSubHead"
        Me.ComboBoxSubHead.Size = New System.Drawing.Size(237, 21)
        Me.ComboBoxSubHead.TabIndex = 3
        '
        'ButtonClearSearch
        '
        Me.ButtonClearSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClearSearch.Image = CType(resources.GetObject("ButtonClearSearch.Image"), System.Drawing.Image)
        Me.ButtonClearSearch.Location = New System.Drawing.Point(912, 3)
        Me.ButtonClearSearch.Name = "ButtonClearSearch"
        Me.ButtonClearSearch.Size = New System.Drawing.Size(23, 22)
        Me.ButtonClearSearch.TabIndex = 5
        Me.ToolTipFilterBar.SetToolTip(Me.ButtonClearSearch, "Clear search made by the words entered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the adjacent text box")
        Me.ButtonClearSearch.UseVisualStyleBackColor = True
        '
        'ComboBoxSearchItem
        '
        Me.ComboBoxSearchItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxSearchItem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxSearchItem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxSearchItem.FormattingEnabled = True
        Me.ComboBoxSearchItem.Location = New System.Drawing.Point(717, 4)
        Me.ComboBoxSearchItem.Name = "ComboBoxSearchItem"
        Me.ComboBoxSearchItem.Size = New System.Drawing.Size(189, 21)
        Me.ComboBoxSearchItem.TabIndex = 4
        '
        'ComboBoxSelectedItems
        '
        Me.ComboBoxSelectedItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSelectedItems.FormattingEnabled = True
        Me.ComboBoxSelectedItems.Location = New System.Drawing.Point(290, 4)
        Me.ComboBoxSelectedItems.Name = "ComboBoxSelectedItems"
        Me.ComboBoxSelectedItems.Size = New System.Drawing.Size(179, 21)
        Me.ComboBoxSelectedItems.TabIndex = 2
        '
        'ComboBoxDSRitem
        '
        Me.ComboBoxDSRitem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDSRitem.FormattingEnabled = True
        Me.ComboBoxDSRitem.Location = New System.Drawing.Point(132, 4)
        Me.ComboBoxDSRitem.Name = "ComboBoxDSRitem"
        Me.ComboBoxDSRitem.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxDSRitem.TabIndex = 1
        '
        'ComboBoxRateItems
        '
        Me.ComboBoxRateItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRateItems.FormattingEnabled = True
        Me.ComboBoxRateItems.Location = New System.Drawing.Point(7, 4)
        Me.ComboBoxRateItems.Name = "ComboBoxRateItems"
        Me.ComboBoxRateItems.Size = New System.Drawing.Size(119, 21)
        Me.ComboBoxRateItems.TabIndex = 0
        '
        'FilterItemsPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelFilterItems)
        Me.Name = "FilterItemsPanel"
        Me.Size = New System.Drawing.Size(940, 28)
        Me.PanelFilterItems.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelFilterItems As System.Windows.Forms.Panel
    Friend WithEvents ButtonClearSearch As System.Windows.Forms.Button
    Public WithEvents ComboBoxSelectedItems As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxRateItems As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxSearchItem As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxDSRitem As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxSubHead As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTipFilterBar As System.Windows.Forms.ToolTip

End Class
