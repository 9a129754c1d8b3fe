Imports System.IO

''' <summary>
''' An MP3 file with its ID3v1 and ID3v2 tags and the length of its audio.
''' </summary>
Public Class MP3

    Public FI As FileInfo
    Public V1TAG As V1TAG
    Public V2TAG As V2TAG
    Public Changed As Boolean
    Private mlngDurationMS As Long
    ' The audio lies between the ID3v2 tag and the ID3v1 tag.
    Private mlngAudioStart As Long
    Private mlngAudioEnd As Long

    ' Bit rates (kbit/s) by index: MPEG 1 layer I, II, III; MPEG 2/2.5 layer I; MPEG 2/2.5 layer II and III.
    Private Shared ReadOnly aintBitrates(,) As Integer = { _
        {0, 32, 64, 96, 128, 160, 192, 224, 256, 288, 320, 352, 384, 416, 448}, _
        {0, 32, 48, 56, 64, 80, 96, 112, 128, 160, 192, 224, 256, 320, 384}, _
        {0, 32, 40, 48, 56, 64, 80, 96, 112, 128, 160, 192, 224, 256, 320}, _
        {0, 32, 48, 56, 64, 80, 96, 112, 128, 144, 160, 176, 192, 224, 256}, _
        {0, 8, 16, 24, 32, 40, 48, 56, 64, 80, 96, 112, 128, 144, 160}}
    Private Shared ReadOnly aintSampleRates() As Integer = {44100, 48000, 32000}

    Public Sub New(ByVal strPath As String)
        FI = New FileInfo(strPath)
        Reload()
    End Sub

    ''' <summary>
    ''' The track length in milliseconds, from the MPEG audio frames.
    ''' </summary>
    Public ReadOnly Property DurationMS() As Long
        Get
            Return mlngDurationMS
        End Get
    End Property

#Region " Class MP3 Functions "

    ''' <summary>
    ''' Reads the tags and the audio's length from the file.
    ''' </summary>
    Public Sub Reload()
        FI = New FileInfo(FI.FullName)
        Changed = False
        V1TAG = New V1TAG
        V2TAG = New V2TAG
        Using fstrMP3 As New FileStream(FI.FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            mlngAudioEnd = fstrMP3.Length
            If fstrMP3.Length >= 128 Then
                Dim abytV1(127) As Byte
                fstrMP3.Position = fstrMP3.Length - 128
                fstrMP3.Read(abytV1, 0, 128)
                If V1TAG.GetTAG(abytV1) Then mlngAudioEnd -= 128
            End If
            mlngAudioStart = Math.Min(V2TAG.GetTAG(Me, fstrMP3), mlngAudioEnd)
            mlngDurationMS = GetDuration(fstrMP3)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the tags: the old ID3v2 tag is replaced, the audio copied as it is, the ID3v1 tag written or left off.
    ''' The new file is made beside the old one and then takes its place, so a failure leaves the old file whole.
    ''' </summary>
    Public Sub Save()
        Dim strTemp As String = Path.Combine(FI.DirectoryName, Path.GetRandomFileName())
        Try
            ' The tag is built first: embedded pictures are read from the old file.
            Dim abytV2() As Byte = V2TAG.CreateTAG(Me)
            Using fstrIn As New FileStream(FI.FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), _
                  fstrOut As New FileStream(strTemp, FileMode.CreateNew)
                fstrOut.Write(abytV2, 0, abytV2.Length)
                fstrIn.Position = mlngAudioStart
                Dim abytBuffer(65535) As Byte
                Dim lngRest As Long = mlngAudioEnd - mlngAudioStart
                Do While lngRest > 0
                    Dim intCount As Integer = fstrIn.Read(abytBuffer, 0, CInt(Math.Min(lngRest, abytBuffer.Length)))
                    If intCount = 0 Then Exit Do
                    fstrOut.Write(abytBuffer, 0, intCount)
                    lngRest -= intCount
                Loop
                If V1TAG.TAGPresent Then fstrOut.Write(V1TAG.CreateTAG(), 0, 128)
            End Using
            File.Replace(strTemp, FI.FullName, Nothing)
        Catch ex As Exception
            If File.Exists(strTemp) Then File.Delete(strTemp)
            MsgBox(FI.FullName & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            Return
        End Try
        Reload()
    End Sub

    ''' <summary>
    ''' From the first MPEG frame header after the tag: the frame count of a Xing/Info or VBRI header, else
    ''' the audio's size and the bit rate.
    ''' </summary>
    Private Function GetDuration(ByVal fstrMP3 As FileStream) As Long
        Dim abytAudio(CInt(Math.Min(mlngAudioEnd - mlngAudioStart, 65536)) - 1) As Byte
        fstrMP3.Position = mlngAudioStart
        fstrMP3.Read(abytAudio, 0, abytAudio.Length)
        For i As Integer = 0 To abytAudio.Length - 4
            If abytAudio(i) = &HFF AndAlso (abytAudio(i + 1) And &HE0) = &HE0 Then
                Dim intVersion As Integer = (abytAudio(i + 1) >> 3) And 3 ' 0 MPEG 2.5, 2 MPEG 2, 3 MPEG 1
                Dim intLayer As Integer = 4 - ((abytAudio(i + 1) >> 1) And 3)
                Dim intBitrate As Integer = abytAudio(i + 2) >> 4
                Dim intRate As Integer = (abytAudio(i + 2) >> 2) And 3
                If intVersion <> 1 AndAlso intLayer < 4 AndAlso intBitrate > 0 AndAlso intBitrate < 15 AndAlso intRate < 3 Then
                    Dim blnMPEG1 As Boolean = (intVersion = 3)
                    Dim blnMono As Boolean = ((abytAudio(i + 3) >> 6) = 3)
                    Dim intSampleRate As Integer = aintSampleRates(intRate) \ If(blnMPEG1, 1, If(intVersion = 2, 2, 4))
                    Dim intSamples As Integer = If(intLayer = 1, 384, If(intLayer = 2 OrElse blnMPEG1, 1152, 576))
                    Dim intXing As Integer = i + 4 + If(blnMPEG1, If(blnMono, 17, 32), If(blnMono, 9, 17))
                    Dim lngFrames As Long = 0
                    If intXing + 12 <= abytAudio.Length AndAlso (Latin1.GetString(abytAudio, intXing, 4) = "Xing" OrElse Latin1.GetString(abytAudio, intXing, 4) = "Info") _
                       AndAlso (abytAudio(intXing + 7) And 1) <> 0 Then
                        lngFrames = GetInteger(abytAudio, intXing + 8, False) And &HFFFFFFFFL
                    ElseIf i + 54 <= abytAudio.Length AndAlso Latin1.GetString(abytAudio, i + 36, 4) = "VBRI" Then
                        lngFrames = GetInteger(abytAudio, i + 50, False) And &HFFFFFFFFL
                    End If
                    If lngFrames > 0 Then Return lngFrames * intSamples * 1000 \ intSampleRate
                    Return (mlngAudioEnd - mlngAudioStart - i) * 8 \ aintBitrates(If(blnMPEG1, intLayer - 1, If(intLayer = 1, 3, 4)), intBitrate)
                End If
            End If
        Next
        Return 0
    End Function

#End Region

End Class
