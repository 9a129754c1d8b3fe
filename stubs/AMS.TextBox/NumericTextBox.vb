' Stand-in for the AMS.TextBox control library (not served by any registry): only what this program's dialogs call.
Namespace AMS.TextBox

    ''' <summary>
    ''' Takes only digits as typed, at most MaxWholeDigits of them, and a leading minus sign where
    ''' AllowNegative. DigitsInGroup, MaxDecimalPlaces, Prefix and the range are only kept.
    ''' </summary>
    Public Class NumericTextBox
        Inherits TextBox

        Public Property AllowNegative As Boolean
        Public Property DigitsInGroup As Integer
        Public Property MaxDecimalPlaces As Integer
        Public Property MaxWholeDigits As Integer = 9
        Public Property Prefix As String = ""
        Public Property RangeMin As Double
        Public Property RangeMax As Double

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            ' The text as it would be without the selection the key replaces.
            Dim strRest As String = Text.Remove(SelectionStart, SelectionLength)
            If Char.IsDigit(e.KeyChar) Then
                Dim intDigits As Integer = 0
                For Each c As Char In strRest
                    If Char.IsDigit(c) Then intDigits += 1
                Next
                e.Handled = intDigits >= MaxWholeDigits OrElse (strRest.StartsWith("-") And SelectionStart = 0)
            Else
                e.Handled = Not (e.KeyChar = "-"c And AllowNegative And SelectionStart = 0 And Not strRest.StartsWith("-"))
            End If
        End Sub
    End Class

    Public Class IntegerTextBox
        Inherits NumericTextBox
    End Class

End Namespace
