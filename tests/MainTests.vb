Imports System.IO

Public Class MainTests

    ''' <summary>
    ''' Ten silent MPEG-1 Layer III frames (128 kbit/s, 44.1 kHz), no tags.
    ''' </summary>
    Public Shared Sub WriteSilentMP3(ByVal strFile As String)
        ' abytFrame(416) declares indices 0 to 416, so 417 bytes; only the four header bytes are
        ' set and the rest stays zero.
        Dim abytFrame(416) As Byte
        abytFrame(0) = &HFF : abytFrame(1) = &HFB : abytFrame(2) = &H90 : abytFrame(3) = &H64
        Using fs As New FileStream(strFile, FileMode.Create)
            For i As Integer = 1 To 10
                fs.Write(abytFrame, 0, abytFrame.Length)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FolderGivenToTheStartIsListedOneRowPerMP3()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(strFolder)
        WriteSilentMP3(Path.Combine(strFolder, "b.mp3"))
        ' b.mp3 is written before a.mp3 and a text file is added, so the test shows rows sorted by
        ' name and only the .mp3 files listed.
        WriteSilentMP3(Path.Combine(strFolder, "a.mp3"))
        File.WriteAllText(Path.Combine(strFolder, "notes.txt"), "no mp3")
        Using frm As New frmMain
            frm.AddPath(strFolder)
            Assert.Equal(2, frm.MP3View.Items.Count)
            Assert.Equal(Path.Combine(strFolder, "a.mp3"), CType(frm.MP3View.Items(0).Tag, MP3).FI.FullName)
            Assert.Equal(Path.Combine(strFolder, "b.mp3"), CType(frm.MP3View.Items(1).Tag, MP3).FI.FullName)
        End Using
        Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub GetRelativePathBelowBesideAndAbove()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "music", "album")
        Dim c As Char = Path.DirectorySeparatorChar
        ' Paths below, inside and above the base folder give 'pics\a.jpg', 'a.jpg' and '..\'
        ' forms, each with the platform's own separator character.
        Assert.Equal("pics" & c & "a.jpg", main.GetRelativePath(strFolder, Path.Combine(strFolder, "pics", "a.jpg")))
        Assert.Equal("a.jpg", main.GetRelativePath(strFolder, Path.Combine(strFolder, "a.jpg")))
        Assert.Equal(".." & c & "a.jpg", main.GetRelativePath(strFolder, Path.Combine(Path.GetTempPath(), "music", "a.jpg")))
        Assert.Equal(".." & c & "other" & c & "a.jpg", main.GetRelativePath(strFolder, Path.Combine(Path.GetTempPath(), "music", "other", "a.jpg")))
    End Sub

    <Fact>
    Public Sub GetToolTipFindsTheHintByFormAndControlName()
        Dim res As New Resources(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages", "English.txt"))
        Dim ctl As New TextBox
        ctl.Name = "txtSelected"
        ' A known form and control name gives a non-empty hint; an unknown control name gives an
        ' empty string rather than an error.
        Assert.NotEqual("", res.GetToolTip("frmTAG2", ctl))
        ctl.Name = "txtNoSuchControl"
        Assert.Equal("", res.GetToolTip("frmTAG2", ctl))
    End Sub

End Class
