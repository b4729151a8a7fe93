' Stand-in for DevExpress.XtraEditors.ComboBoxEdit, called by Estimate.LoadComboBoxWithFiles: a
' plain WinForms ComboBox whose Properties.Items is the box's own item list.
Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly editProperties As ComboBoxEditProperties

        Public Sub New()
            editProperties = New ComboBoxEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As ComboBoxEditProperties
            Get
                Return editProperties
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The Properties of a ComboBoxEdit: Items (Clear, Add, Count) are those of the box itself.
    ''' </summary>
    Public Class ComboBoxEditProperties

        Private ReadOnly owner As ComboBox

        Friend Sub New(ByVal owner As ComboBox)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return owner.Items
            End Get
        End Property

    End Class

End Namespace
