''' <summary>
''' The ID3v1 tag: the last 128 bytes of the file, starting "TAG". Written as ID3v1.1 (with the track number).
''' </summary>
<Serializable()> _
Public Class V1TAG

    ''' <summary>
    ''' Title, Artist and Album are read up to the first NUL with trailing spaces cut, and are
    ''' written as Latin-1 cut to 30 bytes, so longer text does not survive a save.
    ''' </summary>
    Public Title As String = ""
    Public Artist As String = ""
    Public Album As String = ""
    ''' <summary>
    ''' Read from 30 bytes but written to only 28, so that bytes 125 and 126 stay free for the
    ''' ID3v1.1 zero and the track number.
    ''' </summary>
    Public Comment As String = ""
    ''' <summary>
    ''' 0 = none.
    ''' </summary>
    Public Year As Integer
    ''' <summary>
    ''' Read only when byte 125 is zero. Only its low byte is written, so 300 is saved as 44.
    ''' </summary>
    Public Tracknumber As Integer
    ''' <summary>
    ''' Index into GenreNames, 255 = none.
    ''' </summary>
    Public Genre As Byte = 255
    ''' <summary>
    ''' Set by GetTAG. MP3.Save appends the 128 bytes only when this is True.
    ''' </summary>
    Public TAGPresent As Boolean

    ''' <summary>
    ''' The ID3v1 genres with Winamp's extensions (0-191).
    ''' </summary>
    Public Shared ReadOnly GenreNames() As String = { _
        "Blues", "Classic Rock", "Country", "Dance", "Disco", "Funk", "Grunge", "Hip-Hop", "Jazz", "Metal", _
        "New Age", "Oldies", "Other", "Pop", "R&B", "Rap", "Reggae", "Rock", "Techno", "Industrial", _
        "Alternative", "Ska", "Death Metal", "Pranks", "Soundtrack", "Euro-Techno", "Ambient", "Trip-Hop", "Vocal", "Jazz+Funk", _
        "Fusion", "Trance", "Classical", "Instrumental", "Acid", "House", "Game", "Sound Clip", "Gospel", "Noise", _
        "AlternRock", "Bass", "Soul", "Punk", "Space", "Meditative", "Instrumental Pop", "Instrumental Rock", "Ethnic", "Gothic", _
        "Darkwave", "Techno-Industrial", "Electronic", "Pop-Folk", "Eurodance", "Dream", "Southern Rock", "Comedy", "Cult", "Gangsta", _
        "Top 40", "Christian Rap", "Pop/Funk", "Jungle", "Native American", "Cabaret", "New Wave", "Psychadelic", "Rave", "Showtunes", _
        "Trailer", "Lo-Fi", "Tribal", "Acid Punk", "Acid Jazz", "Polka", "Retro", "Musical", "Rock & Roll", "Hard Rock", _
        "Folk", "Folk-Rock", "National Folk", "Swing", "Fast Fusion", "Bebob", "Latin", "Revival", "Celtic", "Bluegrass", _
        "Avantgarde", "Gothic Rock", "Progressive Rock", "Psychedelic Rock", "Symphonic Rock", "Slow Rock", "Big Band", "Chorus", "Easy Listening", "Acoustic", _
        "Humour", "Speech", "Chanson", "Opera", "Chamber Music", "Sonata", "Symphony", "Booty Bass", "Primus", "Porn Groove", _
        "Satire", "Slow Jam", "Club", "Tango", "Samba", "Folklore", "Ballad", "Power Ballad", "Rhythmic Soul", "Freestyle", _
        "Duet", "Punk Rock", "Drum Solo", "A capella", "Euro-House", "Dance Hall", "Goa", "Drum & Bass", "Club-House", "Hardcore", _
        "Terror", "Indie", "BritPop", "Afro-Punk", "Polsk Punk", "Beat", "Christian Gangsta Rap", "Heavy Metal", "Black Metal", "Crossover", _
        "Contemporary Christian", "Christian Rock", "Merengue", "Salsa", "Thrash Metal", "Anime", "JPop", "Synthpop", "Abstract", "Art Rock", _
        "Baroque", "Bhangra", "Big Beat", "Breakbeat", "Chillout", "Downtempo", "Dub", "EBM", "Eclectic", "Electro", _
        "Electroclash", "Emo", "Experimental", "Garage", "Global", "IDM", "Illbient", "Industro-Goth", "Jam Band", "Krautrock", _
        "Leftfield", "Lounge", "Math Rock", "New Romantic", "Nu-Breakz", "Post-Punk", "Post-Rock", "Psytrance", "Shoegaze", "Space Rock", _
        "Trop Rock", "World Music", "Neoclassical", "Audiobook", "Audio Theatre", "Neue Deutsche Welle", "Podcast", "Indie Rock", "G-Funk", "Dubstep", _
        "Garage Rock", "Psybient"}

    ''' <summary>
    ''' The genre's name, "&lt; undefined &gt;" for none; a name not in the table sets none.
    ''' </summary>
    Public Property GenreText() As String
        Get
            ' GenreNames has 192 entries, so 255 and any index from 192 up give the undefined
            ' text.
            If Genre < GenreNames.Length Then Return GenreNames(Genre)
            Return "< undefined >"
        End Get
        Set(ByVal Value As String)
            ' Array.IndexOf matches exactly and with case, so "rock" gives -1 and the genre
            ' becomes 255.
            Dim intIndex As Integer = Array.IndexOf(GenreNames, Value)
            Genre = CByte(If(intIndex < 0, 255, intIndex))
        End Set
    End Property

#Region " Class V1TAG Functions "

    ''' <summary>
    ''' Reads the last 128 bytes of a file; False where they are no ID3v1 tag.
    ''' </summary>
    Friend Function GetTAG(ByVal abytTAG() As Byte) As Boolean
        ' Only the "TAG" marker is checked before every field is overwritten. When byte 125 is not
        ' zero, Tracknumber keeps its earlier value.
        If Latin1.GetString(abytTAG, 0, 3) <> "TAG" Then Return False
        Title = GetText(abytTAG, 3, 30)
        Artist = GetText(abytTAG, 33, 30)
        Album = GetText(abytTAG, 63, 30)
        ' Val reads the leading number, so "1999" gives 1999. Text that starts with no digit gives
        ' 0, which means no year.
        Year = CInt(Val(GetText(abytTAG, 93, 4)))
        Comment = GetText(abytTAG, 97, 30)
        ' ID3v1.1: a zero comment byte 28 and the track in byte 29.
        If abytTAG(125) = 0 Then Tracknumber = abytTAG(126)
        ' The byte is kept as it is, even past the table; GenreText then shows it as undefined.
        Genre = abytTAG(127)
        TAGPresent = True
        Return True
    End Function

    Friend Function CreateTAG() As Byte()
        ' The new array is all zeros. Unfilled field bytes therefore stay NUL, byte 125 stays zero
        ' to mark ID3v1.1, and a Year of 0 leaves the year field blank.
        Dim abytTAG(127) As Byte
        SetText(abytTAG, "TAG", 0, 3)
        SetText(abytTAG, Title, 3, 30)
        SetText(abytTAG, Artist, 33, 30)
        SetText(abytTAG, Album, 63, 30)
        If Year <> 0 Then SetText(abytTAG, Year.ToString, 93, 4)
        SetText(abytTAG, Comment, 97, 28)
        ' The mask keeps CByte from overflowing on track numbers above 255.
        abytTAG(126) = CByte(Tracknumber And &HFF)
        abytTAG(127) = Genre
        Return abytTAG
    End Function

    Private Function GetText(ByVal abytTAG() As Byte, ByVal intStart As Integer, ByVal intLength As Integer) As String
        ' Splitting at the first NUL before trimming makes NUL-padded and space-padded fields read
        ' alike; "Abc" followed by a NUL and "xyz" reads "Abc".
        Return Latin1.GetString(abytTAG, intStart, intLength).Split(ControlChars.NullChar)(0).TrimEnd()
    End Function

    Private Sub SetText(ByVal abytTAG() As Byte, ByVal strText As String, ByVal intStart As Integer, ByVal intLength As Integer)
        Dim abytText() As Byte = Latin1.GetBytes(strText)
        ' At most intLength bytes are copied. Longer text is cut, and the bytes after shorter text
        ' stay NUL from the new array.
        Array.Copy(abytText, 0, abytTAG, intStart, Math.Min(abytText.Length, intLength))
    End Sub

#End Region

End Class
