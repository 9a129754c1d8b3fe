Imports System.IO

''' <summary>
''' Drives the multi-file tag dialog from a main window that lists two MP3s written for the test,
''' and checks what OK writes, what Undo restores and what the dialog shows.
''' </summary>
Public Class FrmTAG2MultiTests

    ''' <summary>
    ''' Two files in a new folder, each with its own title and an old comment, listed and selected
    ''' in a main window.
    ''' </summary>
    Private Function MakeMain(ByVal strFolder As String) As frmMain
        ' objResources is shared, so it is loaded from the English language file beside the test
        ' binary only if no earlier test has loaded it.
        If objResources Is Nothing Then objResources = New Resources(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages", "English.txt"))
        Directory.CreateDirectory(strFolder)
        Dim frm As New frmMain
        frm.Show()
        ' Each file gets a title equal to its name, the album 'Album' and one COMM frame 'old';
        ' the later asserts compare against these values.
        For Each strTitle As String In New String() {"One", "Two"}
            Dim strFile As String = Path.Combine(strFolder, strTitle & ".mp3")
            MainTests.WriteSilentMP3(strFile)
            Dim MP3 As New MP3(strFile)
            Dim Comment As New V2LDCFrame("COMM")
            Comment.Content = "old"
            MP3.V2TAG.SetText("TIT2", strTitle)
            MP3.V2TAG.SetText("TALB", "Album")
            MP3.V2TAG.AddFrame(Comment)
            MP3.Save()
            frm.AddFile(strFile).Selected = True
        Next
        Return frm
    End Function

    ''' <summary>
    ''' The artist and a comment '&lt;T&gt; live' into both files, OK; 'Remove all existing comments
    ''' first' when asked. A second comment row, unchecked, is not written.
    ''' </summary>
    Private Sub MultiEdit(ByVal frm As frmMain, ByVal vbooRemoveComments As Boolean)
        Dim dlg As New frmTAG2Multi(frm)
        dlg.Show()
        dlg.cmbArtist.Text = "Artist"
        ' The asserts expect the artist in both files and the album text 'Unchecked' in neither,
        ' so of these two fields only the one tied to CheckBox1 is checked here.
        dlg.CheckBox1.Checked = True
        dlg.txtAlbum.Text = "Unchecked"
        dlg.txtComment.Text = "<T> live"
        ' The first click adds '<T> live' as a comment row; the second adds a row with the
        ' descriptor 'unchecked', which is then unchecked and so must not reach the files.
        dlg.btnAddComment.PerformClick()
        dlg.cmbCDescriptor.Text = "unchecked"
        dlg.btnAddComment.PerformClick()
        dlg.CommentList.Items(1).Checked = False
        ' CheckBox10 carries the remove-comments choice; with it off, each file keeps 'old' ahead
        ' of the new comment.
        dlg.CheckBox10.Checked = vbooRemoveComments
        dlg.btnOK.PerformClick()
    End Sub

    ''' <summary>
    ''' Joins the contents of every COMM frame in tag order with '|', e.g. 'old|One live', so one
    ''' assertion checks count, order and text.
    ''' </summary>
    Private Function Comments(ByVal MP3 As MP3) As String
        Dim astrComments As New ArrayList
        For Each Frame As V2LDCFrame In MP3.V2TAG.GetFrames("COMM")
            astrComments.Add(Frame.Content)
        Next
        Return Join(astrComments.ToArray, "|")
    End Function

    <Fact>
    Public Sub MultiEditWritesCheckedFieldsAndListsToEachFileAndUndoPutsThemBack()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Using frm As frmMain = MakeMain(strFolder)
            ' UNDOList is shared across tests; clearing it first makes the counts below depend
            ' only on this edit.
            UNDOList.Clear()
            MultiEdit(frm, False)
            For Each item As ListViewItem In frm.MP3View.Items
                Dim MP3 As MP3 = item.Tag
                Dim strTitle As String = MP3.V2TAG.GetFrame("TIT2").Content
                Assert.True(MP3.Changed)
                Assert.Equal("Artist", MP3.V2TAG.GetFrame("TPE1").Content)
                Assert.Equal("Album", MP3.V2TAG.GetFrame("TALB").Content)
                ' '<T>' is replaced per file by that file's own title, so file One ends with
                ' 'old|One live'.
                Assert.Equal("old|" & strTitle & " live", Comments(MP3))
                ' The row's second column shows the new artist, so the list is expected to reflect
                ' the edit.
                Assert.Equal("Artist", item.SubItems(1).Text)
            Next
            ' The whole edit is one undo step, and that step holds an entry for each of the two
            ' files.
            Assert.Equal(1, UNDOList.Count)
            Assert.Equal(2, CType(UNDOList(0), ArrayList).Count)

            ' Undo puts the tags back in memory: Changed is false again, the artist frame is gone,
            ' only 'old' remains, and the step leaves the list.
            frm.mnuUndo.PerformClick()
            For Each item As ListViewItem In frm.MP3View.Items
                Dim MP3 As MP3 = item.Tag
                Assert.False(MP3.Changed)
                Assert.False(MP3.V2TAG.FrameExists("TPE1"))
                Assert.Equal("old", Comments(MP3))
            Next
            Assert.Equal(0, UNDOList.Count)
        End Using
        ' The folder is deleted only after the Using block has disposed the main window.
        Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub TrackNumberIsSelectedOnEnterAndThePlaceholdersAreListed()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Using frm As frmMain = MakeMain(strFolder), dlg As New frmTAG2Multi(frm)
            dlg.Show()
            Assert.Contains("<K>", dlg.lblInfoStar.Text)
            dlg.txtTrack1.Text = "12"
            ' OnEnter is protected on Control, so it is invoked by reflection to act as the box
            ' receiving focus; the two characters of '12' are then expected to be selected.
            GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dlg.txtTrack1, New Object() {EventArgs.Empty})
            Assert.Equal(2, dlg.txtTrack1.SelectionLength)
        End Using
        Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub PictureThatIsNoImageShowsNoPreview()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Using frm As frmMain = MakeMain(strFolder), dlg As New frmTAG2Multi(frm)
            dlg.Show()
            ' The side bar link opens the picture page; the path given is an MP3, which is no
            ' image, and the add button is enabled by hand.
            FrmTAG2Tests.ClickItem(dlg.TAGV2ButtonItem6)
            dlg.txtPicPath.Text = Path.Combine(strFolder, "One.mp3")
            dlg.btnAddPicture.Enabled = True
            dlg.btnAddPicture.PerformClick()
            FrmTAG2Tests.ClickList(dlg.PicList)
            ' Clicking the list shows the added entry: the preview must stay empty and the add
            ' button stay enabled.
            Assert.Null(dlg.APICView.Image)
            Assert.True(dlg.btnAddPicture.Enabled)
        End Using
        Directory.Delete(strFolder, True)
    End Sub

    <Fact>
    Public Sub RemoveAllExistingCommentsFirstLeavesOnlyTheNewComment()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Using frm As frmMain = MakeMain(strFolder)
            ' With remove-comments on, 'old' is dropped from each file, leaving only that file's
            ' own new comment.
            MultiEdit(frm, True)
            Assert.Equal("One live", Comments(frm.MP3View.Items(0).Tag))
            Assert.Equal("Two live", Comments(frm.MP3View.Items(1).Tag))
        End Using
        Directory.Delete(strFolder, True)
    End Sub

End Class
