Imports ID3_TagIT.Declarations
Imports System.Text.RegularExpressions

Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form

#Region "Fill and Save"
    ''' <summary>
    ''' The frames that one field each shows, in the order of TextFields. The sort
    ''' names come last: Ver. 2.4 only.
    ''' </summary>
    Private astrTextFIDs() As String = {"TPE1", "TIT2", "TALB", "TBPM", "TMED", "TLEN", "TPE2", "TPE3", "TPE4", "TIT1", "TIT3", "TCOM", "TEXT", "TPUB", "TENC", "TCOP", "TOAL", "TOFN", "TOPE", "TOLY", "TOWN", "WCOM", "WCOP", "WOAF", "WOAR", "WOAS", "WORS", "WPAY", "WPUB", "TSOP", "TSOT", "TSOA"}

    ''' <summary>
    ''' The array is rebuilt on each call, and its order must match astrTextFIDs exactly, because
    ''' FillForm and SaveToTAG pair field i with frame ID i. A new frame needs its control at the
    ''' same position in both lists.
    ''' </summary>
    Private Function TextFields() As Control()
        Return New Control() {cmbArtist, txtTitle, txtAlbum, txtBPM, cmbMedia, txtTLEN, txtBand, txtConductor, txtModified, txtContent, txtSubTitle, txtComposer, txtLyWriter, txtPublisher, txtEncoded, txtCopyright, txtOAlbum, txtOFilename, txtOArtist, txtOLyWriter, txtOOwner, txtCOMMInfURL, txtCopyInfURL, txtAudioFileURL, txtArtistURL, txtAudioSRCURL, txtINetRadioURL, txtPayURL, txtPubURL, txtSortArtist, txtSortTitle, txtSortAlbum}
    End Function

    Private Sub frmTAG2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form edits whichever song has focus in the main list, and that item's Tag must hold
        ' an MP3. SaveToTAG later refreshes the same focused item.
        MP3 = CType(MainForm.MP3View.FocusedItem.Tag, MP3)
        main.LoadFormSettings(Me)
        ' The combo boxes get their items here, before FillForm sets their text.
        main.FillLists(cmbGenre, cmbCLanguage, cmbLLanguage, cmbArtist, cmbCDescriptor)

        ' "label: format"; btnGet_Click reads the part after the colon.
        cmbFormat.Items.AddRange(New Object() {"Artist - Title: <A> - <T>", "Track - Artist - Title: <K> - <A> - <T>", "Track. Artist - Title: <K>. <A> - <T>", "Artist - Album - Track - Title: <A> - <B> - <K> - <T>", "Artist\Album\Track - Title: <A>\<B>\<K> - <T>"})
        ' The stored setting is put in as text, so it need not match one of the listed items.
        cmbFormat.Text = objSettings.FT2Format
        TAGV2grpTransfer.SubItems.Add(cmbFormat)

        AddToolTips()
        AddColumnText()
        ' Calling the handler with the first button item opens on the first panel, as if it had
        ' been clicked.
        btnItem_Click(TAGV2ButtonItem1, e)
        FillForm()
    End Sub

    ''' <summary>
    ''' Every field and list from MP3.V2TAG; a list row's Tag is its frame. The removed lists and
    ''' moved flags start anew for each file.
    ''' </summary>
    Private Sub FillForm()
        Dim V2 As V2TAG = MP3.V2TAG
        Dim actlFields() As Control = TextFields()
        Dim astrParts() As String
        Dim alstGenres As ArrayList = StoredGenres()

        ' These lists and the moved flags are shared with the Add and Move handlers and read by
        ' SaveToTAG. Clearing them here keeps records from an earlier fill from removing frames of
        ' this tag.
        For Each alstRemoved As ArrayList In New ArrayList() {alstRemovedLDCFrames, alstRemovedAPICFrames, alstRemovedPOPMFrames, alstRemovedTXXXFrames, alstRemovedWXXXFrames}
            alstRemoved.Clear()
        Next
        vbooCommentMoved = False
        vbooLyricsMoved = False
        vbooRatingMoved = False

        txtSelected.Text = MP3.FI.FullName
        For i As Integer = 0 To astrTextFIDs.Length - 1
            ' A missing frame yields "", so every field is overwritten, including the sort names
            ' when the tag is version 3.
            actlFields(i).Text = FrameText(astrTextFIDs(i))
        Next
        ' "3/12" gives "3" and "12", "7" gives only "7", and an empty frame gives a single "".
        ' txtTrack2 is written only when a part follows the slash.
        astrParts = FrameText("TRCK").Split("/"c)
        txtTrack1.Text = astrParts(0)
        If astrParts.Length > 1 Then txtTrack2.Text = astrParts(1)
        astrParts = FrameText("TPOS").Split("/"c)
        txtPOS1.Text = astrParts(0)
        If astrParts.Length > 1 Then txtPOS2.Text = astrParts(1)
        ' Version 3 keeps the year, original year and involved people in TYER, TORY and IPLS.
        ' Every other version uses TDRC, TDOR and TIPL. TMCL is read for both.
        If V2.TAGVersion = 3 Then
            ShowDate(txtYear, YearFormat, FrameText("TYER"))
            ShowDate(txtTORY, TORYFormat, FrameText("TORY"))
            FillPairs(TIPLList, FrameText("IPLS"))
        Else
            ShowDate(txtYear, YearFormat, FrameText("TDRC"))
            ShowDate(txtTORY, TORYFormat, FrameText("TDOR"))
            FillPairs(TIPLList, FrameText("TIPL"))
        End If
        FillPairs(TMCLList, FrameText("TMCL"))
        ' SaveToTAG compares the fields against the same StoredGenres result to decide whether
        ' TCON is written.
        If objSettings.SingleGC Then
            If alstGenres.Count > 0 Then cmbGenre.Text = alstGenres(0)
        Else
            GenreList.Items.AddRange(alstGenres.ToArray)
        End If

        ' Frames are late bound, so FID, Descriptor and the rest are read at run time. Each frame
        ' becomes its row's Tag, which lets SaveToTAG tell rows already in the tag
        ' (V2.Frames.Contains) from new ones. Index -1 adds a new row.
        For Each Frame As Object In V2.Frames
            Select Case Frame.FID
                Case "COMM"
                    PutRow(CommentList, -1, Frame, Frame.Descriptor, Frame.Content, Frame.Language)
                Case "USLT"
                    PutRow(LyricsList, -1, Frame, Frame.Descriptor, Frame.Content, Frame.Language)
                Case "APIC"
                    PutPicture(-1, Frame)
                Case "POPM"
                    PutRow(RatingList, -1, Frame, Frame.User, Frame.Rating.ToString, Frame.Counter.ToString)
                Case "TXXX"
                    PutRow(TXXXList, -1, Frame, Frame.Descriptor, Frame.Content)
                Case "WXXX"
                    PutRow(WXXXList, -1, Frame, Frame.Descriptor, Frame.Content)
            End Select
            ' Any binary frame is listed here as well, whatever its ID. On save, unchecking its
            ' row removes the frame.
            If TypeOf Frame Is V2BinFrame Then
                ' The printable characters of the data stand for its content.
                Dim strContent As String = ""
                ' Latin1 turns each byte into one character, so the pattern drops exactly the C0
                ' controls, DEL and the C1 controls. For example, the bytes 00 41 0A 42 show as
                ' "AB".
                If Frame.BinaryData IsNot Nothing Then strContent = Regex.Replace(Latin1.GetString(Frame.BinaryData), "[\x00-\x1F\x7F-\x9F]", "")
                PutRow(NotSupportList, -1, Frame, Frame.FID, strContent)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The fields back into MP3.V2TAG for its version. Changed is set only where something differs.
    ''' </summary>
    Private Sub SaveToTAG()
        Dim V2 As V2TAG = MP3.V2TAG
        Dim booChanged As Boolean = False
        Dim actlFields() As Control = TextFields()
        Dim strTrack As String = txtTrack1.Text
        Dim aobjGenres(GenreList.Items.Count - 1) As Object
        Dim alstGenres As ArrayList = StoredGenres()
        Dim strGenre As String

        ' Sort-name frames are written only for version 4. Under version 3 they are not touched,
        ' so any that exist in the tag stay.
        For i As Integer = 0 To astrTextFIDs.Length - 1
            If V2.TAGVersion = 4 Or Not astrTextFIDs(i).StartsWith("TSO") Then SaveText(astrTextFIDs(i), actlFields(i).Text, booChanged)
        Next
        ' With txtDigits at 2, "7" becomes "07" and "123" stays "123". An empty number with a
        ' total of "12" is saved as "/12".
        If strTrack <> "" Then strTrack = strTrack.PadLeft(CInt(txtDigits.Value), "0"c)
        If txtTrack2.Text <> "" Then strTrack &= "/" & txtTrack2.Text
        SaveText("TRCK", strTrack, booChanged)
        SaveText("TPOS", txtPOS1.Text & If(txtPOS2.Text <> "", "/" & txtPOS2.Text, ""), booChanged)
        If V2.TAGVersion = 3 Then
            ' Ver. 2.3 keeps the year only.
            SaveText("TYER", txtYear.Text.Substring(0, Math.Min(4, txtYear.Text.Length)), booChanged)
            SaveText("TORY", txtTORY.Text.Substring(0, Math.Min(4, txtTORY.Text.Length)), booChanged)
            ' TMCL is saved only in the version 4 branch.
            SaveText("IPLS", ListPairs(TIPLList), booChanged)
        Else
            SaveText("TDRC", txtYear.Text, booChanged)
            SaveText("TDOR", txtTORY.Text, booChanged)
            SaveText("TIPL", ListPairs(TIPLList), booChanged)
            SaveText("TMCL", ListPairs(TMCLList), booChanged)
        End If

        ' Genres as FillForm showed them keep their stored form ("(nn)", further genres).
        GenreList.Items.CopyTo(aobjGenres, 0)
        ' Example: the stored "(17)" is shown as its genre name. If the combo still shows that
        ' name, nothing is written and "(17)" plus any further genres stay. Any other text
        ' replaces the whole TCON frame with that one genre.
        strGenre = If(objSettings.SingleGC, cmbGenre.Text, Join(aobjGenres, ControlChars.NullChar))
        ' With SingleGC and no stored genre, the ElseIf compares against the join of an empty
        ' list, which is "". So an empty combo writes nothing, and "Rock" writes TCON.
        If objSettings.SingleGC And alstGenres.Count > 0 Then
            If strGenre <> CStr(alstGenres(0)) Then SaveText("TCON", strGenre, booChanged)
        ElseIf strGenre <> Join(alstGenres.ToArray, ControlChars.NullChar) Then
            SaveText("TCON", strGenre, booChanged)
        End If

        ' Removed and unchecked frames go; list frames not in the tag are added in list order, and
        ' a list whose order changed is written again as a whole.
        For Each alstRemoved As ArrayList In New ArrayList() {alstRemovedLDCFrames, alstRemovedAPICFrames, alstRemovedPOPMFrames, alstRemovedTXXXFrames, alstRemovedWXXXFrames}
            ' The Contains test makes a frame recorded twice, or one that never reached the tag,
            ' do nothing.
            For Each Frame As Object In alstRemoved
                If V2.Frames.Contains(Frame) Then V2.RemoveFrame(Frame) : booChanged = True
            Next
        Next
        For Each Item As ListViewItem In NotSupportList.Items
            If Not Item.Checked And V2.Frames.Contains(Item.Tag) Then V2.RemoveFrame(Item.Tag) : booChanged = True
        Next
        ' Runs after the removals. Pictures, TXXX and WXXX are never reordered, so they pass False
        ' and their new frames are only appended.
        WriteList(CommentList, "COMM", vbooCommentMoved, booChanged)
        WriteList(LyricsList, "USLT", vbooLyricsMoved, booChanged)
        WriteList(PicList, "APIC", False, booChanged)
        WriteList(RatingList, "POPM", vbooRatingMoved, booChanged)
        WriteList(TXXXList, "TXXX", False, booChanged)
        WriteList(WXXXList, "WXXX", False, booChanged)

        ' Changed is only ever set here, never cleared, so a tag already marked changed stays
        ' marked.
        If booChanged Then
            V2.Changed = True
            MP3.Changed = True
        End If
        MainForm.UpdateListItem(MainForm.MP3View.FocusedItem, False)
    End Sub

    Private Function FrameText(ByVal FID As String) As String
        ' A missing frame and an empty one both give "", so callers cannot tell them apart.
        If MP3.V2TAG.FrameExists(FID) Then Return MP3.V2TAG.GetFrame(FID).Content
        Return ""
    End Function

    ''' <summary>
    ''' Sets the text or URL frame when the field differs; an empty field removes it.
    ''' </summary>
    Private Sub SaveText(ByVal FID As String, ByVal Value As String, ByRef Changed As Boolean)
        ' Comparing first keeps unchanged fields from marking the tag as changed.
        If FrameText(FID) <> Value Then
            MP3.V2TAG.SetText(FID, Value)
            Changed = True
        End If
    End Sub

    Private Sub WriteList(ByVal List As ListView, ByVal FID As String, ByVal Moved As Boolean, ByRef Changed As Boolean)
        ' When the list was reordered, every frame with this ID leaves the tag. None of the rows
        ' then passes the Contains test, so all are added again in list order and Changed is set.
        If Moved Then MP3.V2TAG.RemoveFrames(FID)
        For Each Item As ListViewItem In List.Items
            ' Rows are matched to frames by reference through their Tag. A frame already in the
            ' tag is not added twice.
            If Not MP3.V2TAG.Frames.Contains(Item.Tag) Then
                MP3.V2TAG.AddFrame(Item.Tag)
                Changed = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' The TCON genres (separated by NUL) as shown: "(nn)" is an ID3v1 genre number.
    ''' </summary>
    Private Function StoredGenres() As ArrayList
        Dim alstGenres As New ArrayList
        ' "Rock\0\0Pop" gives two genres because empty parts are dropped. An absent TCON gives an
        ' empty list.
        For Each strStored As String In FrameText("TCON").Split(ControlChars.NullChar)
            Dim strGenre As String = strStored
            ' "(17)" becomes GenreNames(17) when 17 is within the table. "(999)" past its end, or
            ' "(1234)" with four digits, stays as literal text.
            If Regex.IsMatch(strGenre, "^\(\d{1,3}\)$") AndAlso CInt(strGenre.Trim("("c, ")"c)) < V1TAG.GenreNames.Length Then strGenre = V1TAG.GenreNames(CInt(strGenre.Trim("("c, ")"c)))
            If strGenre <> "" Then alstGenres.Add(strGenre)
        Next
        Return alstGenres
    End Function

    ''' <summary>
    ''' The mask and its scroll position follow the stored date: yyyy, yyyy-MM or yyyy-MM-dd.
    ''' </summary>
    Private Sub ShowDate(ByVal Box As AMS.TextBox.MaskedTextBox, ByVal Format As HScrollBar, ByVal strDate As String)
        ' "2004-05-06T10:00" selects 2, "2004-05" selects 1, and "2004" or "" selects 0. Then the
        ' text is cut to the mask length, so the first keeps "2004-05-06".
        If strDate.Length >= 10 Then
            Format.Value = 2
        ElseIf strDate.Length >= 7 Then
            Format.Value = 1
        Else
            Format.Value = 0
        End If
        Box.Mask = New String() {"####", "####-##", "####-##-##"}(Format.Value)
        Box.Text = strDate.Substring(0, Math.Min(strDate.Length, Box.Mask.Length))
    End Sub

    ''' <summary>
    ''' TIPL/IPLS/TMCL content "function\0name\0..." as rows (function or instrument, name).
    ''' </summary>
    Private Sub FillPairs(ByVal List As ListView, ByVal strContent As String)
        Dim astrValues() As String = strContent.Split(ControlChars.NullChar)
        ' The values are read in pairs: "Guitar\0Ann\0Drums" gives one row and drops the unpaired
        ' "Drums". An empty content is one "" and gives no rows. These rows have no frame as their
        ' Tag, because SaveToTAG writes the lists through ListPairs.
        For i As Integer = 0 To astrValues.Length - 2 Step 2
            PutRow(List, -1, Nothing, astrValues(i), astrValues(i + 1))
        Next
    End Sub



    ''' <summary>
    ''' A picture row as PicList_Click reads it: type text as in cmbPicType, "True"/"False", and
    ''' bold for a relative path.
    ''' </summary>
    Private Function PutPicture(ByVal Index As Integer, ByVal Frame As V2APICFrame) As ListViewItem
        ' A picture type past the last entry of cmbPicType shows the last entry. Include.ToString
        ' yields the "True" or "False" that PicList_Click reads back.
        Dim Item As ListViewItem = PutRow(PicList, Index, Frame, Frame.Descriptor, cmbPicType.Items(Math.Min(Frame.PictureType, cmbPicType.Items.Count - 1)), Frame.Path, Frame.Include.ToString)
        ' An empty path is not rooted either, so it is shown bold too.
        If Not IO.Path.IsPathRooted(Frame.Path) Then Item.Font = New System.Drawing.Font(PicList.Font, FontStyle.Bold)
        Return Item
    End Function


    ''' <summary>
    ''' Matches Parts against the end of the file's path without its extension ("\" in the format
    ''' is one folder level) and puts each value into its field. A path that doesn't fit changes
    ''' nothing.
    ''' </summary>
    Private Sub GetInfo(ByVal MP3 As MP3, ByVal Parts As ArrayList)
        Dim strPattern As String = ""
        Dim mtcName As Match
        Dim intGroup As Integer = 0

        For Each strPart As String In Parts
            If strPart.StartsWith("<") Then
                ' Each placeholder becomes a lazy group that cannot cross a folder separator. With
                ' the parts "<A>", " - ", "<T>", the name "C:\Music\Abba - Waterloo - Live.mp3"
                ' gives A = "Abba" and T = "Waterloo - Live".
                strPattern &= "([^\\/]+?)"
            Else
                ' Backslashes become "/" before escaping so that Regex.Escape does not double
                ' them. Each "/" then matches either separator.
                strPattern &= Regex.Escape(strPart.Replace("\", "/")).Replace("/", "[\\/]")
            End If
        Next
        ' The match is anchored at the end and must start at the path's start or after a
        ' separator, so a group never takes part of a folder name.
        mtcName = Regex.Match(MP3.FI.FullName.Substring(0, MP3.FI.FullName.Length - MP3.FI.Extension.Length), "(?:^|[\\/])" & strPattern & "$")
        If Not mtcName.Success Then Exit Sub

        For Each strPart As String In Parts
            If strPart.StartsWith("<") Then
                ' The nth placeholder reads group n. A placeholder that is not listed below still
                ' uses a group but sets no field.
                intGroup += 1
                Dim strValue As String = mtcName.Groups(intGroup).Value
                Select Case strPart
                    Case "<A>" : cmbArtist.Text = strValue
                    Case "<T>" : txtTitle.Text = strValue
                    Case "<B>" : txtAlbum.Text = strValue
                    ' The year goes through ShowDate, so the mask follows the length of the
                    ' matched text.
                    Case "<Y>" : ShowDate(txtYear, YearFormat, strValue)
                    Case "<K>" : txtTrack1.Text = strValue
                    Case "<k>" : txtTrack2.Text = strValue
                    Case "<P>" : txtPOS1.Text = strValue
                    Case "<p>" : txtPOS2.Text = strValue
                    Case "<C>" : txtComment.Text = strValue
                    Case "<G>"
                        If objSettings.SingleGC Then
                            cmbGenre.Text = strValue
                        ElseIf Not GenreList.Items.Contains(strValue) Then
                            GenreList.Items.Add(strValue)
                        End If
                    Case "<E>" : txtBPM.Text = strValue
                    Case "<U>" : txtContent.Text = strValue
                    Case "<S>" : txtSubTitle.Text = strValue
                    Case "<O>" : txtBand.Text = strValue
                    Case "<N>" : txtConductor.Text = strValue
                    Case "<M>" : txtModified.Text = strValue
                    Case "<R>" : txtComposer.Text = strValue
                End Select
            End If
        Next
    End Sub
#End Region

#Region "ManagedEvents"
    ''' <summary>
    ''' The Add buttons put a new row from the fields, or replace the row with the same key. The
    ''' replaced frame is recorded as removed, and the new one keeps the row's place.
    ''' </summary>
    Private Sub btnAddComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddComment.Click
        ' Or evaluates both tests, and either empty value makes the click do nothing. The
        ' descriptor may be empty.
        If txtComment.Text = "" Or cmbCLanguage.Text = "" Then Exit Sub
        Dim Frame As New V2LDCFrame("COMM")
        Frame.Descriptor = cmbCDescriptor.Text
        Frame.Language = cmbCLanguage.Text
        Frame.Content = txtComment.Text
        ' Comments are keyed by descriptor plus language. Setting the moved flag on a replacement
        ' makes WriteList rewrite all COMM frames in list order, so the new frame takes the old
        ' one's place in the tag rather than going to its end.
        Dim intIndex As Integer = FindRow(CommentList, Frame.Descriptor, Frame.Language)
        If intIndex >= 0 Then
            alstRemovedLDCFrames.Add(CommentList.Items(intIndex).Tag)
            vbooCommentMoved = True
        End If
        PutRow(CommentList, intIndex, Frame, Frame.Descriptor, Frame.Content, Frame.Language)
    End Sub
    Private Sub btnAddLyrics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLyrics.Click
        If txtLyrics.Text = "" Or cmbLLanguage.Text = "" Then Exit Sub
        Dim Frame As New V2LDCFrame("USLT")
        Frame.Descriptor = txtLDescriptor.Text
        Frame.Language = cmbLLanguage.Text
        Frame.Content = txtLyrics.Text
        Dim intIndex As Integer = FindRow(LyricsList, Frame.Descriptor, Frame.Language)
        If intIndex >= 0 Then
            alstRemovedLDCFrames.Add(LyricsList.Items(intIndex).Tag)
            vbooLyricsMoved = True
        End If
        PutRow(LyricsList, intIndex, Frame, Frame.Descriptor, Frame.Content, Frame.Language)
    End Sub
    Private Sub btnAddRating_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRating.Click
        If txtRatingUser.Text = "" Then Exit Sub
        Dim Frame As New V2POPMFrame("POPM")
        Frame.User = txtRatingUser.Text
        Frame.Rating = CByte(FieldValue(txtRatingRating))
        Frame.Counter = CLng(FieldValue(txtRatingCounter))
        ' Ratings are keyed by user alone, so a second entry for the same user replaces the first
        ' row.
        Dim intIndex As Integer = FindRow(RatingList, Frame.User)
        If intIndex >= 0 Then
            alstRemovedPOPMFrames.Add(RatingList.Items(intIndex).Tag)
            vbooRatingMoved = True
        End If
        PutRow(RatingList, intIndex, Frame, Frame.User, Frame.Rating.ToString, Frame.Counter.ToString)
    End Sub
    Private Sub btnAddTXXX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTXXX.Click
        If txtTXXXDesc.Text = "" Or txtTXXXContent.Text = "" Then Exit Sub
        Dim Frame As New V2TXXXFrame("TXXX")
        Frame.Descriptor = txtTXXXDesc.Text
        Frame.Content = txtTXXXContent.Text
        Dim intIndex As Integer = FindRow(TXXXList, Frame.Descriptor)
        ' No moved flag is set here: the row keeps its place, but the new frame is appended to the
        ' tag on save.
        If intIndex >= 0 Then alstRemovedTXXXFrames.Add(TXXXList.Items(intIndex).Tag)
        PutRow(TXXXList, intIndex, Frame, Frame.Descriptor, Frame.Content)
    End Sub
    Private Sub btnAddWXXX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddWXXX.Click
        If txtWXXXDesc.Text = "" Or txtWXXXContent.Text = "" Then Exit Sub
        Dim Frame As New V2TXXXFrame("WXXX")
        Frame.Descriptor = txtWXXXDesc.Text
        Frame.Content = txtWXXXContent.Text
        Dim intIndex As Integer = FindRow(WXXXList, Frame.Descriptor)
        If intIndex >= 0 Then alstRemovedWXXXFrames.Add(WXXXList.Items(intIndex).Tag)
        PutRow(WXXXList, intIndex, Frame, Frame.Descriptor, Frame.Content)
    End Sub
    Private Sub btnAddInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddInv.Click
        If txtInvFunction.Text = "" Or txtInvPerson.Text = "" Then Exit Sub
        ' Rows are keyed by function alone, so a second person with the same function replaces the
        ' first row.
        PutRow(TIPLList, FindRow(TIPLList, txtInvFunction.Text), Nothing, txtInvFunction.Text, txtInvPerson.Text)
    End Sub
    Private Sub btnAddMusician_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMusician.Click
        If txtMusicianInst.Text = "" Or txtMusicianName.Text = "" Then Exit Sub
        PutRow(TMCLList, FindRow(TMCLList, txtMusicianInst.Text), Nothing, txtMusicianInst.Text, txtMusicianName.Text)
    End Sub
    ''' <summary>
    ''' The picture at txtPicPath becomes a new frame: embedded when included, else a link to the
    ''' file. The focused row is updated when it holds the same picture.
    ''' </summary>
    Private Sub btnAddPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPicture.Click
        If txtPicPath.Text = "" Then Exit Sub
        Dim Frame As New V2APICFrame("APIC")
        Dim intIndex As Integer = -1
        Frame.Descriptor = txtPDescriptor.Text
        ' With nothing selected (-1), picture type 0 is used.
        Frame.PictureType = CByte(Math.Max(cmbPicType.SelectedIndex, 0))
        Frame.Path = txtPicPath.Text
        Frame.Include = chkPicInclude.Checked
        ' Both paths are resolved against the song's folder, so a relative and an absolute path to
        ' the same file match. Otherwise intIndex stays -1 and a new row is added, even if an
        ' unfocused row has the same path.
        If PicList.FocusedItem IsNot Nothing AndAlso IO.Path.GetFullPath(IO.Path.Combine(MP3.FI.DirectoryName, PicList.FocusedItem.SubItems(2).Text)) = IO.Path.GetFullPath(IO.Path.Combine(MP3.FI.DirectoryName, Frame.Path)) Then
            intIndex = PicList.FocusedItem.Index
            alstRemovedAPICFrames.Add(PicList.FocusedItem.Tag)
        End If
        ' Focusing the new row lets a following Add with the same path replace it.
        PutPicture(intIndex, Frame).Focused = True
    End Sub
    Private Sub CommentList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommentList.Click
        cmbCDescriptor.Text = CommentList.FocusedItem.Text
        txtComment.Text = CommentList.FocusedItem.SubItems(1).Text
        ' FindStringExact returns -1 for a language not in the list, which leaves no language
        ' selected.
        cmbCLanguage.SelectedIndex = cmbCLanguage.FindStringExact(CommentList.FocusedItem.SubItems(2).Text)
    End Sub
    Private Sub LyricsList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LyricsList.Click
        txtLDescriptor.Text = LyricsList.FocusedItem.Text
        txtLyrics.Text = LyricsList.FocusedItem.SubItems(1).Text
        cmbLLanguage.SelectedIndex = cmbLLanguage.FindStringExact(LyricsList.FocusedItem.SubItems(2).Text)
    End Sub
    Private Sub btnV1Comment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Comment.Click
        ' An empty version 1 comment leaves the field as it is.
        If MP3.V1TAG.Comment <> "" Then txtComment.Text = MP3.V1TAG.Comment
    End Sub
    ''' <summary>
    ''' Every Ver. 1 field into its Ver. 2 field, as the btnV1* buttons do one by one.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImport.Click
        ' Each handler runs in this order with the same sender. A later handler can overwrite what
        ' an earlier one set only if they share a field.
        btnV1Artist_Click(sender, e)
        btnV1Title_Click(sender, e)
        btnV1Album_Click(sender, e)
        btnV1Year_Click(sender, e)
        btnV1Track_Click(sender, e)
        btnV1Genre_Click(sender, e)
        btnV1Comment_Click(sender, e)
    End Sub
#End Region

End Class
