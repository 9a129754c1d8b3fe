Imports System.IO

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

#Region "  Form"

    ''' <summary>
    ''' Keeps the main form so that Multi2CB can read the selected rows of its MP3View and refresh
    ''' each row after writing.
    ''' </summary>
    Public Sub New(ByRef FormMain As frmMain)
        MyBase.New()
        InitializeComponent()
        MainForm = FormMain
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The designer's components container is released only on an explicit Dispose; the
            ' base form is disposed in either case.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The fields start empty: only what is checked or listed is written to the files.
    ''' </summary>
    Private Sub frmTAG2Multi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        main.LoadFormSettings(Me)
        ' The lists are filled before the first page is shown, so the combo boxes already hold
        ' their choices when the form appears.
        main.FillLists(cmbGenre, cmbCLanguage, cmbLLanguage, cmbArtist, cmbCDescriptor)
        AddToolTips()
        lblInfoStar.Text = objResources.ResStrings("Placeholders")
        ' Calls btnItem_Click with TAGV2ButtonItem1 as sender, as if that item had been clicked,
        ' so the form opens on that item's page.
        btnItem_Click(TAGV2ButtonItem1, e)
    End Sub

#End Region

#Region "  Helper"

    ''' <summary>
    ''' Runs once per selected row (the progress window's step). The file's tag before the run
    ''' goes into the progress window's List, only when something is written.
    ''' </summary>
    Private Sub Multi2CB(ByVal Index As Integer, ByVal Progress As frmProgress)
        ' Index counts within the main view's selection, so the selection must stay the same for
        ' the whole run; the row's Tag holds the file's MP3 object.
        Dim item As ListViewItem = MainForm.MP3View.SelectedItems(Index)
        Dim MP3 As MP3 = item.Tag
        Dim TAG As V2TAG = MP3.V2TAG
        ' The undo entry clones the tag here, before any SetText below, so it holds the file's
        ' state from before this run.
        Dim Undo As New V2UndoEntry(MP3)
        Dim vbooChange As Boolean = False
        Dim i As Integer

        ' Checkbox, field, frame: the checkbox sits beside its field.
        Dim Fields(,) As Object = {{CheckBox1, cmbArtist, "TPE1"}, {CheckBox2, txtTitle, "TIT2"}, {CheckBox3, txtAlbum, "TALB"}, _
            {CheckBox8, txtBPM, "TBPM"}, {CheckBox5, cmbMedia, "TMED"}, {CheckBox11, txtBand, "TPE2"}, {CheckBox12, txtConductor, "TPE3"}, _
            {CheckBox13, txtModified, "TPE4"}, {CheckBox14, txtComposer, "TCOM"}, {CheckBox17, txtLyWriter, "TEXT"}, _
            {CheckBox18, txtPublisher, "TPUB"}, {CheckBox19, txtEncoded, "TENC"}, {CheckBox40, txtCopyright, "TCOP"}, _
            {CheckBox15, txtContent, "TIT1"}, {CheckBox16, txtSubTitle, "TIT3"}, {CheckBox20, txtOAlbum, "TOAL"}, _
            {CheckBox21, txtOFilename, "TOFN"}, {CheckBox22, txtOLyWriter, "TOLY"}, {CheckBox23, txtOArtist, "TOPE"}, _
            {CheckBox24, txtOOwner, "TOWN"}, {CheckBox25, txtCopyInfURL, "WCOP"}, {CheckBox26, txtAudioFileURL, "WOAF"}, _
            {CheckBox27, txtArtistURL, "WOAR"}, {CheckBox28, txtAudioSRCURL, "WOAS"}, {CheckBox29, txtINetRadioURL, "WORS"}, _
            {CheckBox30, txtPayURL, "WPAY"}, {CheckBox31, txtPubURL, "WPUB"}, {CheckBox32, txtCOMMInfURL, "WCOM"}, _
            {CheckBox43, txtSortArtist, "TSOP"}, {CheckBox42, txtSortAlbum, "TSOA"}, {CheckBox41, txtSortTitle, "TSOT"}}
        ' The last three (sort names) exist in Ver. 2.4 only.
        For i = 0 To Fields.GetUpperBound(0)
            ' Fields has 31 rows, so the upper bound is 30 and i < 28 passes rows 0 to 27. The
            ' sort rows 28 to 30 are written only when the tag is version 4. A checked but empty
            ' field still calls SetText, with an empty string.
            If Fields(i, 0).Checked And (i < Fields.GetUpperBound(0) - 2 Or TAG.TAGVersion = 4) Then
                ' The field text goes through CheckReplace with this file's own tag, so each file
                ' can get a different value from the same field.
                TAG.SetText(Fields(i, 2), CheckReplace(TAG, Fields(i, 1).Text))
                vbooChange = True
            End If
        Next

        ' Ver. 2.3 keeps the year only.
        If CheckBox4.Checked Then
            ' For version 3, only the first four characters are written, so 2004-05-12 gives TYER
            ' 2004. Version 4 writes the whole text to TDRC.
            If TAG.TAGVersion = 3 Then TAG.SetText("TYER", Microsoft.VisualBasic.Left(txtYear.Text, 4)) Else TAG.SetText("TDRC", txtYear.Text)
            vbooChange = True
        End If
        If CheckBox39.Checked Then
            If TAG.TAGVersion = 3 Then TAG.SetText("TORY", Microsoft.VisualBasic.Left(txtTORY.Text, 4)) Else TAG.SetText("TDOR", txtTORY.Text)
            vbooChange = True
        End If
        If CheckBox6.Checked Then
            Dim vstrTrack As String = txtTrack1.Text
            ' The track is padded to txtDigits places, so 7 with 2 digits gives 07, and with a
            ' total of 12 it becomes 07/12. An empty track is not padded, so only /12 is written.
            If vstrTrack <> "" Then vstrTrack = vstrTrack.PadLeft(CInt(txtDigits.Value), "0"c)
            If txtTrack2.Text <> "" Then vstrTrack &= "/" & txtTrack2.Text
            TAG.SetText("TRCK", vstrTrack)
            vbooChange = True
        End If
        If CheckBox7.Checked Then
            ' Disc 1 of 2 gives 1/2. With no total, only the first number is written.
            TAG.SetText("TPOS", txtPOS1.Text & IIf(txtPOS2.Text <> "", "/" & txtPOS2.Text, ""))
            vbooChange = True
        End If
        If chkTLEN.Checked Then
            ' TLEN comes from each file's own duration in milliseconds, not from a field, so every
            ' file gets its own length.
            TAG.SetText("TLEN", MP3.DurationMS.ToString)
            vbooChange = True
        End If
        If CheckBox9.Checked Then
            ' With an empty GenreList the array has no elements and Join gives an empty string.
            ' Several genres are joined with a null character between them.
            Dim Genres(GenreList.Items.Count - 1) As Object
            GenreList.Items.CopyTo(Genres, 0)
            TAG.SetText("TCON", Join(Genres, ControlChars.NullChar))
            vbooChange = True
        End If
        If CheckBox44.Checked Then
            ' Version 3 stores the involved people as IPLS, any other version as TIPL. Both are
            ' built from the TIPLList rows by ListPairs.
            TAG.SetText(IIf(TAG.TAGVersion = 3, "IPLS", "TIPL"), CheckReplace(TAG, ListPairs(TIPLList)))
            vbooChange = True
        End If
        ' TMCL is written only to version 4 tags; version 3 files are left without it.
        If CheckBox45.Checked And TAG.TAGVersion = 4 Then
            TAG.SetText("TMCL", CheckReplace(TAG, ListPairs(TMCLList)))
            vbooChange = True
        End If

        ' List, its 'Remove all existing ... first' checkbox, frame: each file gets its own copy
        ' of every checked row's frame.
        Dim Lists(,) As Object = {{CommentList, CheckBox10, "COMM"}, {LyricsList, CheckBox35, "USLT"}, {PicList, CheckBox34, "APIC"}, _
            {RatingList, CheckBox33, "POPM"}, {TXXXList, CheckBox36, "TXXX"}, {WXXXList, CheckBox37, "WXXX"}}
        ' Each list's frames are removed before its checked rows are added, so the new rows are
        ' not removed with the old ones.
        For i = 0 To Lists.GetUpperBound(0)
            If Lists(i, 1).Checked Then
                TAG.RemoveFrames(Lists(i, 2))
                vbooChange = True
            End If
            For Each ListItem As ListViewItem In Lists(i, 0).CheckedItems
                ' Each row's frame is copied before it is changed for this file. Without the copy,
                ' the relative path or replaced content of one file would stay in the list row and
                ' reach the next file.
                Dim Frame As Object = DeepCopy(ListItem.Tag)
                Select Case Lists(i, 2)
                    Case "APIC"
                        ' A bold row is a path relative to each file's folder.
                        If ListItem.Font.Bold Then Frame.Path = main.GetRelativePath(MP3.FI.DirectoryName, Frame.Path)
                    ' A rating frame has no text content, so it is added unchanged.
                    Case "POPM"
                    Case Else
                        ' COMM, USLT, TXXX and WXXX frames have their Content passed through
                        ' CheckReplace with this file's tag.
                        Frame.Content = CheckReplace(TAG, Frame.Content)
                End Select
                TAG.AddFrame(Frame)
                vbooChange = True
            Next
        Next

        If chkRemoveAllNOT.Checked Then
            ' The loop runs over a snapshot array, so removing frames does not disturb the
            ' enumeration of TAG.Frames.
            For Each Frame As Object In TAG.Frames.ToArray
                If TypeOf Frame Is V2BinFrame Then TAG.RemoveFrame(Frame)
            Next
            vbooChange = True
        End If

        ' If no checkbox applied, the file is left untouched: it gets no undo entry, no Changed
        ' flag and no row refresh.
        If vbooChange Then
            Progress.List.Add(Undo)
            TAG.Changed = True
            MP3.Changed = True
            MainForm.UpdateListItem(item, False)
        End If
    End Sub


    ''' <summary>
    ''' Sets the mask for Format (0 = year, 1 = year-month, 2 = full date) and pads the date from a
    ''' template of the current year; vbooCheck also mends month and day and clears a zero year.
    ''' </summary>
    Private Sub FormatDate(ByVal txtDate As AMS.TextBox.MaskedTextBox, ByVal Format As Integer, ByVal vbooCheck As Boolean)
        ' The new mask is set first; the padding and checks then work on the text as it stands
        ' under that mask.
        Select Case Format
            Case 0
                txtDate.Mask = "####"
                ' The original release year is padded on the right, so 19 becomes 1900.
                If vbooCheck And txtDate Is txtTORY And txtDate.Text.Length < 4 Then txtDate.Text = txtDate.Text.PadRight(4, "0")
            Case 1
                txtDate.Mask = "####-##"
                ' The text is completed from a template of the current year plus -01, starting at
                ' the text's length. So 1998 gives 1998-01, and an empty field gives the current
                ' year with -01.
                If txtDate.Text.Length < 7 Then txtDate.Text &= (System.DateTime.Now.Year.ToString() & "-01").Substring(txtDate.Text.Length)
                ' Substring(5, 2) relies on the padding above having made the text at least 7
                ' characters long. A month of 13 or 00 is set to 01, so 1998-13 becomes 1998-01.
                If vbooCheck AndAlso (Val(txtDate.Text.Substring(5, 2)) > 12 Or Val(txtDate.Text.Substring(5, 2)) < 1) Then
                    txtDate.Text = txtDate.Text.Substring(0, 4) & "-01"
                End If
            Case 2
                txtDate.Mask = "####-##-##"
                ' 1998-05 has length 7, so it gets the template's last three characters, -01, and
                ' becomes 1998-05-01.
                If txtDate.Text.Length < 10 Then txtDate.Text &= (System.DateTime.Now.Year.ToString() & "-01-01").Substring(txtDate.Text.Length)
                If vbooCheck AndAlso (Val(txtDate.Text.Substring(5, 2)) > 12 Or Val(txtDate.Text.Substring(5, 2)) < 1) Then
                    txtDate.Text = txtDate.Text.Substring(0, 4) & "-01" & txtDate.Text.Substring(7)
                End If
                ' The day is checked against 1 to 31 for every month, so 1998-02-30 is kept and
                ' 1998-02-45 becomes 1998-02-01.
                If vbooCheck AndAlso (Val(txtDate.Text.Substring(8, 2)) > 31 Or Val(txtDate.Text.Substring(8, 2)) < 1) Then
                    txtDate.Text = txtDate.Text.Substring(0, 7) & "-01"
                End If
        End Select
        If vbooCheck Then
            ' Padding to four characters lets Substring(0, 4) below run on short text, for example
            ' 7 becomes 0007.
            If txtDate.Text.Length < 4 Then txtDate.Text = txtDate.Text.PadLeft(4, "0")
            ' A year of zero clears the whole field, so 0000-05 becomes empty and nothing invalid
            ' is written.
            If Val(txtDate.Text.Substring(0, 4)) <= 0 Then txtDate.Text = ""
        End If
    End Sub

#End Region

#Region "  Felder"

    Private Sub YearFormat_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles YearFormat.Scroll
        ' Scrolling only changes the mask and completes the text without checks; the month, day
        ' and year are mended when the field is left.
        FormatDate(txtYear, YearFormat.Value, False)
    End Sub

    Private Sub TORYFormat_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TORYFormat.Scroll
        FormatDate(txtTORY, TORYFormat.Value, False)
    End Sub

    Private Sub Select_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtRatingRating.Leave, txtRatingCounter.Leave, txtYear.Leave, txtTORY.Leave, TXXXList.Leave, _
    WXXXList.Leave, cmbArtist.Leave, cmbCDescriptor.Leave, cmbGenre.Leave, txtArtistURL.Leave, txtAudioFileURL.Leave, _
    txtAudioSRCURL.Leave, txtBPM.Leave, txtBand.Leave, txtCOMMInfURL.Leave, txtComposer.Leave, txtConductor.Leave, _
    txtContent.Leave, txtCopyInfURL.Leave, txtCopyright.Leave, txtEncoded.Leave, txtINetRadioURL.Leave, _
    txtInvFunction.Leave, txtInvPerson.Leave, txtLyWriter.Leave, txtModified.Leave, txtMusicianInst.Leave, _
    txtMusicianName.Leave, txtOAlbum.Leave, txtOArtist.Leave, txtOFilename.Leave, txtOLyWriter.Leave, _
    txtOOwner.Leave, txtPOS1.Leave, txtPOS2.Leave, txtPayURL.Leave, txtPubURL.Leave, txtPublisher.Leave, _
    txtRatingUser.Leave, txtSortAlbum.Leave, txtSortArtist.Leave, txtSortTitle.Leave, txtSubTitle.Leave, _
    txtTXXXContent.Leave, txtTXXXDesc.Leave, txtTrack1.Leave, txtTrack2.Leave, txtWXXXContent.Leave, txtWXXXDesc.Leave
        ' Rating and play counter fields are never left empty; an empty value becomes 0.
        If (sender Is txtRatingCounter) Or (sender Is txtRatingRating) Then
            ' Rating and counter are read with FieldValue when a row is added, and an empty box
            ' would give them no number.
            If sender.Text = "" Then sender.Text = "0"
        End If
        ' Checking happens on Leave with the current format, so the value shown is the value that
        ' Multi2CB writes.
        If sender Is txtYear Then FormatDate(txtYear, YearFormat.Value, True)
        If sender Is txtTORY Then FormatDate(txtTORY, TORYFormat.Value, True)
    End Sub

    Private Sub Select_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles cmbMedia.Enter, txtComment.Enter, cmbCLanguage.Enter, txtAlbum.Enter, _
    txtTitle.Enter, txtLDescriptor.Enter, cmbLLanguage.Enter, cmbPicType.Enter, txtPicPath.Enter, _
    txtPDescriptor.Enter, txtBand.Enter, txtComposer.Enter, txtModified.Enter, txtConductor.Enter, _
    txtContent.Enter, txtSubTitle.Enter, txtOArtist.Enter, txtOAlbum.Enter, txtOLyWriter.Enter, _
    txtOFilename.Enter, txtOOwner.Enter, txtPayURL.Enter, txtINetRadioURL.Enter, txtAudioSRCURL.Enter, _
    txtCopyInfURL.Enter, txtArtistURL.Enter, txtAudioFileURL.Enter, txtCOMMInfURL.Enter, txtPubURL.Enter, _
    txtRatingUser.Enter, txtRatingRating.Enter, txtRatingCounter.Enter, txtWXXXContent.Enter, txtWXXXDesc.Enter, _
    txtTXXXContent.Enter, txtTXXXDesc.Enter, cmbGenre.Enter, cmbArtist.Enter, txtSortArtist.Enter, _
    txtSortTitle.Enter, txtSortAlbum.Enter, txtLyWriter.Enter, txtEncoded.Enter, txtPublisher.Enter, _
    txtCopyright.Enter, txtInvPerson.Enter, txtInvFunction.Enter, txtMusicianName.Enter, txtMusicianInst.Enter, _
    txtBPM.Enter, txtYear.Enter, txtTORY.Enter, cmbCDescriptor.Enter, txtTrack1.Enter, txtTrack2.Enter, _
    txtPOS1.Enter, txtPOS2.Enter
        ' Selecting the whole text on entry means the first key typed replaces the old value.
        sender.Select(0, sender.Text.Length)
    End Sub

#End Region

#Region "  Listen"

    ''' <summary>
    ''' The Add buttons put a new row from the fields, or replace the row with the same key.
    ''' </summary>
    Private Sub btnAddComment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddComment.Click
        ' The descriptor may be empty, but content and language may not. The key is descriptor and
        ' language together, so comments that differ only in language stay separate rows.
        If txtComment.Text = "" Or cmbCLanguage.Text = "" Then Exit Sub
        Dim V2LDC As New V2LDCFrame("COMM")
        V2LDC.Descriptor = cmbCDescriptor.Text
        V2LDC.Language = cmbCLanguage.Text
        V2LDC.Content = txtComment.Text
        PutRow(CommentList, FindRow(CommentList, V2LDC.Descriptor, V2LDC.Language), V2LDC, V2LDC.Descriptor, V2LDC.Content, V2LDC.Language)
    End Sub

    Private Sub CommentList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommentList.Click
        If Not CommentList.FocusedItem Is Nothing Then
            cmbCDescriptor.Text = CommentList.FocusedItem.Text
            ' The column order follows the PutRow arguments above: descriptor, content, language.
            ' FindStringExact gives -1 for an unknown language, which clears the selection.
            txtComment.Text = CommentList.FocusedItem.SubItems.Item(1).Text
            cmbCLanguage.SelectedIndex = cmbCLanguage.FindStringExact(CommentList.FocusedItem.SubItems.Item(2).Text)
        End If
    End Sub

    Private Sub btnAddLyrics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddLyrics.Click
        If txtLyrics.Text = "" Or cmbLLanguage.Text = "" Then Exit Sub
        Dim V2LDC As New V2LDCFrame("USLT")
        V2LDC.Descriptor = txtLDescriptor.Text
        V2LDC.Language = cmbLLanguage.Text
        V2LDC.Content = txtLyrics.Text
        PutRow(LyricsList, FindRow(LyricsList, V2LDC.Descriptor, V2LDC.Language), V2LDC, V2LDC.Descriptor, V2LDC.Content, V2LDC.Language)
    End Sub

    Private Sub LyricsList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LyricsList.Click
        If Not LyricsList.FocusedItem Is Nothing Then
            txtLDescriptor.Text = LyricsList.FocusedItem.Text
            txtLyrics.Text = LyricsList.FocusedItem.SubItems.Item(1).Text
            cmbLLanguage.SelectedIndex = cmbLLanguage.FindStringExact(LyricsList.FocusedItem.SubItems.Item(2).Text)
        End If
    End Sub

    Private Sub btnLyricsFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLyricsFile.Click
        ' The lyrics file is loaded into txtLyrics only; a row is made when Add is pressed.
        main.LoadLyricsFile(OpenFileDialog, txtLyrics)
    End Sub

    ''' <summary>
    ''' The row keeps the full path; a relative path (bold row) is made per file when saving. The
    ''' focused row is replaced when it holds the same picture.
    ''' </summary>
    Private Sub btnAddPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddPicture.Click
        If txtPicPath.Text = "" Then Exit Sub
        Dim V2APIC As New V2APICFrame("APIC")
        Dim vintIndex As Integer = -1
        V2APIC.Descriptor = txtPDescriptor.Text
        ' With no picture type chosen, SelectedIndex is -1 and type 0 is used.
        V2APIC.PictureType = CByte(Math.Max(cmbPicType.SelectedIndex, 0))
        V2APIC.Path = txtPicPath.Text
        V2APIC.Include = chkPicInclude.Checked
        ' A new row is added unless the focused row has the same path, in which case that row is
        ' replaced (index -1 means add).
        If Not PicList.FocusedItem Is Nothing AndAlso PicList.FocusedItem.SubItems(2).Text = V2APIC.Path Then vintIndex = PicList.FocusedItem.Index
        ' The row shows the type's name from cmbPicType, while the frame keeps the type's number.
        Dim item As ListViewItem = PutRow(PicList, vintIndex, V2APIC, V2APIC.Descriptor, cmbPicType.Items(V2APIC.PictureType), V2APIC.Path, V2APIC.Include.ToString)
        ' The bold font is the only mark of a relative path; Multi2CB reads it per file.
        If chkPicRelativPath.Checked Then item.Font = New Font(PicList.Font, FontStyle.Bold)
        ' The new row is focused, so pressing Add again with the same path replaces it instead of
        ' adding a copy.
        item.Focused = True
    End Sub

    Private Sub btnGetPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPic.Click
        OpenFileDialog.Filter = PictureFilter
        OpenFileDialog.FilterIndex = 1
        Try
            APICView.Image = Nothing
            ' The previous picture's stream is closed only now, after the image that reads from it
            ' has been removed from the view. The Try ignores the case where no stream has been
            ' opened yet.
            PicFStream.Close()
        Catch ex As Exception
        End Try
        Try
            APICView.Image = Nothing
            PicMStream.Close()
        Catch ex As Exception
        End Try
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                ' The stream stays open in PicFStream because an Image made with Image.FromStream
                ' needs its stream for as long as the image is used.
                PicFStream = CType(OpenFileDialog.OpenFile(), FileStream)
                APICView.Image = Image.FromStream(PicFStream)
                txtPicPath.Text = Path.GetFullPath(OpenFileDialog.FileName)
                chkPicInclude.Enabled = True
                ' Each newly picked picture starts out not included.
                chkPicInclude.Checked = False
                btnAddPicture.Enabled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Including the picture and using a relative path exclude each other.
    ''' </summary>
    Private Sub chkPicInclude_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPicInclude.CheckedChanged
        ' Clearing the other box raises its handler with Checked False, which does nothing, so the
        ' two handlers cannot loop.
        If chkPicInclude.Checked = True Then chkPicRelativPath.Checked = False
    End Sub

    Private Sub chkPicRelativPath_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPicRelativPath.CheckedChanged
        If chkPicRelativPath.Checked = True Then chkPicInclude.Checked = False
    End Sub

    Private Sub btnAddRating_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddRating.Click
        If txtRatingUser.Text = "" Then Exit Sub
        Dim V2POPM As New V2POPMFrame("POPM")
        V2POPM.User = txtRatingUser.Text
        ' CByte throws OverflowException for a value above 255, and no row is added then.
        V2POPM.Rating = CByte(FieldValue(txtRatingRating))
        V2POPM.Counter = CLng(FieldValue(txtRatingCounter))
        ' Ratings are keyed by user alone, so adding again for the same user replaces that row.
        PutRow(RatingList, FindRow(RatingList, V2POPM.User), V2POPM, V2POPM.User, V2POPM.Rating.ToString, V2POPM.Counter.ToString)
    End Sub

    Private Sub btnAddTXXX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddTXXX.Click
        If txtTXXXDesc.Text = "" Or txtTXXXContent.Text = "" Then Exit Sub
        Dim V2TXXX As New V2TXXXFrame("TXXX")
        V2TXXX.Descriptor = txtTXXXDesc.Text
        V2TXXX.Content = txtTXXXContent.Text
        PutRow(TXXXList, FindRow(TXXXList, V2TXXX.Descriptor), V2TXXX, V2TXXX.Descriptor, V2TXXX.Content)
    End Sub

    Private Sub btnAddWXXX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddWXXX.Click
        If txtWXXXDesc.Text = "" Or txtWXXXContent.Text = "" Then Exit Sub
        ' The URL frame uses the same frame class as TXXX, with WXXX as its identifier.
        Dim V2WXXX As New V2TXXXFrame("WXXX")
        V2WXXX.Descriptor = txtWXXXDesc.Text
        V2WXXX.Content = txtWXXXContent.Text
        PutRow(WXXXList, FindRow(WXXXList, V2WXXX.Descriptor), V2WXXX, V2WXXX.Descriptor, V2WXXX.Content)
    End Sub

    Private Sub btnAddInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddInv.Click
        If txtInvFunction.Text = "" Or txtInvPerson.Text = "" Then Exit Sub
        ' Involved-people rows carry no frame object, only function and person; ListPairs turns
        ' them into text when writing. The function is the key.
        PutRow(TIPLList, FindRow(TIPLList, txtInvFunction.Text), Nothing, txtInvFunction.Text, txtInvPerson.Text)
    End Sub

    Private Sub btnAddMusician_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddMusician.Click
        If txtMusicianInst.Text = "" Or txtMusicianName.Text = "" Then Exit Sub
        ' The instrument is the key, so a second name for the same instrument replaces the first.
        PutRow(TMCLList, FindRow(TMCLList, txtMusicianInst.Text), Nothing, txtMusicianInst.Text, txtMusicianName.Text)
    End Sub



#End Region

End Class

''' <summary>
''' One file of an undo step in UNDOList: Undo puts back the tag and the changed flag it had.
''' </summary>
Public Class V2UndoEntry
    ''' <summary>
    ''' The file whose tag is restored by Undo.
    ''' </summary>
    Private MP3 As MP3
    Private V2TAG As V2TAG
    Private Changed As Boolean

    Public Sub New(ByVal MP3 As MP3)
        Me.MP3 = MP3
        ' The clone keeps the snapshot apart from the live tag, which Multi2CB goes on changing
        ' after this constructor returns.
        V2TAG = MP3.V2TAG.Clone
        ' The changed flag from before the run is kept, so undoing changes to a file that was not
        ' yet changed marks it as unchanged again.
        Changed = MP3.Changed
    End Sub

    Public Sub Undo()
        ' The file gets the snapshot object itself back, in place of the tag that was edited.
        MP3.V2TAG = V2TAG
        MP3.Changed = Changed
    End Sub
End Class
