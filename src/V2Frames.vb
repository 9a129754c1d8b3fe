Imports System.IO

' The frame classes the dialogs edit. Each reads itself with GetFrame(MP3, mstrTAG) (False for a frame it
' can't read, which then becomes a V2BinFrame) and writes itself with CreateFrame(MP3), its inverse.

''' <summary>
''' Text frames T*** (not TXXX), and TIPL, TMCL, IPLS. Several values are joined by NUL.
''' </summary>
<Serializable()> _
Public Class V2TextFrame
    Inherits V2FrameHeader

    Public Content As String = ""

    Public Sub New()
    End Sub

    Public Sub New(ByVal strID As String)
        MyBase.New(strID)
    End Sub

    Public Function GetFrame(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytData() As Byte = GetFrameData(MP3, mstrTAG)
        If abytData Is Nothing OrElse abytData.Length = 0 Then Return False
        Content = ReadText(abytData(0), abytData, 1, True)
        Return True
    End Function

    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        Dim bytEncoding As Byte = TextEncoding(Content)
        Return CreateFrameBytes(MP3, JoinBytes(New Byte() {bytEncoding}, EncodeText(bytEncoding, Content, False)))
    End Function

End Class

''' <summary>
''' URL frames W*** (not WXXX).
''' </summary>
<Serializable()> _
Public Class V2URLFrame
    Inherits V2FrameHeader

    Public Content As String = ""

    Public Sub New()
    End Sub

    Public Sub New(ByVal strID As String)
        MyBase.New(strID)
    End Sub

    Public Function GetFrame(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytData() As Byte = GetFrameData(MP3, mstrTAG)
        If abytData Is Nothing Then Return False
        Content = ReadText(0, abytData, 0)
        Return True
    End Function

    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        Return CreateFrameBytes(MP3, Latin1.GetBytes(Content))
    End Function

End Class

''' <summary>
''' Comments (COMM) and lyrics (USLT): language, descriptor and text.
''' </summary>
<Serializable()> _
Public Class V2LDCFrame
    Inherits V2FrameHeader

    Public Language As String = "eng"
    Public Descriptor As String = ""
    Public Content As String = ""

    Public Sub New()
    End Sub

    Public Sub New(ByVal strID As String)
        MyBase.New(strID)
    End Sub

    Public Function GetFrame(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytData() As Byte = GetFrameData(MP3, mstrTAG)
        If abytData Is Nothing OrElse abytData.Length < 4 Then Return False
        Dim intPos As Integer = 4
        Language = Latin1.GetString(abytData, 1, 3)
        Descriptor = ReadText(abytData(0), abytData, intPos)
        Content = ReadText(abytData(0), abytData, intPos, True)
        Return True
    End Function

    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        Dim bytEncoding As Byte = TextEncoding(Descriptor, Content)
        Return CreateFrameBytes(MP3, JoinBytes(New Byte() {bytEncoding}, Latin1.GetBytes((Language & "   ").Substring(0, 3)), _
                                               EncodeText(bytEncoding, Descriptor, True), EncodeText(bytEncoding, Content, False)))
    End Function

End Class

''' <summary>
''' User text and URL frames (TXXX, WXXX): descriptor and text; WXXX's URL is always ISO-8859-1.
''' </summary>
<Serializable()> _
Public Class V2TXXXFrame
    Inherits V2FrameHeader

    Public Descriptor As String = ""
    Public Content As String = ""

    Public Sub New()
        MyBase.New("TXXX")
    End Sub

    Public Sub New(ByVal strID As String)
        MyBase.New(strID)
    End Sub

    Public Function GetFrame(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytData() As Byte = GetFrameData(MP3, mstrTAG)
        If abytData Is Nothing OrElse abytData.Length = 0 Then Return False
        Dim intPos As Integer = 1
        Descriptor = ReadText(abytData(0), abytData, intPos)
        If FID = "WXXX" Then Content = ReadText(0, abytData, intPos) Else Content = ReadText(abytData(0), abytData, intPos, True)
        Return True
    End Function

    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        If FID = "WXXX" Then
            Dim bytURLEncoding As Byte = TextEncoding(Descriptor)
            Return CreateFrameBytes(MP3, JoinBytes(New Byte() {bytURLEncoding}, EncodeText(bytURLEncoding, Descriptor, True), Latin1.GetBytes(Content)))
        End If
        Dim bytEncoding As Byte = TextEncoding(Descriptor, Content)
        Return CreateFrameBytes(MP3, JoinBytes(New Byte() {bytEncoding}, EncodeText(bytEncoding, Descriptor, True), EncodeText(bytEncoding, Content, False)))
    End Function

End Class


''' <summary>
''' Ratings (POPM): user (an e-mail address), rating 0-255 and play counter.
''' </summary>
<Serializable()> _
Public Class V2POPMFrame
    Inherits V2FrameHeader

    Public User As String = ""
    Public Rating As Byte
    Public Counter As Long

    Public Sub New()
        MyBase.New("POPM")
    End Sub

    Public Sub New(ByVal strID As String)
        MyBase.New(strID)
    End Sub

    Public Function GetFrame(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytData() As Byte = GetFrameData(MP3, mstrTAG)
        If abytData Is Nothing Then Return False
        Dim intPos As Integer = 0
        User = ReadText(0, abytData, intPos)
        If intPos < abytData.Length Then Rating = abytData(intPos)
        Counter = 0
        For i As Integer = intPos + 1 To abytData.Length - 1
            Counter = (Counter << 8) Or abytData(i)
        Next
        Return True
    End Function

    ''' <summary>
    ''' The counter takes 4 bytes, more where it doesn't fit.
    ''' </summary>
    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        Dim intBytes As Integer = 4
        Do While intBytes < 8 AndAlso (Counter >> (8 * intBytes)) <> 0
            intBytes += 1
        Loop
        Dim abytCounter(intBytes - 1) As Byte
        For i As Integer = 0 To intBytes - 1
            abytCounter(i) = CByte((Counter >> (8 * (intBytes - 1 - i))) And &HFF)
        Next
        Return CreateFrameBytes(MP3, JoinBytes(EncodeText(0, User, True), New Byte() {Rating}, abytCounter))
    End Function

End Class

''' <summary>
''' Pictures (APIC). The picture bytes are not kept: while embedded (Path is the MP3's own file) they are at
''' DataStart for DataLength bytes in the MP3, or in the file TempPath where the frame was unsynchronised or
''' compressed. MIMEType "-->" is a link: the data is the path of a picture file.
''' </summary>
<Serializable()> _
Public Class V2APICFrame
    Inherits V2FrameHeader

    Public MIMEType As String = ""
    Public PictureType As Byte
    Public Descriptor As String = ""
    ''' <summary>
    ''' The MP3's own path while embedded, else the picture file (may be relative to the MP3's folder).
    ''' </summary>
    Public Path As String = ""
    ''' <summary>
    ''' True: the picture at Path is embedded on save; False: a link frame to Path.
    ''' </summary>
    Public Include As Boolean
    Public TempPath As String = ""
    Public DataStart As Long
    Public DataLength As Integer

    Public Sub New()
        MyBase.New("APIC")
    End Sub

    Public Sub New(ByVal strID As String)
        MyBase.New(strID)
    End Sub

    Public Function GetFrame(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytData() As Byte = GetFrameData(MP3, mstrTAG)
        If abytData Is Nothing OrElse abytData.Length = 0 Then Return False
        Dim intPos As Integer = 1
        MIMEType = ReadText(0, abytData, intPos)
        If intPos >= abytData.Length Then Return False
        PictureType = abytData(intPos)
        intPos += 1
        Descriptor = ReadText(abytData(0), abytData, intPos)
        If MIMEType = "-->" Then
            Path = ReadText(0, abytData, intPos)
            Include = False
            Return True
        End If
        Path = MP3.FI.FullName
        Include = True
        DataLength = abytData.Length - intPos
        If MP3.V2TAG.Unsynchronised OrElse FUnsyncUsed OrElse FCompressed Then
            ' The bytes in the file are not the picture's.
            TempPath = IO.Path.GetTempFileName()
            Using fstrTemp As New FileStream(TempPath, FileMode.Create)
                fstrTemp.Write(abytData, intPos, DataLength)
            End Using
        Else
            ' mstrTAG holds the tag from the file's start, so its position is the file's.
            DataStart = mstrTAG.Position - DataLength
        End If
        Return True
    End Function

    ''' <summary>
    ''' Takes the picture from where it is: the MP3 (or TempPath) while embedded, the file at Path when
    ''' Include (its MIME type from the file's extension), else writes a link to Path (a relative path
    ''' stays relative).
    ''' </summary>
    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        Dim strMIME As String = MIMEType
        Dim abytPicture() As Byte
        If Path = MP3.FI.FullName Then
            If TempPath <> "" Then
                abytPicture = File.ReadAllBytes(TempPath)
            Else
                ReDim abytPicture(DataLength - 1)
                Using fstrMP3 As New FileStream(Path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    fstrMP3.Position = DataStart
                    fstrMP3.Read(abytPicture, 0, DataLength)
                End Using
            End If
        ElseIf Include Then
            abytPicture = File.ReadAllBytes(IO.Path.Combine(MP3.FI.DirectoryName, Path))
            strMIME = "image/" & IO.Path.GetExtension(Path).TrimStart("."c).ToLower.Replace("jpg", "jpeg")
        Else
            strMIME = "-->"
            abytPicture = Latin1.GetBytes(Path)
        End If
        Dim bytEncoding As Byte = TextEncoding(Descriptor)
        Return CreateFrameBytes(MP3, JoinBytes(New Byte() {bytEncoding}, EncodeText(0, strMIME, True), New Byte() {PictureType}, _
                                               EncodeText(bytEncoding, Descriptor, True), abytPicture))
    End Function

End Class
