' Keeps an ID3v2 frame's payload as raw bytes so it can be read from a tag stream and written back
' out. GetFrame lets the inherited GetFrameHeader parse the header, then reads the payload from
' the stream's current position. For frames that are not encrypted, it also removes unsync and
' undoes compression. CreateFrame builds a header and payload for tag version 3 or 4 from the
' stored bytes. Clone makes a deep copy through binary serialization, which needs the Serializable
' attribute.
Option Strict On
Option Explicit On 
Imports System.IO

<Serializable()> _
Public Class V2BinFrame
    Inherits V2FrameHeader

    Private abytBinary() As Byte

#Region " Class V2BinFrame Functions "

    Public Function GetFrame(ByRef MP3 As MP3, ByRef mstrTAG As System.IO.MemoryStream) As Boolean

        If Not MyBase.GetFrameHeader(MP3, mstrTAG) Then
#If Debug Then
            MsgBox("Error in Frame Header")
#End If
            Return False
        End If

        ' A zero size is rejected before any payload length is worked out.
        If MyBase.FSize = 0 Then
#If Debug Then
            MsgBox("Frame Size is Zero")
#End If
            GetFrame = False
            Exit Function
        End If

        ' The payload is the declared size minus the header's extra info bytes, so FSize 20 with 4
        ' info bytes leaves 16. It is rejected if negative or longer than what remains in the
        ' stream, which keeps the allocation and Read in range.
        Dim lngDataSize As Long = CLng(MyBase.FSize) - CLng(MyBase.FNumberOfInfoBytes)
        If lngDataSize < 0 OrElse lngDataSize > mstrTAG.Length - mstrTAG.Position Then
#If Debug Then
            MsgBox("Frame Size exceeds TAG data")
#End If
            Return False
        End If

        Dim abytData(CInt(lngDataSize - 1)) As Byte
        'read the binary data to the byte array
        mstrTAG.Read(abytData, 0, CInt(lngDataSize))

        ' Encrypted frames keep their data as read (less unsync), so that it is written back unchanged.
        If Not MyBase.FEncrypted Then
            If MyBase.FUnsyncUsed Then
                ' Unsync is removed before decompression because it was applied over the
                ' compressed bytes.
                abytData = ID3Functions.RemoveUnsync(abytData)
            End If
            If MyBase.FCompressed Then
                'Frame is flagged as compressed do the decompression
                If Not ID3Functions.ZLibDecompress(FDataLength, abytData) Then
                    ' On failure abytBinary keeps whatever it held before.
                    Return False
                End If
            End If
            ' The payload is copied into its own array, so abytBinary does not share the working
            ' buffer.
            ReDim abytBinary(abytData.GetUpperBound(0))
            Array.Copy(abytData, 0, abytBinary, 0, abytBinary.Length)
        Else
            ' Encrypted data is stored without decompression so CreateFrame writes it back
            ' unchanged.
            abytBinary = If(MyBase.FUnsyncUsed, ID3Functions.RemoveUnsync(abytData), abytData)
        End If

        Return True
    End Function

    Public Function CreateFrame(ByVal MP3 As MP3) As Byte()
        Dim abytData() As Byte
        Dim abytFrame() As Byte = Nothing
        Dim abytHeader() As Byte

        ' Any other version matches no case, and Nothing is returned.
        Select Case MP3.V2TAG.TAGVersion

            '-----------------------------------------------------------------
            'ID3v2.3
            '-----------------------------------------------------------------
            Case 3

                'Copy the Data & Header Information with these bytes
                abytData = abytBinary

                abytHeader = CreateFrameHeader(MP3, abytData, abytData.Length)

                'Copy the Data & Header Information
                ReDim abytFrame(abytHeader.Length + abytData.Length - 1)
                Array.Copy(abytHeader, 0, abytFrame, 0, abytHeader.Length)
                Array.Copy(abytData, 0, abytFrame, abytHeader.Length, abytData.Length)

            '-----------------------------------------------------------------
            'ID3v2.4
            '-----------------------------------------------------------------
            Case 4

                ' The setting replaces the flag read by GetFrame, so the header built below
                ' matches the data.
                MyBase.FUnsyncUsed = Declarations.objSettings.WriteUnsync

                'Copy the Data & Header Information with these bytes
                abytData = abytBinary

                'Do we do Unsync on this Frame
                If MyBase.FUnsyncUsed Then
                    abytData = ID3Functions.DoUnsync(abytData)
                End If

                ' The header is sized from the data after unsync, which can be longer than
                ' abytBinary.
                abytHeader = CreateFrameHeader(MP3, abytData, abytData.Length)

                'Copy the Data & Header Information
                ReDim abytFrame(abytHeader.Length + abytData.Length - 1)
                Array.Copy(abytHeader, 0, abytFrame, 0, abytHeader.Length)
                Array.Copy(abytData, 0, abytFrame, abytHeader.Length, abytData.Length)

        End Select

        Return abytFrame

    End Function

    Public Function Clone() As V2BinFrame
        Dim bfm As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim ms As New MemoryStream()
        bfm.Serialize(ms, Me)
        ms.Position = 0
        Return CType(bfm.Deserialize(ms), V2BinFrame)
    End Function

    Public Property BinaryData() As Byte()
        Get
            Return abytBinary
        End Get
        Set(ByVal Value As Byte())
            ' The caller's array is stored by reference, so later changes to it show in the frame.
            abytBinary = Value
        End Set
    End Property

#End Region

End Class
