Imports System.IO

''' <summary>
''' The ID3v2.3 / 2.4 tag at the start of an MP3: its frames in file order. An empty or new tag is version 3.
''' Setting frame contents does not set Changed: the caller does.
''' </summary>
<Serializable()> _
Public Class V2TAG

    Public TAGVersion As Integer = 3
    Public Changed As Boolean
    Public Frames As New ArrayList
    ''' <summary>
    ''' The whole tag was unsynchronised (2.3): positions in the read tag are not the file's.
    ''' </summary>
    Friend Unsynchronised As Boolean

#Region " Class V2TAG Functions "

    Public Function FrameExists(ByVal strID As String) As Boolean
        Return GetFrame(strID) IsNot Nothing
    End Function

    ''' <summary>
    ''' The first frame with that ID, or Nothing.
    ''' </summary>
    Public Function GetFrame(ByVal strID As String) As Object
        For Each objFrame As V2FrameHeader In Frames
            If objFrame.FID = strID Then Return objFrame
        Next
        Return Nothing
    End Function

    Public Function GetFrames(ByVal strID As String) As ArrayList
        GetFrames = New ArrayList
        For Each objFrame As V2FrameHeader In Frames
            If objFrame.FID = strID Then GetFrames.Add(objFrame)
        Next
    End Function

    Public Sub AddFrame(ByVal Frame As V2FrameHeader)
        Frames.Add(Frame)
    End Sub

    Public Sub RemoveFrame(ByVal Frame As Object)
        Frames.Remove(Frame)
    End Sub

    Public Sub RemoveFrames(ByVal strID As String)
        For Each objFrame As Object In GetFrames(strID)
            Frames.Remove(objFrame)
        Next
    End Sub

    ''' <summary>
    ''' Sets the content of the text or URL frame strID, adding the frame where it is missing; "" removes it.
    ''' </summary>
    Public Sub SetText(ByVal strID As String, ByVal strValue As String)
        If strValue = "" Then
            RemoveFrames(strID)
            Return
        End If
        Dim objFrame As Object = GetFrame(strID)
        If objFrame Is Nothing Then
            If strID.StartsWith("W") Then objFrame = New V2URLFrame(strID) Else objFrame = New V2TextFrame(strID)
            Frames.Add(objFrame)
        End If
        objFrame.Content = strValue
    End Sub

    ''' <summary>
    ''' A deep copy (for undo).
    ''' </summary>
    Public Function Clone() As V2TAG
        Return CType(DeepCopy(Me), V2TAG)
    End Function

    ''' <summary>
    ''' Reads the tag at the start of fstrMP3 into this (MP3.V2TAG) and returns the length of the ID3v2 tag
    ''' there, of any version (0 for none). Only 2.3 and 2.4 tags are read; reading stops at the padding or at
    ''' a frame that can't be read.
    ''' </summary>
    Friend Function GetTAG(ByVal MP3 As MP3, ByVal fstrMP3 As FileStream) As Long
        Dim abytHeader(9) As Byte
        fstrMP3.Position = 0
        If fstrMP3.Read(abytHeader, 0, 10) < 10 OrElse Latin1.GetString(abytHeader, 0, 3) <> "ID3" Then Return 0
        Dim intEnd As Integer = 10 + GetInteger(abytHeader, 6, True)
        Dim blnFooter As Boolean = (abytHeader(3) = 4 AndAlso (abytHeader(5) And &H10) <> 0)
        If abytHeader(3) <> 3 AndAlso abytHeader(3) <> 4 Then Return intEnd
        TAGVersion = abytHeader(3)

        Dim abytTAG(CInt(Math.Min(intEnd, fstrMP3.Length)) - 1) As Byte
        fstrMP3.Position = 0
        fstrMP3.Read(abytTAG, 0, abytTAG.Length)
        If TAGVersion = 3 AndAlso (abytHeader(5) And &H80) <> 0 Then
            Unsynchronised = True
            Dim abytBody(abytTAG.Length - 11) As Byte
            Array.Copy(abytTAG, 10, abytBody, 0, abytBody.Length)
            abytTAG = JoinBytes(abytHeader, RemoveUnsync(abytBody))
        End If
        Dim mstrTAG As New MemoryStream(abytTAG)
        mstrTAG.Position = 10
        If (abytHeader(5) And &H40) <> 0 Then
            ' Extended header: 2.3's size leaves out its own 4 bytes, 2.4's does not.
            mstrTAG.Position += GetInteger(abytTAG, 10, TAGVersion = 4) + If(TAGVersion = 3, 4, 0)
        End If

        Do While mstrTAG.Position + 10 <= mstrTAG.Length
            If Not Latin1.GetString(abytTAG, CInt(mstrTAG.Position), 4) Like "[A-Z0-9][A-Z0-9][A-Z0-9][A-Z0-9]" Then Exit Do
            Dim lngStart As Long = mstrTAG.Position
            Dim objFrame As Object = NewFrame(Latin1.GetString(abytTAG, CInt(lngStart), 4))
            If Not ReadFrame(objFrame, MP3, mstrTAG) Then
                mstrTAG.Position = lngStart
                objFrame = New V2BinFrame
                If Not ReadFrame(objFrame, MP3, mstrTAG) Then Exit Do
            End If
            Frames.Add(objFrame)
        Loop
        Return intEnd + If(blnFooter, 10, 0)
    End Function

    ''' <summary>
    ''' The whole tag: header (no extended header), frames and padding; nothing when there are no frames.
    ''' </summary>
    Friend Function CreateTAG(ByVal MP3 As MP3) As Byte()
        If Frames.Count = 0 Then Return New Byte() {}
        Dim mstrTAG As New MemoryStream
        mstrTAG.Write(New Byte() {73, 68, 51, CByte(TAGVersion), 0, 0, 0, 0, 0, 0}, 0, 10)
        For Each objFrame As Object In Frames
            Dim abytFrame() As Byte = objFrame.CreateFrame(MP3)
            mstrTAG.Write(abytFrame, 0, abytFrame.Length)
        Next
        mstrTAG.SetLength(mstrTAG.Length + 1024)
        mstrTAG.Position = 6
        mstrTAG.Write(SetInteger(CInt(mstrTAG.Length - 10), True), 0, 4)
        Return mstrTAG.ToArray
    End Function

    Private Function NewFrame(ByVal strID As String) As Object
        Select Case strID
            Case "TXXX", "WXXX" : Return New V2TXXXFrame
            Case "COMM", "USLT" : Return New V2LDCFrame
            Case "APIC" : Return New V2APICFrame
            Case "POPM" : Return New V2POPMFrame
            Case "IPLS" : Return New V2TextFrame
        End Select
        If strID.StartsWith("T") Then Return New V2TextFrame
        If strID.StartsWith("W") Then Return New V2URLFrame
        Return New V2BinFrame
    End Function

    Private Function ReadFrame(ByVal objFrame As Object, ByVal MP3 As MP3, ByVal mstrTAG As MemoryStream) As Boolean
        Try
            Return objFrame.GetFrame(MP3, mstrTAG)
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

End Class
