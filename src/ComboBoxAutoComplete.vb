''' <summary>
''' A combo box that, with Autocomplete on, completes typed text from its Items: the first item
''' that starts with the typed text (any case) is put in and the completed part is selected, so
''' the next key typed replaces it. Text set by code is left as it is.
''' </summary>
Public Class ComboBoxAutoComplete
    Inherits ComboBox

    Public Property Autocomplete As Boolean

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        If Not Autocomplete OrElse e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
        Dim strTyped As String = Text.Substring(0, SelectionStart) & e.KeyChar
        For Each objItem As Object In Items
            Dim strItem As String = GetItemText(objItem)
            If strItem.StartsWith(strTyped, StringComparison.CurrentCultureIgnoreCase) Then
                Text = strItem
                SelectionStart = strTyped.Length
                SelectionLength = strItem.Length - strTyped.Length
                e.Handled = True
                Exit For
            End If
        Next
    End Sub
End Class
