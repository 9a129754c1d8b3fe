Imports System.Text

''' <summary>
''' The tag model on files the tests make byte by byte: ID3v2 tags, MPEG frames (MPEG 1 layer III,
''' 128 kbit/s, 44.1 kHz, 417 bytes each) and an ID3v1 tag.
''' </summary>
Public Class TagModelTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random folder, and
    ''' Dispose deletes it afterwards.
    ''' </summary>
    Private ReadOnly strDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Code page 28591 is ISO-8859-1, so each character below 256 becomes exactly one byte.
    ''' </summary>
    Private Shared ReadOnly Latin As Encoding = Encoding.GetEncoding(28591)
    ''' <summary>
    ''' The ID3v1 tag: 'TAG', 30-byte title, artist and album, a 4-character year, a 28-byte
    ''' comment, a zero byte and track 7, then genre 17; 3+30+30+30+4+28+1+1+1 = 128 bytes.
    ''' </summary>
    Private Shared ReadOnly abytV1() As Byte = Bytes("TAG", Pad("Title", 30), Pad("Artist", 30), Pad("Album", 30), "1999", Pad("Comment", 28), 0, 7, 17)

    Public Sub New()
        Directory.CreateDirectory(strDir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(strDir, True)
    End Sub

#Region " Helpers "

    ''' <summary>
    ''' Strings as ISO-8859-1, byte arrays as they are, numbers as one byte.
    ''' </summary>
    Private Shared Function Bytes(ByVal ParamArray aobjParts() As Object) As Byte()
        Dim mstr As New MemoryStream
        For Each objPart As Object In aobjParts
            ' A string part is encoded and a byte array part copied as is; anything else goes
            ' through CByte, so a number above 255 or below 0 throws OverflowException.
            Dim abytPart() As Byte = If(TypeOf objPart Is String, Latin.GetBytes(CStr(objPart)), TryCast(objPart, Byte()))
            If abytPart Is Nothing Then abytPart = New Byte() {CByte(objPart)}
            mstr.Write(abytPart, 0, abytPart.Length)
        Next
        Return mstr.ToArray
    End Function

    Private Shared Function Pad(ByVal strText As String, ByVal intLength As Integer) As Byte()
        ' A zero-filled array of intLength bytes with the text at its front; text longer than
        ' intLength makes CopyTo throw.
        Dim abytOut(intLength - 1) As Byte
        Latin.GetBytes(strText).CopyTo(abytOut, 0)
        Return abytOut
    End Function

    Private Shared Function Utf16(ByVal strText As String) As Byte()
        ' U+FEFF goes first, so the little-endian UTF-16 output starts with the byte-order mark FF
        ' FE.
        Return Encoding.Unicode.GetBytes(ChrW(&HFEFF) & strText)
    End Function

    Private Shared Function Size(ByVal intSize As Integer, ByVal blnSynchsafe As Boolean) As Byte()
        Dim intBits As Integer = If(blnSynchsafe, 7, 8)
        ' Four bytes, most significant first, of 7 bits each when synchsafe or 8 when plain; e.g.
        ' 200 gives 0,0,1,72 synchsafe (1×128 + 72) and 0,0,0,200 plain.
        Return Bytes((intSize >> (3 * intBits)) And 255, (intSize >> (2 * intBits)) And 255, (intSize >> intBits) And 255, intSize And ((1 << intBits) - 1))
    End Function

    ''' <summary>
    ''' A frame: ID, size, status and format flags (intFlags = status * 256 + format), data.
    ''' </summary>
    Private Shared Function Frame(ByVal strID As String, ByVal intVersion As Integer, ByVal abytData() As Byte, Optional ByVal intFlags As Integer = 0) As Byte()
        ' Version 4 frames take a synchsafe size, version 3 a plain one; the flags split into two
        ' bytes, e.g. &H6040 gives status &H60 and format &H40.
        Return Bytes(strID, Size(abytData.Length, intVersion = 4), intFlags >> 8, intFlags And 255, abytData)
    End Function

    Private Shared Function Tag(ByVal intVersion As Integer, ByVal intFlags As Integer, ByVal ParamArray aabytBody As Byte()()) As Byte()
        ' A Byte()() converts to Object() by array covariance, so it is taken as the whole
        ' parameter list and its arrays are joined end to end.
        Dim abytBody() As Byte = Bytes(aabytBody)
        ' Header: 'ID3', major version, revision 0, flags, the synchsafe body size, then the body.
        Return Bytes("ID3", intVersion, 0, intFlags, Size(abytBody.Length, True), abytBody)
    End Function

    Private Shared Function Unsync(ByVal abytData() As Byte) As Byte()
        Dim lstOut As New List(Of Byte)
        For i As Integer = 0 To abytData.Length - 1
            lstOut.Add(abytData(i))
            ' A zero byte goes after each FF that is followed by a byte from E0 up or by a zero,
            ' or that ends the data; e.g. FF E0 becomes FF 00 E0.
            If abytData(i) = &HFF AndAlso (i = abytData.Length - 1 OrElse abytData(i + 1) >= &HE0 OrElse abytData(i + 1) = 0) Then lstOut.Add(0)
        Next
        Return lstOut.ToArray
    End Function

    ''' <summary>
    ''' intFrames MPEG frames; the first one's data after its header is abytFirst.
    ''' </summary>
    Private Shared Function Audio(ByVal intFrames As Integer, Optional ByVal abytFirst() As Byte = Nothing) As Byte()
        ' 417 bytes per frame; only each frame's first four bytes are set, so abytFirst lands
        ' right after the first header, at offset 4.
        Dim abytOut(417 * intFrames - 1) As Byte
        For i As Integer = 0 To intFrames - 1
            Bytes(&HFF, &HFB, &H90, &H64).CopyTo(abytOut, 417 * i)
        Next
        If abytFirst IsNot Nothing Then abytFirst.CopyTo(abytOut, 4)
        Return abytOut
    End Function

    ''' <summary>
    ''' Data length indicator and zlib data of a compressed 2.4 frame.
    ''' </summary>
    Private Shared Function Compressed(ByVal abytData() As Byte) As Byte()
        Dim mstrZip As New MemoryStream
        ' DeflaterOutputStream writes a zlib stream; disposing it finishes the stream, and ToArray
        ' still works on the MemoryStream it closed.
        Using zstr As New ICSharpCode.SharpZipLib.Zip.Compression.Streams.DeflaterOutputStream(mstrZip)
            zstr.Write(abytData, 0, abytData.Length)
        End Using
        ' The uncompressed length goes first as four synchsafe bytes, then the compressed bytes.
        Return Bytes(Size(abytData.Length, True), mstrZip.ToArray)
    End Function

    Private Function MakeFile(ByVal strName As String, ByVal ParamArray aabytParts As Byte()()) As String
        Dim strFile As String = Path.Combine(strDir, strName)
        ' Parts are joined in the order given, e.g. tag, audio, then the ID3v1 tag.
        File.WriteAllBytes(strFile, Bytes(aabytParts))
        Return strFile
    End Function

    Private Shared Function ReadPicture(ByVal MP3 As MP3, ByVal APIC As V2APICFrame) As Byte()
        ' Where the model has set TempPath, as after reading the unsynchronised 2.3 tag, the bytes
        ' are in that file; otherwise they are read from the MP3 itself at DataStart.
        If APIC.TempPath <> "" Then Return File.ReadAllBytes(APIC.TempPath)
        Dim abytOut(APIC.DataLength - 1) As Byte
        Array.Copy(File.ReadAllBytes(MP3.FI.FullName), APIC.DataStart, abytOut, 0, APIC.DataLength)
        Return abytOut
    End Function

    Private Shared Function IDs(ByVal V2TAG As V2TAG) As String
        Dim strIDs As String = ""
        ' IDs in tag order separated by single spaces, so one string checks both the order and the
        ' count of frames.
        For Each objFrame As V2FrameHeader In V2TAG.Frames
            strIDs &= objFrame.FID & " "
        Next
        Return strIDs.Trim
    End Function

#End Region

    <Fact>
    Public Sub ReadsUnsynchronisedV23TagAndV11Tag()
        ' The picture holds FF E0 and ends in FF, all of which Unsync escapes, so the reader must
        ' undo it to get these five bytes back.
        Dim abytPicture() As Byte = {1, &HFF, &HE0, 2, &HFF}
        ' Latin-1 title, UTF-16 artist with byte-order mark, a comment with language and
        ' descriptor, picture type 3, POPM with rating 200 and counter 0,0,1,2 = 258, a TXXX pair,
        ' an unknown ABCD frame, then ten zero bytes of padding.
        Dim abytBody() As Byte = Bytes(
            Frame("TIT2", 3, Bytes(0, "Título")),
            Frame("TPE1", 3, Bytes(1, Utf16("Ärtist ☺"))),
            Frame("COMM", 3, Bytes(0, "eng", "desc", 0, "Hello")),
            Frame("APIC", 3, Bytes(0, "image/png", 0, 3, "front", 0, abytPicture)),
            Frame("POPM", 3, Bytes("a@b", 0, 200, 0, 0, 1, 2)),
            Frame("TXXX", 3, Bytes(0, "key", 0, "value")),
            Frame("ABCD", 3, Bytes(1, 2, 3)),
            New Byte(9) {})
        ' Tag flags &H80 with a body unsynchronised to match; three audio frames and the ID3v1 tag
        ' follow.
        Dim MP3 As New MP3(MakeFile("v23.mp3", Tag(3, &H80, Unsync(abytBody)), Audio(3), abytV1))

        Assert.Equal(3, MP3.V2TAG.TAGVersion)
        Assert.Equal("TIT2 TPE1 COMM APIC POPM TXXX ABCD", IDs(MP3.V2TAG))
        Assert.Equal("Título", MP3.V2TAG.GetFrame("TIT2").Content)
        Assert.Equal("Ärtist ☺", MP3.V2TAG.GetFrame("TPE1").Content)
        Dim COMM As V2LDCFrame = MP3.V2TAG.GetFrame("COMM")
        Assert.Equal({"eng", "desc", "Hello"}, {COMM.Language, COMM.Descriptor, COMM.Content})
        Dim APIC As V2APICFrame = MP3.V2TAG.GetFrame("APIC")
        ' A picture held inside the file reports the MP3's own path as its Path, with Include
        ' true.
        Assert.Equal({"image/png", "front", MP3.FI.FullName}, {APIC.MIMEType, APIC.Descriptor, APIC.Path})
        Assert.True(APIC.Include)
        Assert.Equal(CByte(3), APIC.PictureType)
        Assert.NotEqual("", APIC.TempPath)
        Assert.Equal(abytPicture, ReadPicture(MP3, APIC))
        Dim POPM As V2POPMFrame = MP3.V2TAG.GetFrame("POPM")
        Assert.Equal({"a@b", "200", "258"}, {POPM.User, POPM.Rating.ToString, POPM.Counter.ToString})
        Assert.Equal({"key", "value"}, {MP3.V2TAG.GetFrame("TXXX").Descriptor, MP3.V2TAG.GetFrame("TXXX").Content})
        Assert.Equal(New Byte() {1, 2, 3}, CType(MP3.V2TAG.GetFrame("ABCD"), V2BinFrame).BinaryData)

        Dim V1 As V1TAG = MP3.V1TAG
        Assert.True(V1.TAGPresent)
        ' Genre 17 reads as 'Rock', and the zero byte before it makes track 7 count.
        Assert.Equal({"Title", "Artist", "Album", "Comment", "Rock"}, {V1.Title, V1.Artist, V1.Album, V1.Comment, V1.GenreText})
        Assert.Equal({1999, 7}, {V1.Year, V1.Tracknumber})
    End Sub

    ''' <summary>
    ''' Extended header, the four text encodings, several values, a compressed and an unsynchronised frame,
    ''' an embedded and a linked picture; a frame with an unknown encoding is kept as it is. An ID3v1.0 tag
    ''' (30 byte comment, no genre).
    ''' </summary>
    <Fact>
    Public Sub ReadsV24Tag()
        Dim abytPicture() As Byte = {1, 2, 3, 4}
        ' Tag flags &H40 with a 6-byte extended header whose single flag byte is 0; text encodings
        ' 3, 2, 0 and 1 in turn; a compressed TPE1 (flags &H9) and an unsynchronised TXXX (flags
        ' &H2); an embedded picture and a '-->' link; an unknown encoding 7 in TIT3; 20 bytes of
        ' padding; and an ID3v1 tag with empty title, artist and album, a 30-character comment and
        ' genre 255.
        Dim MP3 As New MP3(MakeFile("v24.mp3", Tag(4, &H40,
            Bytes(0, 0, 0, 6, 1, 0),
            Frame("TIT2", 4, Bytes(3, Encoding.UTF8.GetBytes("Grüße ☺"), 0)),
            Frame("TALB", 4, Bytes(2, Encoding.BigEndianUnicode.GetBytes("Ω album"))),
            Frame("TCON", 4, Bytes(0, "Rock", 0, "Pop")),
            Frame("TIPL", 4, Bytes(1, Utf16("producer" & ControlChars.NullChar & "Bob"))),
            Frame("TPE1", 4, Compressed(Bytes(0, "Packed artist")), &H9),
            Frame("TXXX", 4, Unsync(Bytes(0, "ÿ", 0, "ÿÿ")), &H2),
            Frame("APIC", 4, Bytes(0, "image/jpeg", 0, 0, "", 0, abytPicture)),
            Frame("APIC", 4, Bytes(0, "-->", 0, 8, "", 0, "cover.jpg")),
            Frame("WXXX", 4, Bytes(0, "site", 0, "http://x.org")),
            Frame("WCOM", 4, Bytes("http://shop")),
            Frame("USLT", 4, Bytes(1, "ger", Utf16("d"), 0, 0, Utf16("Lied ☺"))),
            Frame("TIT3", 4, Bytes(7, "odd")),
            New Byte(19) {}), Audio(3), Bytes("TAG", New Byte(89) {}, "2000", "A comment of thirty characters", 255)))

        Assert.Equal(4, MP3.V2TAG.TAGVersion)
        Assert.Equal("TIT2 TALB TCON TIPL TPE1 TXXX APIC APIC WXXX WCOM USLT TIT3", IDs(MP3.V2TAG))
        Assert.Equal("Grüße ☺", MP3.V2TAG.GetFrame("TIT2").Content)
        Assert.Equal("Ω album", MP3.V2TAG.GetFrame("TALB").Content)
        ' Several values in one text frame come back joined by a null character, as stored.
        Assert.Equal("Rock" & ControlChars.NullChar & "Pop", MP3.V2TAG.GetFrame("TCON").Content)
        Assert.Equal("producer" & ControlChars.NullChar & "Bob", MP3.V2TAG.GetFrame("TIPL").Content)
        Assert.Equal("Packed artist", MP3.V2TAG.GetFrame("TPE1").Content)
        Assert.Equal({"ÿ", "ÿÿ"}, {MP3.V2TAG.GetFrame("TXXX").Descriptor, MP3.V2TAG.GetFrame("TXXX").Content})
        Dim APIC As V2APICFrame = MP3.V2TAG.GetFrames("APIC")(0)
        ' This embedded picture has no temporary file; its bytes are read from the MP3 at
        ' DataStart.
        Assert.Equal("", APIC.TempPath)
        Assert.Equal(abytPicture, ReadPicture(MP3, APIC))
        Dim Link As V2APICFrame = MP3.V2TAG.GetFrames("APIC")(1)
        ' The MIME type '-->' marks a link: Path is the stored text and Include is false.
        Assert.Equal({"-->", "cover.jpg"}, {Link.MIMEType, Link.Path})
        Assert.False(Link.Include)
        Assert.Equal({"site", "http://x.org"}, {MP3.V2TAG.GetFrame("WXXX").Descriptor, MP3.V2TAG.GetFrame("WXXX").Content})
        Assert.Equal("http://shop", MP3.V2TAG.GetFrame("WCOM").Content)
        Dim USLT As V2LDCFrame = MP3.V2TAG.GetFrame("USLT")
        Assert.Equal({"ger", "d", "Lied ☺"}, {USLT.Language, USLT.Descriptor, USLT.Content})
        ' Encoding byte 7 matches none of the four encodings, so TIT3 is kept as a binary frame
        ' with its bytes unchanged.
        Assert.Equal(Bytes(7, "odd"), CType(MP3.V2TAG.GetFrame("TIT3"), V2BinFrame).BinaryData)
        ' The comment fills all 30 bytes, leaving no track byte, so the track reads 0; genre 255
        ' shows as '< undefined >'.
        Assert.Equal({"A comment of thirty characters", "< undefined >"}, {MP3.V1TAG.Comment, MP3.V1TAG.GenreText})
        Assert.Equal(0, MP3.V1TAG.Tracknumber)
    End Sub

    <Fact>
    Public Sub DurationFromBitRateXingOrVBRI()
        ' Constant bit rate: 100 frames × 417 bytes × 8 bits ÷ 128 = 2606 ms after integer
        ' division.
        Assert.Equal(100 * 417 * 8 \ 128, New MP3(MakeFile("cbr.mp3", Audio(100))).DurationMS)
        ' 1000 frames of 1152 samples at 44.1 kHz; the Xing header follows 32 bytes of side info.
        Dim strXing As String = MakeFile("xing.mp3", Tag(3, 0, Frame("TIT2", 3, Bytes(0, "x"))),
                                         Audio(5, Bytes(New Byte(31) {}, "Xing", 0, 0, 0, 1, 0, 0, 3, 232)))
        ' After 'Xing' come flags 0,0,0,1 and the frame count 0,0,3,232 = 1000, so the duration is
        ' 1000 × 1152 × 1000 ÷ 44100 = 26122 ms, not that of the five frames present.
        Assert.Equal(1000L * 1152 * 1000 \ 44100, New MP3(strXing).DurationMS)
        ' 'VBRI' sits at the same offset; after ten zero bytes its count 0,0,1,244 = 500 gives 500
        ' × 1152 × 1000 ÷ 44100 = 13061 ms.
        Dim strVBRI As String = MakeFile("vbri.mp3", Audio(5, Bytes(New Byte(31) {}, "VBRI", New Byte(9) {}, 0, 0, 1, 244)))
        Assert.Equal(500L * 1152 * 1000 \ 44100, New MP3(strVBRI).DurationMS)
    End Sub

    ''' <summary>
    ''' Frames as the writer writes them come back byte for byte, with the audio and the ID3v1 tag, also an unknown
    ''' frame with status flags and a group and an encrypted one.
    ''' </summary>
    <Theory>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub SaveRewritesEveryFrameUnchanged(ByVal intVersion As Integer)
        Dim abytPicture(199) As Byte ' more than 127 bytes: a plain size is not a synchsafe one
        abytPicture(199) = 9
        ' IPLS in 2.3 and TIPL in 2.4 hold the same people list; XYZW and XENC carry per-version
        ' flag values, and their data must be written back untouched.
        Dim abytFrames() As Byte = Bytes(
            Frame("TIT2", intVersion, Bytes(0, "Title é")),
            Frame("TPE1", intVersion, Bytes(1, Utf16("Ärtist ☺"))),
            Frame(If(intVersion = 3, "IPLS", "TIPL"), intVersion, Bytes(0, "mix", 0, "Bob")),
            Frame("COMM", intVersion, Bytes(0, "eng", "d", 0, "c")),
            Frame("USLT", intVersion, Bytes(1, "eng", Utf16("☺"), 0, 0, Utf16("la la"))),
            Frame("APIC", intVersion, Bytes(0, "image/png", 0, 3, "", 0, abytPicture)),
            Frame("POPM", intVersion, Bytes("u", 0, 99, 0, 0, 0, 5)),
            Frame("TXXX", intVersion, Bytes(0, "k", 0, "v")),
            Frame("WXXX", intVersion, Bytes(0, "w", 0, "http://w")),
            Frame("WOAR", intVersion, Bytes("http://a")),
            Frame("XYZW", intVersion, Bytes(5, 1, 2, 3), If(intVersion = 3, &HC020, &H6040)),
            Frame("XENC", intVersion, Bytes(&H80, 9, 8, 7), If(intVersion = 3, &H40, &H4)))
        ' The tag is written with 100 bytes of padding.
        Dim strFile As String = MakeFile("rt.mp3", Tag(intVersion, 0, abytFrames, New Byte(99) {}), Audio(3), abytV1)
        Dim MP3 As New MP3(strFile)
        MP3.Changed = True
        MP3.Save()

        ' After Save the frames are byte-identical, but the padding is 1024 zero bytes instead of
        ' 100; the audio and the ID3v1 tag follow unchanged.
        Assert.Equal(Bytes(Tag(intVersion, 0, abytFrames, New Byte(1023) {}), Audio(3), abytV1), File.ReadAllBytes(strFile))
        ' Save clears Changed, and all twelve frames stay in the model.
        Assert.False(MP3.Changed)
        Assert.Equal(12, MP3.V2TAG.Frames.Count)
        Assert.Equal(abytPicture, ReadPicture(MP3, MP3.V2TAG.GetFrame("APIC")))
    End Sub

    ''' <summary>
    ''' An embedded picture whose bytes are in a temporary file, a link with a relative path and a picture
    ''' file included by a relative path.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesPicturesFromWhereTheyAre()
        Dim abytPicture() As Byte = {1, &HFF, &HE0, 2}
        Dim strFile As String = MakeFile("pic.mp3", Tag(3, &H80, Unsync(Frame("APIC", 3, Bytes(0, "image/png", 0, 3, "", 0, abytPicture)))), Audio(2))
        Directory.CreateDirectory(Path.Combine(strDir, "pics"))
        File.WriteAllBytes(Path.Combine(strDir, "pics", "inc.png"), Bytes(4, 5, 6))
        Dim MP3 As New MP3(strFile)
        Dim Link As New V2APICFrame
        Link.MIMEType = "-->"
        ' Both paths are relative: the link's is kept as written, while the included file is found
        ' in the MP3's folder rather than the working directory.
        Link.Path = Path.Combine("pics", "cover.jpg")
        MP3.V2TAG.AddFrame(Link)
        Dim Included As New V2APICFrame
        Included.MIMEType = "image/png"
        Included.Path = Path.Combine("pics", "inc.png")
        Included.Include = True
        MP3.V2TAG.AddFrame(Included)
        MP3.Save()

        Dim alstAPIC As ArrayList = MP3.V2TAG.GetFrames("APIC")
        Dim Embedded As V2APICFrame = alstAPIC(0)
        Link = alstAPIC(1)
        Included = alstAPIC(2)
        ' After saving, the embedded picture is read from the rewritten MP3, not from a temporary
        ' file.
        Assert.Equal("", Embedded.TempPath)
        Assert.Equal(abytPicture, ReadPicture(MP3, Embedded))
        Assert.Equal({"-->", Path.Combine("pics", "cover.jpg")}, {Link.MIMEType, Link.Path})
        Assert.False(Link.Include)
        ' Once written, the included picture is embedded: its Path becomes the MP3's own path and
        ' its bytes are those of inc.png.
        Assert.Equal({"image/png", MP3.FI.FullName}, {Included.MIMEType, Included.Path})
        Assert.Equal(Bytes(4, 5, 6), ReadPicture(MP3, Included))
    End Sub

    ''' <summary>
    ''' Also a compressed frame: it is written plain.
    ''' </summary>
    <Fact>
    Public Sub WriteUnsyncUnsynchronisesV24Frames()
        ' Each FF here is followed by E0 or ends the data, so unsynchronising must insert zero
        ' bytes.
        Dim abytPicture() As Byte = {&HFF, &HE0, &HFF}
        Dim strFile As String = MakeFile("unsync.mp3", Tag(4, 0,
            Frame("TXXX", 4, Bytes(0, "ÿ", 0, "ÿ")),
            Frame("APIC", 4, Bytes(0, "image/png", 0, 3, "", 0, abytPicture)),
            Frame("XYZW", 4, Bytes(&HFF, &HFF)),
            Frame("TPE1", 4, Compressed(Bytes(0, "Packed ÿ")), &H9)), Audio(2))
        Dim MP3 As New MP3(strFile)
        ' objSettings is shared; the Finally turns WriteUnsync off again even if Save throws, so
        ' later tests save without unsynchronisation.
        Declarations.objSettings.WriteUnsync = True
        Try
            MP3.Save()
        Finally
            Declarations.objSettings.WriteUnsync = False
        End Try

        Dim abytFile() As Byte = File.ReadAllBytes(strFile)
        ' The tag size is taken from header bytes 8 and 9 only, 7 bits each, which is enough for a
        ' tag under 16384 bytes.
        Dim intTagEnd As Integer = 10 + (abytFile(8) << 7) + abytFile(9)
        ' Nowhere in header or tag may FF be followed by a byte from E0 up.
        For i As Integer = 0 To intTagEnd - 1
            Assert.False(abytFile(i) = &HFF AndAlso abytFile(i + 1) >= &HE0, "false sync at " & i)
        Next
        Assert.Equal(Bytes(&HFF, &HE0, &HFF), ReadPicture(MP3, MP3.V2TAG.GetFrame("APIC")))
        Assert.Equal({"ÿ", "ÿ"}, {MP3.V2TAG.GetFrame("TXXX").Descriptor, MP3.V2TAG.GetFrame("TXXX").Content})
        Assert.Equal(Bytes(&HFF, &HFF), MP3.V2TAG.GetFrame("XYZW").BinaryData)
        ' XYZW's bytes come back as written, and FUnsyncUsed records that the frame was
        ' unsynchronised.
        Assert.True(MP3.V2TAG.GetFrame("XYZW").FUnsyncUsed)
        ' The compressed frame was written plain and still reads back the same text.
        Assert.Equal("Packed ÿ", MP3.V2TAG.GetFrame("TPE1").Content)
    End Sub

    ''' <summary>
    ''' A tag of another version reads as an empty 2.3 tag; saved without frames it goes, and the ID3v1 tag
    ''' is written, then left off.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesOrLeavesOffV1AndDropsAnEmptyV2Tag()
        Dim strFile As String = MakeFile("v22.mp3", Tag(2, 0, Bytes("TT2", 0, 0, 2, 0, "x")), Audio(2))
        Dim MP3 As New MP3(strFile)
        Assert.Equal(3, MP3.V2TAG.TAGVersion)
        Assert.Equal(0, MP3.V2TAG.Frames.Count)
        MP3.V1TAG.Title = "Title"
        MP3.V1TAG.Artist = "Artist"
        MP3.V1TAG.Album = "Album"
        MP3.V1TAG.Year = 1999
        MP3.V1TAG.Comment = "Comment"
        MP3.V1TAG.Tracknumber = 7
        MP3.V1TAG.GenreText = "Rock"
        MP3.V1TAG.TAGPresent = True
        MP3.Save()
        ' Without frames the old tag is dropped altogether; the file becomes the audio plus an
        ' ID3v1 tag byte-identical to abytV1, so track 7 and 'Rock' are written as 0, 7 and 17.
        Assert.Equal(Bytes(Audio(2), abytV1), File.ReadAllBytes(strFile))
        Assert.Equal(7, MP3.V1TAG.Tracknumber)

        MP3.V1TAG.TAGPresent = False
        MP3.Save()
        ' TAGPresent set to False removes the 128-byte ID3v1 tag from the end again.
        Assert.Equal(Audio(2), File.ReadAllBytes(strFile))
    End Sub

End Class
