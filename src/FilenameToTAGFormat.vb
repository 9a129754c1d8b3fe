''' <summary>
''' A file name format such as "&lt;K&gt; - &lt;A&gt; - &lt;T&gt;" split into its parts: each placeholder
''' ("&lt;A&gt;") and the literal text between them, in order. "\" in a literal stands for one folder level.
''' </summary>
Public Class FilenameToTAGFormat

    Public Parts As New ArrayList

    ''' <summary>
    ''' Version is the tag version the fields are read for (the Ver. 2 dialog passes 2).
    ''' </summary>
    Public Sub Create(ByVal Format As String, ByVal Version As Integer)
        Parts.Clear()
        For Each strPart As String In System.Text.RegularExpressions.Regex.Split(Format, "(<[^<>]*>)")
            If strPart <> "" Then Parts.Add(strPart)
        Next
    End Sub

End Class
