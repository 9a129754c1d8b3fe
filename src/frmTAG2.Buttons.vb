' Runs the clicks of a tag-editing form: it switches between detail panels, saves and steps
' through the files listed on the main form, swaps fields, and adds, removes and moves list
' entries. It also loads picture previews. When a comment, lyrics, picture, rating, TXXX or WXXX
' entry is removed, its Tag goes into a per-kind removal list. Moving an entry sets a matching
' flag. PicFStream and PicMStream back the preview image, so every handler that loads a picture or
' leaves the form first clears APICView.Image and then closes both streams.
Imports ID3_TagIT.Declarations
Imports System.IO
Imports SkySoftware.FolderView
Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form
#Region "Private Functions"
    ''' <summary>
    ''' Resets the editable fields, the entry lists and the preview to empty, with both rating
    ''' controls at 0. Prev and Next call it before FillForm so that values from the previous file
    ''' cannot stay in fields the next file leaves blank. The language combos, the picture type, the
    ''' relative-path box, the removal lists and the moved flags are not touched here.
    ''' </summary>
    Private Sub ClearForm()
        cmbArtist.Text = ""
        txtTitle.Text = ""
        txtAlbum.Text = ""
        txtTrack1.Text = ""
        txtTrack2.Text = ""
        txtPOS1.Text = ""
        txtPOS2.Text = ""
        txtBPM.Text = ""
        txtTLEN.Text = ""
        txtBand.Text = ""
        txtConductor.Text = ""
        txtModified.Text = ""
        txtContent.Text = ""
        txtSubTitle.Text = ""
        txtComposer.Text = ""
        txtSortArtist.Text = ""
        txtSortAlbum.Text = ""
        txtSortTitle.Text = ""
        txtLyWriter.Text = ""
        txtPublisher.Text = ""
        txtEncoded.Text = ""
        txtCopyright.Text = ""
        txtInvFunction.Text = ""
        txtInvPerson.Text = ""
        TIPLList.Items.Clear()
        txtMusicianInst.Text = ""
        txtMusicianName.Text = ""
        TMCLList.Items.Clear()
        txtOAlbum.Text = ""
        txtOFilename.Text = ""
        txtOArtist.Text = ""
        txtOLyWriter.Text = ""
        txtOOwner.Text = ""
        txtYear.Text = ""
        txtTORY.Text = ""
        cmbMedia.Text = ""
        cmbGenre.Text = ""
        GenreList.Items.Clear()
        cmbCDescriptor.Text = ""
        txtComment.Text = ""
        CommentList.Items.Clear()
        txtLDescriptor.Text = ""
        txtLyrics.Text = ""
        LyricsList.Items.Clear()
        txtPDescriptor.Text = ""
        txtPicPath.Text = ""
        chkPicInclude.Checked = False
        PicList.Items.Clear()
        APICView.Image = Nothing
        txtCOMMInfURL.Text = ""
        txtCopyInfURL.Text = ""
        txtAudioFileURL.Text = ""
        txtArtistURL.Text = ""
        txtAudioSRCURL.Text = ""
        txtINetRadioURL.Text = ""
        txtPayURL.Text = ""
        txtPubURL.Text = ""
        txtRatingUser.Text = ""
        txtRatingRating.Value = 0
        txtRatingCounter.Value = 0
        RatingList.Items.Clear()
        txtTXXXDesc.Text = ""
        txtTXXXContent.Text = ""
        TXXXList.Items.Clear()
        txtWXXXDesc.Text = ""
        txtWXXXContent.Text = ""
        WXXXList.Items.Clear()
        NotSupportList.Items.Clear()
    End Sub
#End Region
#Region "ManagedEvents"
    ''' <summary>
    ''' One handler serves all ten navigation buttons. It first hides and disables every panel so
    ''' that at most one stays active, then shows the panel matching the clicked button. sender is
    ''' late-bound, so sender.Text and sender.Name are resolved at run time.
    ''' </summary>
    Private Sub btnItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAGV2ButtonItem10.Click, TAGV2ButtonItem9.Click, TAGV2ButtonItem8.Click, TAGV2ButtonItem7.Click, TAGV2ButtonItem6.Click, TAGV2ButtonItem5.Click, TAGV2ButtonItem4.Click, TAGV2ButtonItem3.Click, TAGV2ButtonItem2.Click, TAGV2ButtonItem1.Click
        TopPanel.Text = sender.Text
        Me.panMain.Visible = False
        Me.panDetail.Visible = False
        Me.panOriginal.Visible = False
        Me.panWeb.Visible = False
        Me.panRating.Visible = False
        Me.panPic.Visible = False
        Me.panLyrics.Visible = False
        Me.panNot.Visible = False
        Me.panInvolved.Visible = False
        Me.panUser.Visible = False
        Me.panMain.Enabled = False
        Me.panDetail.Enabled = False
        Me.panOriginal.Enabled = False
        Me.panWeb.Enabled = False
        Me.panRating.Enabled = False
        Me.panPic.Enabled = False
        Me.panLyrics.Enabled = False
        Me.panNot.Enabled = False
        Me.panInvolved.Enabled = False
        Me.panUser.Enabled = False

        ' The match is on the control's Name string, so a button whose name is not listed leaves
        ' every panel hidden.
        Select Case sender.Name
            Case "TAGV2ButtonItem1"
                Me.panMain.Visible = True
                Me.panMain.Enabled = True
                ' Fill docking lets the one shown panel take the whole content area left by the
                ' other docked controls.
                Me.panMain.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem2"
                Me.panDetail.Visible = True
                Me.panDetail.Enabled = True
                Me.panDetail.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem3"
                Me.panOriginal.Visible = True
                Me.panOriginal.Enabled = True
                Me.panOriginal.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem4"
                Me.panInvolved.Visible = True
                Me.panInvolved.Enabled = True
                Me.panInvolved.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem5"
                Me.panWeb.Visible = True
                Me.panWeb.Enabled = True
                Me.panWeb.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem6"
                Me.panPic.Visible = True
                Me.panPic.Enabled = True
                Me.panPic.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem7"
                Me.panLyrics.Visible = True
                Me.panLyrics.Enabled = True
                Me.panLyrics.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem8"
                Me.panRating.Visible = True
                Me.panRating.Enabled = True
                Me.panRating.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem9"
                Me.panUser.Visible = True
                Me.panUser.Enabled = True
                Me.panUser.Dock = DockStyle.Fill
            Case "TAGV2ButtonItem10"
                Me.panNot.Visible = True
                Me.panNot.Enabled = True
                Me.panNot.Dock = DockStyle.Fill
        End Select

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The image is dropped before its stream is closed because an image made by
        ' Image.FromStream needs its stream open for as long as it lives. A stream that was never
        ' opened is Nothing, and the resulting exception is swallowed.
        Try
            APICView.Image = Nothing
            PicFStream.Close()
        Catch ex As Exception

        End Try
        Try
            APICView.Image = Nothing
            PicMStream.Close()
        Catch ex As Exception

        End Try
        main.SaveFormSettings(Me)

        objSettings.FT2Format = cmbFormat.Text
        ' The index is stored, not the text, so it is -1 when no language is selected.
        objSettings.V2Language = cmbCLanguage.SelectedIndex
        ' Writes the current file's edits before the form closes. The settings above are stored
        ' even if this step fails.
        SaveToTAG()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Cancel only frees the preview streams and closes, so edits in the open form are not written
    ''' here. Files already left through Prev or Next were saved when they were left.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            APICView.Image = Nothing
            PicFStream.Close()
        Catch ex As Exception

        End Try
        Try
            APICView.Image = Nothing
            PicMStream.Close()
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the current file, then moves the main list's focus one item up. It loads the MP3 held
    ''' in that item's Tag and clears and refills the form. At index 0 nothing is loaded and the
    ''' current file stays shown.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        SaveToTAG()
        If Me.MainForm.MP3View.FocusedItem.Index <> 0 Then
            Me.MainForm.MP3View.Items(Me.MainForm.MP3View.FocusedItem.Index - 1).Focused = True
            Me.MP3 = CType(Me.MainForm.MP3View.FocusedItem.Tag, MP3)
            ClearForm()
            FillForm()
            ' Focus leaves the clicked button for FocusControl, so the select-all step below finds
            ' an edit field rather than the button.
            If Me.ActiveControl Is btnPrev Then
                FocusControl.Focus()
            End If
        Else
            If Me.ActiveControl Is btnPrev Then
                FocusControl.Focus()
            End If
        End If

        ' Selecting all text in the focused text box or combo box lets the user overwrite the
        ' value for the newly loaded file by typing.
        If TypeOf Me.ActiveControl Is TextBox Then
            With CType(Me.ActiveControl, TextBox)
                .Select(0, .Text.Length)
            End With
        ElseIf TypeOf Me.ActiveControl Is ComboBox Then
            With CType(Me.ActiveControl, ComboBox)
                .Select(0, .Text.Length)
            End With
        End If
    End Sub
    ''' <summary>
    ''' Mirror of btnPrev_Click. With 5 items, index 4 fails 4 &lt; 4, so nothing is loaded past the
    ''' last file.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        SaveToTAG()
        If Me.MainForm.MP3View.FocusedItem.Index < Me.MainForm.MP3View.Items.Count - 1 Then
            Me.MainForm.MP3View.Items(Me.MainForm.MP3View.FocusedItem.Index + 1).Focused = True
            Me.MP3 = CType(Me.MainForm.MP3View.FocusedItem.Tag, MP3)
            ClearForm()
            FillForm()
            If Me.ActiveControl Is btnNext Then
                FocusControl.Focus()
            End If
        Else
            If Me.ActiveControl Is btnNext Then
                FocusControl.Focus()
            End If
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            With CType(Me.ActiveControl, TextBox)
                .Select(0, .Text.Length)
            End With
        ElseIf TypeOf Me.ActiveControl Is ComboBox Then
            With CType(Me.ActiveControl, ComboBox)
                .Select(0, .Text.Length)
            End With
        End If
    End Sub
    ''' <summary>
    ''' The temporary string keeps the artist before it is overwritten. The other two swap handlers
    ''' follow the same pattern.
    ''' </summary>
    Private Sub btnSwapAA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapAA.Click
        Dim strTemp As String = cmbArtist.Text
        cmbArtist.Text = txtAlbum.Text
        txtAlbum.Text = strTemp
    End Sub
    Private Sub btnSwapAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapAT.Click
        Dim strTemp As String = cmbArtist.Text
        cmbArtist.Text = txtTitle.Text
        txtTitle.Text = strTemp
    End Sub
    Private Sub btnSwapTA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapTA.Click
        Dim strTemp As String = txtTitle.Text
        txtTitle.Text = txtAlbum.Text
        txtAlbum.Text = strTemp
    End Sub
    Private Sub btnAddGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGenre.Click
        ' The trimmed text is added only if it is not empty and not already listed. The Contains
        ' check compares strings exactly, so "Rock" and "rock" are both accepted. The box is
        ' cleared only after a successful add.
        If GenreList.Items.Contains(cmbGenre.Text.Trim(" "c)) = False And cmbGenre.Text.Trim(" "c) <> "" Then
            GenreList.Items.Add(cmbGenre.Text.Trim(" "c))
            cmbGenre.Text = ""
        End If
    End Sub
    Private Sub btnRemoveGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveGenre.Click
        GenreList.Items.Remove(GenreList.SelectedItem)
        cmbGenre.Text = ""
    End Sub
    ''' <summary>
    ''' The frame in the focused item's Tag is recorded before the item is removed. Comments and
    ''' lyrics share alstRemovedLDCFrames. With no focused item, reading FocusedItem.Tag throws
    ''' before anything changes, and the empty Catch swallows it, so neither the list nor the fields
    ''' are touched.
    ''' </summary>
    Private Sub btnRemoveComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveComment.Click
        Try
            alstRemovedLDCFrames.Add(CommentList.FocusedItem.Tag)
            CommentList.Items.Remove(CommentList.FocusedItem)
            cmbCDescriptor.Text = ""
            cmbCLanguage.Text = ""
            txtComment.Text = ""
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Involved-people and musician rows are only removed from their list. Nothing is recorded for
    ''' them in any removal list.
    ''' </summary>
    Private Sub btnRemoveInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveInv.Click
        If TIPLList.FocusedItem IsNot Nothing Then
            TIPLList.Items.Remove(TIPLList.FocusedItem)
            txtInvFunction.Text = ""
            txtInvPerson.Text = ""
        End If
    End Sub
    Private Sub btnRemoveMusican_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveMusician.Click
        If TMCLList.FocusedItem IsNot Nothing Then
            TMCLList.Items.Remove(TMCLList.FocusedItem)
            txtMusicianInst.Text = ""
            txtMusicianName.Text = ""
        End If
    End Sub
    Private Sub btnRemoveLyrics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveLyrics.Click
        Try
            alstRemovedLDCFrames.Add(LyricsList.FocusedItem.Tag)
            LyricsList.Items.Remove(LyricsList.FocusedItem)
            txtLDescriptor.Text = ""
            cmbLLanguage.Text = ""
            txtLyrics.Text = ""
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The two picture buttons are disabled outside the Try, so they are off even when no item was
    ''' focused and nothing was removed.
    ''' </summary>
    Private Sub btnRemovePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemovePicture.Click
        Try
            alstRemovedAPICFrames.Add(PicList.FocusedItem.Tag)
            PicList.Items.Remove(PicList.FocusedItem)
            txtPDescriptor.Text = ""
            txtPicPath.Text = ""
            chkPicInclude.Checked = False
            chkPicInclude.Enabled = True
            chkPicRelativPath.Checked = False
            APICView.Image = Nothing
            ' Index 0 resets the picture type to the first entry of the type list.
            cmbPicType.SelectedIndex = 0
        Catch
        End Try
        btnAddPicture.Enabled = False
        btnExPic.Enabled = False
    End Sub
    ''' <summary>
    ''' Same pattern as comment removal: the Tag is recorded in alstRemovedPOPMFrames, the row is
    ''' removed and the edit controls are reset. Missing focus is silently ignored.
    ''' </summary>
    Private Sub btnRemoveRating_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveRating.Click
        Try
            alstRemovedPOPMFrames.Add(RatingList.FocusedItem.Tag)
            RatingList.Items.Remove(RatingList.FocusedItem)
            txtRatingUser.Text = ""
            txtRatingRating.Value = 0
            txtRatingCounter.Value = 0
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' TXXX and WXXX removal follow the same pattern, each with its own removal list.
    ''' </summary>
    Private Sub btnRemoveTXXX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveTXXX.Click
        Try
            alstRemovedTXXXFrames.Add(TXXXList.FocusedItem.Tag)
            TXXXList.Items.Remove(TXXXList.FocusedItem)
            txtTXXXDesc.Text = ""
            txtTXXXContent.Text = ""
        Catch
        End Try
    End Sub
    Private Sub btnRemoveWXXX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveWXXX.Click
        Try
            alstRemovedWXXXFrames.Add(WXXXList.FocusedItem.Tag)
            WXXXList.Items.Remove(WXXXList.FocusedItem)
            txtWXXXDesc.Text = ""
            txtWXXXContent.Text = ""
        Catch
        End Try
    End Sub
    Private Sub btnMoveGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveGenre.Click
        ' A copy is put at the top and the old entry, now shifted down by one, is removed. With
        ' index 2 selected the copy goes to 0 and the old entry sits at 3, which is vintIndex + 1.
        ' With index 0 the copy is added and the original at 1 is removed, leaving the list as it
        ' was.
        If GenreList.SelectedIndex >= 0 Then
            Dim vstrItem As String = CStr(GenreList.SelectedItem)
            Dim vintIndex As Integer = GenreList.SelectedIndex
            GenreList.Items.Insert(0, vstrItem)
            GenreList.Items.RemoveAt(vintIndex + 1)
        End If
    End Sub
    ''' <summary>
    ''' Acts only on a focused item that is not already first. A clone is inserted at the top, then
    ''' the original is removed by reference. With the item at index 2, the clone goes to 0, the
    ''' original shifts to 3, and that object is the one removed. vbooCommentMoved records that the
    ''' order changed.
    ''' </summary>
    Private Sub btnMoveComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveComment.Click
        If CommentList.FocusedItem IsNot Nothing AndAlso CommentList.FocusedItem.Index > 0 Then
            Dim item As ListViewItem = CommentList.FocusedItem
            Dim clone As ListViewItem = CType(item.Clone, ListViewItem)
            CommentList.Items.Insert(0, clone)
            CommentList.Items.Remove(item)
            vbooCommentMoved = True
        End If
    End Sub
    ''' <summary>
    ''' Same move-to-top steps as comments, flagged with vbooLyricsMoved.
    ''' </summary>
    Private Sub btnMoveLyrics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveLyrics.Click
        If LyricsList.FocusedItem IsNot Nothing AndAlso LyricsList.FocusedItem.Index > 0 Then
            Dim item As ListViewItem = LyricsList.FocusedItem
            Dim clone As ListViewItem = CType(item.Clone, ListViewItem)
            LyricsList.Items.Insert(0, clone)
            LyricsList.Items.Remove(item)
            vbooLyricsMoved = True
        End If
    End Sub
    ''' <summary>
    ''' Same move-to-top steps, flagged with vbooRatingMoved.
    ''' </summary>
    Private Sub btnMoveRating_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveRating.Click
        If RatingList.FocusedItem IsNot Nothing AndAlso RatingList.FocusedItem.Index > 0 Then
            Dim item As ListViewItem = RatingList.FocusedItem
            Dim clone As ListViewItem = CType(item.Clone, ListViewItem)
            RatingList.Items.Insert(0, clone)
            RatingList.Items.Remove(item)
            vbooRatingMoved = True
        End If
    End Sub
    ''' <summary>
    ''' Copies the focused row back into the edit boxes. The first column fills the function box and
    ''' the second fills the person box.
    ''' </summary>
    Private Sub TIPLList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIPLList.Click
        If TIPLList.FocusedItem IsNot Nothing Then
            txtInvFunction.Text = TIPLList.FocusedItem.Text
            txtInvPerson.Text = TIPLList.FocusedItem.SubItems(1).Text
        End If
    End Sub
    Private Sub TMCLList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMCLList.Click
        If TMCLList.FocusedItem IsNot Nothing Then
            txtMusicianInst.Text = TMCLList.FocusedItem.Text
            txtMusicianName.Text = TMCLList.FocusedItem.SubItems(1).Text
        End If
    End Sub
    ''' <summary>
    ''' Loads the focused picture row into the editor. The frame object comes from the Tag. The
    ''' picture type index is taken from the first two characters of column 1 through Val; for
    ''' example "03 ..." gives 3. That column therefore needs at least two characters. Column 3 must
    ''' read "True" or "False", and bold font marks a relative path.
    ''' </summary>
    Private Sub PicList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicList.Click
        Dim oCAPIC As V2APICFrame = CType(PicList.FocusedItem.Tag, V2APICFrame)
        txtPDescriptor.Text = PicList.FocusedItem.Text
        cmbPicType.SelectedIndex = CInt(Val(PicList.FocusedItem.SubItems(1).Text.Substring(0, 2)))
        txtPicPath.Text = PicList.FocusedItem.SubItems(2).Text
        chkPicInclude.Checked = System.Convert.ToBoolean(PicList.FocusedItem.SubItems(3).Text)
        ' Setting these check boxes fires their CheckedChanged handlers, which can rewrite
        ' txtPicPath before the path comparisons below.
        chkPicRelativPath.Checked = CBool(PicList.FocusedItem.Font.Style And FontStyle.Bold)
        ' A path equal to the MP3's own full name marks a picture stored inside the MP3. Such a
        ' picture cannot be included again or made relative.
        If PicList.FocusedItem.SubItems(2).Text = MP3.FI.FullName Then
            'Bild ist im MP3 File gespeichert.
            chkPicInclude.Enabled = False
            chkPicRelativPath.Enabled = False
        Else
            'Bild ist extern. Bild kann aufgenommen werden.
            chkPicInclude.Enabled = True
            chkPicRelativPath.Enabled = True
        End If
        ' The previous preview and its streams are released before a new picture is loaded into
        ' PicMStream.
        Try
            APICView.Image = Nothing
            PicFStream.Close()
        Catch ex As Exception

        End Try
        Try
            APICView.Image = Nothing
            PicMStream.Close()
        Catch ex As Exception

        End Try

        ' The picture is stored in the file itself. With no TempPath its bytes are read from the
        ' file at DataStart for DataLength bytes; otherwise the whole TempPath file holds it.
        If txtPicPath.Text = MP3.FI.FullName Then
            If oCAPIC.TempPath = "" Then
                Dim picbytes() As Byte
                Dim PicFile As IO.FileStream = New IO.FileStream(Me.MP3.FI.FullName, FileMode.Open, FileAccess.Read)
                PicFile.Seek(oCAPIC.DataStart, SeekOrigin.Begin)
                ' The buffer spans exactly the frame's picture data. A DataLength of 5000 gives
                ' indices 0 to 4999.
                ReDim picbytes(0 To (oCAPIC.DataLength - 1))
                PicFile.Read(picbytes, 0, oCAPIC.DataLength)
                ' The bytes are copied into a MemoryStream that stays open in PicMStream for the
                ' image. The file stream is closed right after, so the MP3 is not left locked.
                PicMStream = New IO.MemoryStream(picbytes)
                PicFile.Close()
                Try
                    ' Bytes that do not decode as an image leave the preview empty, with no
                    ' message.
                    APICView.Image = Image.FromStream(PicMStream)
                Catch ex As Exception

                End Try
            Else
                Dim picbytes() As Byte
                Dim PicFile As IO.FileStream = New IO.FileStream(oCAPIC.TempPath, FileMode.Open, FileAccess.Read)
                PicFile.Seek(0, SeekOrigin.Begin)
                ' The whole TempPath file is read; its Length sets the buffer size.
                ReDim picbytes(0 To (PicFile.Length - 1))
                PicFile.Read(picbytes, 0, picbytes.Length)
                PicMStream = New IO.MemoryStream(picbytes)
                PicFile.Close()
                Try
                    APICView.Image = Image.FromStream(PicMStream)
                Catch ex As Exception

                End Try
            End If
            ' An embedded picture cannot be added again but can be exported.
            btnAddPicture.Enabled = False
            btnExPic.Enabled = True
        Else
            ' Path.Combine returns the second path unchanged when it is absolute, so both absolute
            ' and MP3-relative paths resolve here. A missing file leaves the preview empty but
            ' still enables adding.
            If IO.File.Exists(IO.Path.Combine(MP3.FI.DirectoryName, txtPicPath.Text)) Then
                Dim picbytes() As Byte
                Dim PicFile As IO.FileStream = New IO.FileStream(IO.Path.Combine(Me.MP3.FI.DirectoryName, txtPicPath.Text), FileMode.Open, FileAccess.Read)
                PicFile.Seek(0, SeekOrigin.Begin)
                ReDim picbytes(0 To (PicFile.Length - 1))
                PicFile.Read(picbytes, 0, picbytes.Length)
                PicMStream = New IO.MemoryStream(picbytes)
                PicFile.Close()
                Try
                    APICView.Image = Image.FromStream(PicMStream)
                Catch ex As Exception

                End Try
            Else
                APICView.Image = Nothing
            End If
            btnAddPicture.Enabled = True
            btnExPic.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Val gives 0 for text that does not start with a number, so a malformed cell shows as 0
    ''' rather than throwing. CByte limits the rating to 0 to 255.
    ''' </summary>
    Private Sub RatingList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatingList.Click
        txtRatingUser.Text = RatingList.FocusedItem.Text
        txtRatingRating.Value = CByte(Val(RatingList.FocusedItem.SubItems(1).Text))
        txtRatingCounter.Value = CInt(Val(RatingList.FocusedItem.SubItems(2).Text))
    End Sub
    Private Sub TXXXList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXXXList.Click
        txtTXXXDesc.Text = TXXXList.FocusedItem.Text
        txtTXXXContent.Text = TXXXList.FocusedItem.SubItems(1).Text
    End Sub
    Private Sub WXXXList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WXXXList.Click
        txtWXXXDesc.Text = WXXXList.FocusedItem.Text
        txtWXXXContent.Text = WXXXList.FocusedItem.SubItems(1).Text
    End Sub
    ''' <summary>
    ''' Fills the length field with the MP3's duration in milliseconds as plain digits.
    ''' </summary>
    Private Sub btnTLEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTLEN.Click
        txtTLEN.Text = MP3.DurationMS.ToString
    End Sub
    ''' <summary>
    ''' Lets the user pick an external picture. The picked file stays open in PicFStream because the
    ''' preview image needs its stream. The path is then stored as relative or full according to the
    ''' relative-path box, and include is reset to unchecked.
    ''' </summary>
    Private Sub btnGetPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPic.Click
        OpenFileDialog.Filter = PictureFilter
        OpenFileDialog.FilterIndex = 1
        Try
            APICView.Image = Nothing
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
                ' OpenFile returns a Stream, which is cast to FileStream so it fits PicFStream.
                PicFStream = CType(OpenFileDialog.OpenFile(), FileStream)
                APICView.Image = Image.FromStream(PicFStream)
                txtPicPath.Text = OpenFileDialog.FileName
                chkPicInclude.Enabled = True
                chkPicRelativPath.Enabled = True
                chkPicInclude.Checked = False
                btnAddPicture.Enabled = True
                Try
                    If chkPicRelativPath.Checked = True Then
                        ' GetRelativePath is given the MP3's folder as the base. If the conversion
                        ' fails, the full path chosen in the dialog is kept.
                        txtPicPath.Text = main.GetRelativePath(System.IO.Path.GetDirectoryName(Me.MP3.FI.FullName), txtPicPath.Text)
                    Else
                        txtPicPath.Text = System.IO.Path.GetFullPath(txtPicPath.Text)
                    End If
                Catch ex As Exception

                End Try
            Catch ex As Exception
                ' Only a failure to open or decode the chosen file reaches the user. It leaves the
                ' earlier fields unchanged from that point on.
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Including the picture and using a relative path exclude each other. Unchecking the relative
    ''' box here also fires its handler, which turns the path back into a full one.
    ''' </summary>
    Private Sub chkPicInclude_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPicInclude.CheckedChanged
        Try
            If chkPicInclude.Checked = True Then
                chkPicRelativPath.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Checking the box makes the path relative to the MP3's folder and clears include. Unchecking
    ''' it combines the path with that folder and normalizes it. A path that is already absolute
    ''' keeps its target; for example "cover.jpg" becomes the full path in the MP3's folder.
    ''' </summary>
    Private Sub chkPicRelativPath_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPicRelativPath.CheckedChanged
        Try
            If chkPicRelativPath.Checked = True Then
                chkPicInclude.Checked = False
                txtPicPath.Text = main.GetRelativePath(System.IO.Path.GetDirectoryName(Me.MP3.FI.FullName), txtPicPath.Text)
            Else
                txtPicPath.Text = System.IO.Path.GetFullPath(System.IO.Path.Combine(Me.MP3.FI.DirectoryName, txtPicPath.Text))
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
End Class
