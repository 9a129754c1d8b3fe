' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' An editable combo box as a line of a group; Text and Items are those of the box.
    ''' </summary>
    Public Class ComboBoxItem
        Inherits BaseItem

        Private ReadOnly cmbBox As New ComboBox

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return cmbBox.Items
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return cmbBox.Text
            End Get
            Set(ByVal value As String)
                cmbBox.Text = value
            End Set
        End Property

        Protected Overrides Function CreateView() As Control
            Return cmbBox
        End Function
    End Class

End Namespace
