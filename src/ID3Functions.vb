Imports System.IO
Imports System.Text

''' <summary>
''' Byte work shared by the tag classes: unsynchronisation, zlib, numbers and texts of ID3v2 frames.
''' </summary>
Public Module ID3Functions

    Friend ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

#Region " Unsynchronisation and compression "

    ''' <summary>
    ''' Drops the $00 that unsynchronisation put after each $FF.
    ''' </summary>
    Public Function RemoveUnsync(ByVal abytData() As Byte) As Byte()
        Dim mstrOut As New MemoryStream(abytData.Length)
        For i As Integer = 0 To abytData.Length - 1
            mstrOut.WriteByte(abytData(i))
            If abytData(i) = &HFF AndAlso i + 1 < abytData.Length AndAlso abytData(i + 1) = 0 Then i += 1
        Next
        Return mstrOut.ToArray
    End Function

    ''' <summary>
    ''' Puts a $00 after each $FF that is followed by %111xxxxx or $00, or that ends the data.
    ''' </summary>
    Public Function DoUnsync(ByVal abytData() As Byte) As Byte()
        Dim mstrOut As New MemoryStream(abytData.Length)
        For i As Integer = 0 To abytData.Length - 1
            mstrOut.WriteByte(abytData(i))
            If abytData(i) = &HFF AndAlso (i + 1 = abytData.Length OrElse abytData(i + 1) >= &HE0 OrElse abytData(i + 1) = 0) Then mstrOut.WriteByte(0)
        Next
        Return mstrOut.ToArray
    End Function

    ''' <summary>
    ''' Inflates zlib data in place; intLength is the size it should have. False where it does not inflate.
    ''' </summary>
    Public Function ZLibDecompress(ByVal intLength As Integer, ByRef abytData() As Byte) As Boolean
        Try
            Dim mstrOut As New MemoryStream(Math.Max(intLength, 0))
            Using zstrIn As New ICSharpCode.SharpZipLib.Zip.Compression.Streams.InflaterInputStream(New MemoryStream(abytData))
                zstrIn.CopyTo(mstrOut)
            End Using
            abytData = mstrOut.ToArray
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

#Region " Numbers and texts "

    ''' <summary>
    ''' A 4 byte big-endian number, synchsafe (7 bits a byte) or plain.
    ''' </summary>
    Friend Function GetInteger(ByVal abytData() As Byte, ByVal intStart As Integer, ByVal blnSynchsafe As Boolean) As Integer
        Dim intShift As Integer = If(blnSynchsafe, 7, 8)
        For i As Integer = intStart To intStart + 3
            GetInteger = (GetInteger << intShift) Or abytData(i)
        Next
    End Function

    Friend Function SetInteger(ByVal intValue As Integer, ByVal blnSynchsafe As Boolean) As Byte()
        Dim intShift As Integer = If(blnSynchsafe, 7, 8)
        Dim abytOut(3) As Byte
        For i As Integer = 3 To 0 Step -1
            abytOut(i) = CByte(intValue And ((1 << intShift) - 1))
            intValue >>= intShift
        Next
        Return abytOut
    End Function

    Friend Function JoinBytes(ByVal ParamArray aabytParts As Byte()()) As Byte()
        Dim mstrOut As New MemoryStream
        For Each abytPart As Byte() In aabytParts
            mstrOut.Write(abytPart, 0, abytPart.Length)
        Next
        Return mstrOut.ToArray
    End Function

    ''' <summary>
    ''' Reads a text of the frame's encoding (0 ISO-8859-1, 1 UTF-16 with BOM, 2 UTF-16BE, 3 UTF-8) from intPos up to
    ''' its terminator (or to the end when blnToEnd) and moves intPos past it. NULs inside a text read to the end
    ''' stay, as separators of several values; trailing ones go.
    ''' </summary>
    Friend Function ReadText(ByVal bytEncoding As Byte, ByVal abytData() As Byte, ByRef intPos As Integer, Optional ByVal blnToEnd As Boolean = False) As String
        Dim intWidth As Integer = If(bytEncoding = 1 OrElse bytEncoding = 2, 2, 1)
        Dim intEnd As Integer = intPos
        If blnToEnd Then intEnd = abytData.Length
        Do While intEnd + intWidth <= abytData.Length AndAlso Not (abytData(intEnd) = 0 AndAlso abytData(intEnd + intWidth - 1) = 0)
            intEnd += intWidth
        Loop
        intEnd = Math.Min(intEnd, abytData.Length)
        Dim objEncoding As Encoding = Latin1
        Select Case bytEncoding
            Case 1 : objEncoding = If(intEnd - intPos >= 2 AndAlso abytData(intPos) = &HFE AndAlso abytData(intPos + 1) = &HFF, Encoding.BigEndianUnicode, Encoding.Unicode)
            Case 2 : objEncoding = Encoding.BigEndianUnicode
            Case 3 : objEncoding = Encoding.UTF8
            Case Is > 3 : Throw New InvalidDataException("Unknown text encoding")
        End Select
        ReadText = objEncoding.GetString(abytData, intPos, intEnd - intPos).Replace(ChrW(&HFEFF), "").TrimEnd(ControlChars.NullChar)
        intPos = Math.Min(intEnd + intWidth, abytData.Length)
    End Function

    ''' <summary>
    ''' 0 (ISO-8859-1) when every character fits in Latin-1, else 1 (UTF-16 with BOM).
    ''' </summary>
    Friend Function TextEncoding(ByVal ParamArray astrTexts() As String) As Byte
        For Each strText As String In astrTexts
            For Each chrText As Char In strText
                If AscW(chrText) > 255 Then Return 1
            Next
        Next
        Return 0
    End Function

    Friend Function EncodeText(ByVal bytEncoding As Byte, ByVal strText As String, ByVal blnTerminate As Boolean) As Byte()
        If blnTerminate Then strText &= ControlChars.NullChar
        If bytEncoding = 0 Then Return Latin1.GetBytes(strText)
        Return Encoding.Unicode.GetBytes(ChrW(&HFEFF) & strText)
    End Function

    ''' <summary>
    ''' A deep copy through BinaryFormatter, as V2BinFrame.Clone makes one: of a frame or a whole tag.
    ''' </summary>
    Public Function DeepCopy(ByVal objSource As Object) As Object
        Dim bfm As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim ms As New MemoryStream()
        bfm.Serialize(ms, objSource)
        ms.Position = 0
        Return bfm.Deserialize(ms)
    End Function

#End Region

End Module
