''' <summary>
''' The program-wide objects both dialogs use. They are created when the program starts.
''' </summary>
Public Module Declarations

    Public objSettings As New Settings
    Public objResources As Resources
    ''' <summary>
    ''' Undo steps, each an ArrayList of entries that put an earlier tag back.
    ''' </summary>
    Public UNDOList As New ArrayList
    ''' <summary>
    ''' The picture files Get new picture offers, in upper and lower case.
    ''' </summary>
    Public Const PictureFilter As String = "*.BMP;*.JPG;*.GIF;*.PNG;*.ICO|*.BMP;*.JPG;*.GIF;*.PNG;*.ICO;*.bmp;*.jpg;*.gif;*.png;*.ico"

    ''' <summary>
    ''' What a format's placeholders stand for: TAG = the fields of a tag.
    ''' </summary>
    Public Enum FormatReplace
        TAG
    End Enum

    Public Enum FormatReplaceFeedback
        ValidFormat
        InvalidFormat
        InvalidCharFormat
    End Enum

    ''' <summary>
    ''' InvalidFormat: no placeholder, an unknown one, or two with nothing between them.
    ''' InvalidCharFormat: a character a file name can't hold (\ separates folder levels).
    ''' </summary>
    Public Function FormatReplaceCheck(ByVal Format As String, ByVal Replace As FormatReplace) As FormatReplaceFeedback
        Dim TagFormat As New FilenameToTAGFormat
        Dim booPlaceholder As Boolean = False
        Dim booLastPlaceholder As Boolean = False

        TagFormat.Create(Format, 2)
        For Each strPart As String In TagFormat.Parts
            If strPart.StartsWith("<") AndAlso strPart.EndsWith(">") Then
                If booLastPlaceholder Or "<A><T><B><Y><K><k><P><p><C><G><E><U><S><O><N><M><R>".IndexOf(strPart) < 0 Then Return FormatReplaceFeedback.InvalidFormat
                booPlaceholder = True
                booLastPlaceholder = True
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(strPart, "[/:*?""<>|\x00-\x1F]") Then Return FormatReplaceFeedback.InvalidCharFormat
                booLastPlaceholder = False
            End If
        Next
        If Not booPlaceholder Then Return FormatReplaceFeedback.InvalidFormat
        Return FormatReplaceFeedback.ValidFormat
    End Function

End Module
