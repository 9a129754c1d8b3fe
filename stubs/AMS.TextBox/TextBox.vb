' Stand-in for the AMS.TextBox control library (not served by any registry): only what this program's dialogs call.
Namespace AMS.TextBox

    ''' <summary>
    ''' The base of the library's boxes. Flags is only kept.
    ''' </summary>
    Public Class TextBox
        Inherits System.Windows.Forms.TextBox

        Public Property Flags As Integer
    End Class

End Namespace
