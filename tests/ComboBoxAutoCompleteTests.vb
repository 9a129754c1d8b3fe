''' <summary>
''' Checks that typing into a ComboBoxAutoComplete with Autocomplete on fills in a matching item and
''' selects only the part it added.
''' </summary>
Public Class ComboBoxAutoCompleteTests

    ''' <summary>
    ''' Hands a character to the box's key handling as typing it does.
    ''' </summary>
    Private Class TypedBox
        Inherits ComboBoxAutoComplete

        Public Sub Type(ByVal strKeys As String)
            For Each c As Char In strKeys
                OnKeyPress(New KeyPressEventArgs(c))
            Next
        End Sub
    End Class

    <Fact>
    Public Sub TypedTextIsCompletedFromItemsAndTheAddedPartSelected()
        Using frm As New Form, cmb As New TypedBox
            cmb.Autocomplete = True
            cmb.Items.AddRange(New Object() {"Abba", "Beatles", "Bee Gees"})
            frm.Controls.Add(cmb)
            frm.Show()

            cmb.Type("be")
            Assert.Equal("Beatles", cmb.Text)
            cmb.Type("e")
            Assert.Equal("Bee Gees", cmb.Text)
            ' After 'bee' is typed into 'Bee Gees', the selection starts after the 3 typed
            ' characters and covers the 5 added ones (8 − 3).
            Assert.Equal(3, cmb.SelectionStart)
            Assert.Equal(5, cmb.SelectionLength)
        End Using
    End Sub

End Class
