Imports System.IO

''' <summary>
''' The header of an ID3v2.3/2.4 frame: ID, size, flags and the info bytes after the header
''' (grouping ID, encryption method, data length). Base of every frame class.
''' </summary>
<Serializable()> _
Public Class V2FrameHeader

    Public FID As String = ""
    ''' <summary>
    ''' Size from the header: info bytes and data.
    ''' </summary>
    Public FSize As Integer
    Public FNumberOfInfoBytes As Integer
    ''' <summary>
    ''' Size of the data once decompressed (2.3) or the data length indicator (2.4).
    ''' </summary>
    Public FDataLength As Integer
    Public FCompressed As Boolean
    Public FEncrypted As Boolean
    Public FUnsyncUsed As Boolean
    ' Tag/file alter preservation and read only, as 2.3 status flags (%abc00000).
    Private mbytStatus As Byte
    Private mintGroup As Integer = -1
    Private mbytMethod As Byte
    Private mblnDataLength As Boolean

    Public Sub New()
    End Sub

    Public Sub New(ByVal strID As String)
        FID = strID
    End Sub

#Region " Class V2FrameHeader Functions "

    ''' <summary>
    ''' Reads the 10 byte header and the info bytes; mstrTAG is left at the frame's data.
    ''' </summary>
    Public Function GetFrameHeader(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Dim abytHeader(9) As Byte
        If mstrTAG.Read(abytHeader, 0, 10) < 10 Then Return False
        FID = Latin1.GetString(abytHeader, 0, 4)
        FNumberOfInfoBytes = 0
        If MP3.V2TAG.TAGVersion = 4 Then
            FSize = GetInteger(abytHeader, 4, True)
            mbytStatus = CByte((abytHeader(8) << 1) And &HE0)
            FCompressed = (abytHeader(9) And &H8) <> 0
            FEncrypted = (abytHeader(9) And &H4) <> 0
            FUnsyncUsed = (abytHeader(9) And &H2) <> 0
            mblnDataLength = (abytHeader(9) And &H1) <> 0
            If (abytHeader(9) And &H40) <> 0 Then mintGroup = ReadInfoByte(mstrTAG)
            If FEncrypted Then mbytMethod = ReadInfoByte(mstrTAG)
            If mblnDataLength Then FDataLength = GetInteger(ReadInfoBytes(mstrTAG, 4), 0, True)
        Else
            FSize = GetInteger(abytHeader, 4, False)
            mbytStatus = CByte(abytHeader(8) And &HE0)
            FCompressed = (abytHeader(9) And &H80) <> 0
            FEncrypted = (abytHeader(9) And &H40) <> 0
            FUnsyncUsed = False
            If FCompressed Then FDataLength = GetInteger(ReadInfoBytes(mstrTAG, 4), 0, False)
            If FEncrypted Then mbytMethod = ReadInfoByte(mstrTAG)
            If (abytHeader(9) And &H20) <> 0 Then mintGroup = ReadInfoByte(mstrTAG)
        End If
        Return True
    End Function

    ''' <summary>
    ''' The header and info bytes for intLength data bytes, in the tag's version. The data is written as the
    ''' frame keeps it: plain, so compression is dropped, except for encrypted frames, which keep theirs.
    ''' </summary>
    Public Function CreateFrameHeader(ByVal MP3 As MP3, ByVal abytData() As Byte, ByVal intLength As Integer) As Byte()
        Dim blnV4 As Boolean = (MP3.V2TAG.TAGVersion = 4)
        If Not FEncrypted Then
            FCompressed = False
            mblnDataLength = False
        End If
        Dim abytGroup() As Byte = If(mintGroup < 0, New Byte() {}, New Byte() {CByte(mintGroup)})
        Dim abytMethod() As Byte = If(FEncrypted, New Byte() {mbytMethod}, New Byte() {})
        Dim abytLength() As Byte = If(FCompressed OrElse (blnV4 AndAlso mblnDataLength), SetInteger(FDataLength, blnV4), New Byte() {})
        Dim abytInfo() As Byte
        Dim bytFormat As Byte
        If blnV4 Then
            abytInfo = JoinBytes(abytGroup, abytMethod, abytLength)
            bytFormat = CByte(If(mintGroup < 0, 0, &H40) Or If(FCompressed, &H8, 0) Or If(FEncrypted, &H4, 0) Or _
                              If(FUnsyncUsed, &H2, 0) Or If(abytLength.Length > 0, &H1, 0))
        Else
            abytInfo = JoinBytes(abytLength, abytMethod, abytGroup)
            bytFormat = CByte(If(FCompressed, &H80, 0) Or If(FEncrypted, &H40, 0) Or If(mintGroup < 0, 0, &H20))
        End If
        Return JoinBytes(Latin1.GetBytes(FID), SetInteger(abytInfo.Length + intLength, blnV4), _
                         New Byte() {If(blnV4, mbytStatus >> 1, mbytStatus), bytFormat}, abytInfo)
    End Function

    ''' <summary>
    ''' Reads the header and the frame's data without unsynchronisation and compression. Nothing for a bad
    ''' or an encrypted frame.
    ''' </summary>
    Protected Function GetFrameData(ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Byte()
        If Not GetFrameHeader(MP3, mstrTAG) OrElse FEncrypted Then Return Nothing
        Dim intSize As Integer = FSize - FNumberOfInfoBytes
        If intSize < 0 OrElse intSize > mstrTAG.Length - mstrTAG.Position Then Return Nothing
        Dim abytData(intSize - 1) As Byte
        mstrTAG.Read(abytData, 0, intSize)
        If FUnsyncUsed Then abytData = RemoveUnsync(abytData)
        If FCompressed AndAlso Not ZLibDecompress(FDataLength, abytData) Then Return Nothing
        Return abytData
    End Function

    ''' <summary>
    ''' Header and data of the frame, as V2BinFrame.CreateFrame builds them (2.4: unsync as objSettings.WriteUnsync).
    ''' </summary>
    Protected Function CreateFrameBytes(ByVal MP3 As MP3, ByVal abytData() As Byte) As Byte()
        FUnsyncUsed = (MP3.V2TAG.TAGVersion = 4 AndAlso Declarations.objSettings.WriteUnsync)
        If FUnsyncUsed Then abytData = DoUnsync(abytData)
        Return JoinBytes(CreateFrameHeader(MP3, abytData, abytData.Length), abytData)
    End Function

    Private Function ReadInfoByte(ByVal mstrTAG As MemoryStream) As Byte
        FNumberOfInfoBytes += 1
        Return CByte(mstrTAG.ReadByte)
    End Function

    Private Function ReadInfoBytes(ByVal mstrTAG As MemoryStream, ByVal intCount As Integer) As Byte()
        Dim abytInfo(intCount - 1) As Byte
        For i As Integer = 0 To intCount - 1
            abytInfo(i) = ReadInfoByte(mstrTAG)
        Next
        Return abytInfo
    End Function

#End Region

End Class
