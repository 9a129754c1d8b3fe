''' <summary>
''' Exercises the single-file tag dialog frmTAG2 on MP3s written for each test: reading a tag into
''' the fields, writing on OK, keeping nothing on Cancel, moving to the next file, pictures, rating,
''' and filling fields from a file name. MakeFile writes a silent MP3 with a known tag into its own
''' temporary folder, OpenDialog lists files in a main window and opens the dialog with the first
''' row focused, and FocusedMP3 hands back that row's MP3 object for the asserts. ClickItem and
''' ClickList reach non-public click handlers by reflection; the multi-file tests reuse both.
''' </summary>
Public Class FrmTAG2Tests

    Public Sub New()
        If objResources Is Nothing Then objResources = New Resources(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages", "English.txt"))
    End Sub

    ''' <summary>
    ''' A silent MP3 in a new folder, with a Ver. 2.3 tag: title, artist, track 3/12, genre (17), one
    ''' comment and one frame the program doesn't support.
    ''' </summary>
    Private Shared Function MakeFile(ByVal strName As String, ByVal strTitle As String) As String
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(strFolder)
        Dim strFile As String = Path.Combine(strFolder, strName)
        ' The tag is set on an MP3 object opened on the silent file and saved, so the dialog later
        ' meets it as any file on disk.
        MainTests.WriteSilentMP3(strFile)
        Dim MP3 As New MP3(strFile)
        MP3.V2TAG.SetText("TIT2", strTitle)
        MP3.V2TAG.SetText("TPE1", "Artist")
        MP3.V2TAG.SetText("TRCK", "3/12")
        ' The genre is stored as '(17)'; the dialog test expects its genre list to show 'Rock',
        ' and the saved tag to keep '(17)'.
        MP3.V2TAG.SetText("TCON", "(17)")
        Dim COMM As New V2LDCFrame("COMM")
        COMM.Content = "old comment"
        MP3.V2TAG.AddFrame(COMM)
        Dim PRIV As New V2BinFrame
        PRIV.FID = "PRIV"
        ' The PRIV data is an owner string, a zero byte and the data; the dialog test expects this
        ' frame in NotSupportList.
        PRIV.BinaryData = System.Text.Encoding.ASCII.GetBytes("owner" & ControlChars.NullChar & "data")
        MP3.V2TAG.AddFrame(PRIV)
        MP3.Save()
        Return strFile
    End Function

    ''' <summary>
    ''' The main window with a row per file, the first focused, and the dialog opened on it.
    ''' </summary>
    Private Shared Function OpenDialog(ByVal frm As frmMain, ByVal ParamArray astrFiles() As String) As frmTAG2
        For Each strFile As String In astrFiles
            frm.AddFile(strFile)
        Next
        frm.Show()
        ' The asserts read the edited MP3 from the focused row, so the first row is focused before
        ' the dialog is made.
        frm.MP3View.Items(0).Focused = True
        Dim dlg As New frmTAG2(frm)
        dlg.Show()
        Return dlg
    End Function

    Private Shared Function FocusedMP3(ByVal frm As frmMain) As MP3
        ' Each row's Tag holds its MP3 object; the asserts look at this object in memory, not at
        ' the file.
        Return CType(frm.MP3View.FocusedItem.Tag, MP3)
    End Function

    ''' <summary>
    ''' The side bar's links raise Click only from the screen; this raises it as a click there does.
    ''' </summary>
    Friend Shared Sub ClickItem(ByVal item As DevComponents.DotNetBar.ButtonItem)
        ' RaiseClick is non-public, so it is looked up and invoked by reflection; Nothing is the
        ' empty argument list.
        GetType(DevComponents.DotNetBar.ButtonItem).GetMethod("RaiseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    <Fact>
    Public Sub DialogShowsTheTagAndOKWritesTheEdits()
        Dim strFile As String = MakeFile("a.mp3", "Old title")
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, strFile)
            Assert.Equal(strFile, dlg.txtSelected.Text)
            Assert.Equal("Artist", dlg.cmbArtist.Text)
            Assert.Equal("Old title", dlg.txtTitle.Text)
            ' The stored track '3/12' is split into the track field and the total field.
            Assert.Equal("3", dlg.txtTrack1.Text)
            Assert.Equal("12", dlg.txtTrack2.Text)
            Assert.Equal("Rock", dlg.GenreList.Items(0))
            Assert.Equal("old comment", dlg.CommentList.Items(0).SubItems(1).Text)
            Assert.Equal("PRIV", dlg.NotSupportList.Items(0).Text)
            ' The unsupported frame is listed checked; the removal test shows that unchecking it
            ' drops the frame on OK.
            Assert.True(dlg.NotSupportList.Items(0).Checked)

            dlg.txtTitle.Text = "New title"
            dlg.cmbCDescriptor.Text = "mood"
            dlg.txtComment.Text = "new comment"
            dlg.btnAddComment.PerformClick()
            ' With txtDigits at 2 the saved track reads '03/12': the track number is padded to two
            ' digits.
            dlg.txtDigits.Value = 2
            dlg.btnOK.PerformClick()

            Dim MP3 As MP3 = FocusedMP3(frm)
            Assert.True(MP3.Changed)
            ' OK marks the in-memory MP3 Changed and Save writes it; the file is then read back
            ' with a fresh MP3 object after the Using block.
            MP3.Save()
        End Using
        Dim MP3Read As New MP3(strFile)
        Assert.Equal("New title", MP3Read.V2TAG.GetFrame("TIT2").Content)
        Assert.Equal("03/12", MP3Read.V2TAG.GetFrame("TRCK").Content)
        Assert.Equal("(17)", MP3Read.V2TAG.GetFrame("TCON").Content)
        ' The new comment goes after the old one, so it is the second COMM frame.
        Assert.Equal(2, MP3Read.V2TAG.GetFrames("COMM").Count)
        Assert.Equal("new comment", MP3Read.V2TAG.GetFrames("COMM")(1).Content)
        ' The PRIV frame stays because its row was left checked.
        Assert.True(MP3Read.V2TAG.FrameExists("PRIV"))
    End Sub

    <Fact>
    Public Sub CancelLeavesTheMP3Unchanged()
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, MakeFile("a.mp3", "Old title"))
            dlg.txtTitle.Text = "New title"
            dlg.txtComment.Text = "new comment"
            dlg.btnAddComment.PerformClick()
            ' Cancel after a title edit and an added comment must leave the MP3 unchanged: old
            ' title, still one comment.
            dlg.btnCancel.PerformClick()
            Assert.False(FocusedMP3(frm).Changed)
            Assert.Equal("Old title", FocusedMP3(frm).V2TAG.GetFrame("TIT2").Content)
            Assert.Equal(1, FocusedMP3(frm).V2TAG.GetFrames("COMM").Count)
        End Using
    End Sub

    <Fact>
    Public Sub RemovedCommentAndUncheckedUnsupportedFrameAreDropped()
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, MakeFile("a.mp3", "Title"))
            dlg.CommentList.Items(0).Focused = True
            ' The focused comment row is the one removed.
            dlg.btnRemoveComment.PerformClick()
            dlg.NotSupportList.Items(0).Checked = False
            dlg.btnOK.PerformClick()
            Assert.True(FocusedMP3(frm).Changed)
            Assert.False(FocusedMP3(frm).V2TAG.FrameExists("COMM"))
            Assert.False(FocusedMP3(frm).V2TAG.FrameExists("PRIV"))
        End Using
    End Sub

    <Fact>
    Public Sub NextSavesThisFileAndShowsTheNext()
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, MakeFile("a.mp3", "First"), MakeFile("b.mp3", "Second"))
            Dim MP3First As MP3 = FocusedMP3(frm)
            dlg.txtTitle.Text = "First edited"
            ' btnNext is a side bar link, so ClickItem raises its click; it writes the edits into
            ' the first MP3 and moves the focus to the second row.
            ClickItem(dlg.btnNext)
            Assert.True(MP3First.Changed)
            Assert.Equal("First edited", MP3First.V2TAG.GetFrame("TIT2").Content)
            Assert.Equal(1, frm.MP3View.FocusedItem.Index)
            Assert.Equal("Second", dlg.txtTitle.Text)
            Assert.Equal(FocusedMP3(frm).FI.FullName, dlg.txtSelected.Text)
            dlg.btnOK.PerformClick()
            ' The second file was not edited, so OK leaves it unchanged.
            Assert.False(FocusedMP3(frm).Changed)
        End Using
    End Sub

    <Fact>
    Public Sub RelativePictureIsTakenFromTheMP3sFolder()
        Dim strFile As String = MakeFile("a.mp3", "Title")
        Dim strPicture As String = Path.Combine(Path.GetDirectoryName(strFile), "red.png")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(strPicture, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' As a start from another folder, or an open-file dialog there, leaves the working directory.
        Environment.CurrentDirectory = Path.GetTempPath()
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, strFile)
            ' As a picture chosen with Get new picture.
            ClickItem(dlg.TAGV2ButtonItem6)
            dlg.txtPicPath.Text = strPicture
            ' With the relative-path box checked the path shows relative to the MP3's folder;
            ' unchecked, it shows in full again.
            dlg.chkPicRelativPath.Checked = True
            Assert.Equal("red.png", dlg.txtPicPath.Text)
            dlg.btnAddPicture.Enabled = True
            dlg.btnAddPicture.PerformClick()
            dlg.chkPicRelativPath.Checked = False
            Assert.Equal(strPicture, dlg.txtPicPath.Text)
            ' Clicking the list shows the stored entry with its relative path, and the preview
            ' still loads although the working directory is elsewhere.
            ClickList(dlg.PicList)
            Assert.Equal("red.png", dlg.txtPicPath.Text)
            Assert.NotNull(dlg.APICView.Image)
            ' Adding the same picture a second time does not add another row.
            dlg.btnAddPicture.PerformClick()
            Assert.Equal(1, dlg.PicList.Items.Count)
        End Using
    End Sub

    ''' <summary>
    ''' An embedded and an outside picture file that are no pictures show no preview, and the embedded one is
    ''' extracted while another program has the MP3 open for reading.
    ''' </summary>
    <Fact>
    Public Sub PictureThatIsNoImageShowsNoPreviewAndIsExtractedFromAnOpenMP3()
        Dim strFile As String = MakeFile("a.mp3", "Title")
        Dim strNoImage As String = Path.Combine(Path.GetDirectoryName(strFile), "no.png")
        File.WriteAllText(strNoImage, "no picture")
        Dim MP3 As New MP3(strFile)
        Dim Included As New V2APICFrame
        Included.Path = strNoImage
        Included.Include = True
        MP3.V2TAG.AddFrame(Included)
        MP3.Save()
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, strFile)
            ClickItem(dlg.TAGV2ButtonItem6)
            dlg.txtPicPath.Text = strNoImage
            dlg.btnAddPicture.Enabled = True
            dlg.btnAddPicture.PerformClick()
            ' Row 1, the added outside file, is clicked first and then row 0, the picture from the
            ' tag; neither may show a preview.
            For Each item As ListViewItem In New ListViewItem() {dlg.PicList.Items(1), dlg.PicList.Items(0)}
                item.Focused = True
                ClickList(dlg.PicList)
                Assert.Null(dlg.APICView.Image)
            Next
            ' FileShare.Read lets the dialog open the MP3 for reading while this stream holds it.
            Using Other As New FileStream(strFile, FileMode.Open, FileAccess.Read, FileShare.Read), tmrCancel As New Timer
                ' Cancels the save dialog once it is shown.
                AddHandler tmrCancel.Tick, Sub()
                                               tmrCancel.Stop()
                                               For Each f As Form In Application.OpenForms
                                                   If f.Modal Then f.DialogResult = DialogResult.Cancel : Exit For
                                               Next
                                           End Sub
                tmrCancel.Start()
                dlg.btnExPic.PerformClick()
            End Using
            ' Once the cancelled extraction returns, btnExPic is expected to be disabled.
            Assert.False(dlg.btnExPic.Enabled)
        End Using
    End Sub

    Friend Shared Sub ClickList(ByVal list As ListView)
        ' OnClick is protected on Control, so it is invoked by reflection as a click on the list
        ' would raise it.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub RatingTakesTheNumbersTheFieldsShow()
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, MakeFile("a.mp3", "Title"))
            ClickItem(dlg.TAGV2ButtonItem8)
            dlg.txtRatingUser.Text = "a@b.c"
            ' The up-down value is set to 0 and then its text to 300; the saved POPM rating is 255
            ' and the counter 3, so the numbers shown in the fields are taken, with 300 coming out
            ' as 255.
            dlg.txtRatingRating.Value = 0
            dlg.txtRatingRating.Text = "300"
            dlg.txtRatingCounter.Text = "3"
            dlg.btnAddRating.PerformClick()
            dlg.btnOK.PerformClick()
            Dim POPM As V2POPMFrame = FocusedMP3(frm).V2TAG.GetFrame("POPM")
            Assert.Equal(CByte(255), POPM.Rating)
            Assert.Equal(3L, POPM.Counter)
        End Using
    End Sub

    <Fact>
    Public Sub FormatReplaceCheckAnswers()
        ' '<B>\<K> - <T>' is valid; text without placeholders, the unknown '<X>' and two
        ' placeholders with nothing between are invalid formats, and '*' gives InvalidCharFormat.
        Assert.Equal(FormatReplaceFeedback.ValidFormat, FormatReplaceCheck("<B>\<K> - <T>", FormatReplace.TAG))
        Assert.Equal(FormatReplaceFeedback.InvalidFormat, FormatReplaceCheck("Artist - Title", FormatReplace.TAG))
        Assert.Equal(FormatReplaceFeedback.InvalidFormat, FormatReplaceCheck("<A> - <X>", FormatReplace.TAG))
        Assert.Equal(FormatReplaceFeedback.InvalidFormat, FormatReplaceCheck("<K><T>", FormatReplace.TAG))
        Assert.Equal(FormatReplaceFeedback.InvalidCharFormat, FormatReplaceCheck("<A> * <T>", FormatReplace.TAG))
    End Sub

    <Fact>
    Public Sub GetFromFilenameFillsTheFieldsFromThePath()
        Dim strFile As String = MakeFile("03 - Band - Song.mp3", "Title")
        ' The file is moved into a folder named 'Album One' so that <B> has a folder name to take.
        Dim strAlbum As String = Path.Combine(Path.GetDirectoryName(strFile), "Album One")
        Directory.CreateDirectory(strAlbum)
        File.Move(strFile, Path.Combine(strAlbum, "03 - Band - Song.mp3"))
        Using frm As New frmMain, dlg As frmTAG2 = OpenDialog(frm, Path.Combine(strAlbum, "03 - Band - Song.mp3"))
            ' Text before the colon in the chosen format is expected not to count: the track,
            ' artist and title come out as 03, Band and Song.
            dlg.cmbFormat.Text = "Track - Artist - Title: <K> - <A> - <T>"
            ClickItem(dlg.btnGet)
            Assert.Equal("03", dlg.txtTrack1.Text)
            Assert.Equal("Band", dlg.cmbArtist.Text)
            Assert.Equal("Song", dlg.txtTitle.Text)
            dlg.cmbFormat.Text = "<B>\<K> - <T>"
            ClickItem(dlg.btnGet)
            Assert.Equal("Album One", dlg.txtAlbum.Text)
            ' With '<B>\<K> - <T>' the folder gives the album, and everything after '03 - '
            ' becomes the title.
            Assert.Equal("Band - Song", dlg.txtTitle.Text)
            ' Getting from the file name only fills the fields; the MP3 stays unchanged.
            Assert.False(FocusedMP3(frm).Changed)
        End Using
    End Sub

End Class
