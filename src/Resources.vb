Imports System.IO

''' <summary>
''' The language strings, read from a language file of key=value lines. Tooltips are kept under
''' "formName.ControlName".
''' </summary>
Public Class Resources

    Public ResStrings As New Hashtable

    Public Sub New(ByVal strFile As String)
        For Each strLine As String In File.ReadAllLines(strFile, System.Text.Encoding.UTF8)
            If Not strLine.StartsWith("#") AndAlso strLine.IndexOf("=") > 0 Then
                ResStrings(strLine.Substring(0, strLine.IndexOf("="))) = strLine.Substring(strLine.IndexOf("=") + 1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The hint for the form's control, "" where there is none.
    ''' </summary>
    Public Function GetToolTip(ByVal strForm As String, ByVal ctl As Control) As String
        Dim strKey As String = strForm & "." & ctl.Name
        If ResStrings.ContainsKey(strKey) Then Return CStr(ResStrings(strKey))
        Return ""
    End Function

End Class
