' Stand-in for the AMS.TextBox control library (not served by any registry): only what this program's dialogs call.
Namespace AMS.TextBox

    ''' <summary>
    ''' Typed text follows Mask: # is a digit, any other character a literal that is put in by
    ''' itself as the user types (####-##-##). A new Mask keeps the part of the text that fits it.
    ''' Text set by code is taken as it is.
    ''' </summary>
    Public Class MaskedTextBox
        Inherits TextBox

        Private strMask As String = ""

        Public Property Mask As String
            Get
                Return strMask
            End Get
            Set(ByVal value As String)
                strMask = value
                Text = Fit(Text)
            End Set
        End Property

        ''' <summary>
        ''' The longest start of strText that fits the mask, with missing literals put in. For
        ''' example, 2004051 with ####-##-## gives 2004-05-1.
        ''' </summary>
        Private Function Fit(ByVal strText As String) As String
            Dim strResult As String = ""
            For Each c As Char In strText
                Dim strNext As String = strResult
                Do While strNext.Length < strMask.Length AndAlso strMask(strNext.Length) <> "#"c AndAlso strMask(strNext.Length) <> c
                    strNext &= strMask(strNext.Length)
                Loop
                If strNext.Length >= strMask.Length OrElse (strMask(strNext.Length) = "#"c AndAlso Not Char.IsDigit(c)) Then Exit For
                strResult = strNext & c
            Next
            Return strResult
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            e.Handled = True
            Dim strHead As String = Fit(Text.Substring(0, SelectionStart) & e.KeyChar)
            If strHead.Length > SelectionStart Then
                Text = Fit(strHead & Text.Substring(SelectionStart + SelectionLength))
                SelectionStart = Math.Min(strHead.Length, Text.Length)
            End If
        End Sub
    End Class

End Namespace
