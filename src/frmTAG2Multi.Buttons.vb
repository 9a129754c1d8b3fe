' Handles the buttons and list clicks of a dialog that edits ID3v2 tags for several selected files
' at once. The menu buttons switch which of nine editor panels is shown. The list buttons remove
' entries, or move the focused entry to the top and set a flag for that list. Clicking a list
' copies the focused entry into its edit fields, and the picture list also loads a preview from
' disk. OK hands the selected files to a progress dialog that runs Multi2CB per item, collects
' changes for undo, then closes; CheckReplace expands placeholders such as <A> or <K> from a given
' tag's frames.
Option Strict Off
Option Explicit On
Imports DevComponents.DotNetBar
Imports System.IO

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

#Region "  Helper"
    Private Sub SaveToTAG()
        ' Collects whatever the progress dialog puts into this list; it is recorded as a single
        ' undo step only if it holds at least one entry after the dialog closes.
        Dim vList As New ArrayList
        ' Suspends MP3View repainting while the progress dialog works through the selected items,
        ' so EndUpdate must follow the modal ShowDialog.
        MainForm.MP3View.BeginUpdate()
        ' The progress range runs from 0 to the number of selected items in steps of 1, and
        ' Multi2CB is passed as the callback the dialog invokes.
        Dim myFrmProgress As New frmProgress(0, MainForm.MP3View.SelectedItems.Count, 1, Me, AddressOf Multi2CB)
        myFrmProgress.SetStateMultiple()
        myFrmProgress.List = vList
        ' ShowDialog is modal, so the code below runs only after the dialog has finished and
        ' closed.
        myFrmProgress.ShowDialog(Me)
        MainForm.MP3View.EndUpdate()

        If vList.Count > 0 Then ' irgendwas wurde geändert
            UNDOList.Add(vList)
            MainForm.UnDoEnable(True, True)
        End If

        main.SaveFormSettings(Me)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns vstrEntry with each known placeholder replaced by the matching frame of
    ''' V2ReplaceTAG, or by an empty string when that frame is absent. Placeholders are
    ''' case-sensitive, and only &lt;k&gt; and &lt;p&gt; have lowercase forms. An entry lacking
    ''' either "&lt;" or "&gt;" is returned unchanged, and empty input falls under this rule.
    ''' vstrEntry must not be Nothing, because IndexOf is called on it.
    ''' </summary>
    Private Function CheckReplace(ByVal V2ReplaceTAG As V2TAG, ByVal vstrEntry As String) As String
        ' This check avoids all frame lookups for plain text, which is the usual case when the
        ' entry holds no placeholders.
        If vstrEntry.IndexOf("<") >= 0 AndAlso vstrEntry.IndexOf(">") >= 0 Then
            If vstrEntry.IndexOf("<A>") >= 0 Then
                If V2ReplaceTAG.FrameExists("TPE1") Then
                    vstrEntry = vstrEntry.Replace("<A>", V2ReplaceTAG.GetFrame("TPE1").Content)
                Else
                    vstrEntry = vstrEntry.Replace("<A>", "")
                End If
            End If
            If vstrEntry.IndexOf("<T>") >= 0 Then
                If V2ReplaceTAG.FrameExists("TIT2") Then
                    vstrEntry = vstrEntry.Replace("<T>", V2ReplaceTAG.GetFrame("TIT2").Content)
                Else
                    vstrEntry = vstrEntry.Replace("<T>", "")
                End If
            End If
            If vstrEntry.IndexOf("<B>") >= 0 Then
                If V2ReplaceTAG.FrameExists("TALB") Then
                    vstrEntry = vstrEntry.Replace("<B>", V2ReplaceTAG.GetFrame("TALB").Content)
                Else
                    vstrEntry = vstrEntry.Replace("<B>", "")
                End If
            End If
            ' Tested again because replacing <A>, <T> and <B> may have used up every bracket, so
            ' the remaining lookups can be skipped.
            If vstrEntry.IndexOf("<") >= 0 AndAlso vstrEntry.IndexOf(">") >= 0 Then
                If vstrEntry.IndexOf("<C>") >= 0 Then
                    ' Comments are read with GetFrames and only the first COMM frame is used,
                    ' because a tag can hold several.
                    If V2ReplaceTAG.GetFrames("COMM").Count > 0 Then
                        vstrEntry = vstrEntry.Replace("<C>", V2ReplaceTAG.GetFrames("COMM")(0).Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<C>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<E>") >= 0 Then
                    If V2ReplaceTAG.GetFrames("TBPM").Count > 0 Then
                        ' Val reads the leading number and Fix drops any fraction, so a TBPM of
                        ' "120.5" gives "120" and non-numeric content gives "0".
                        vstrEntry = vstrEntry.Replace("<E>", Fix(Val(V2ReplaceTAG.GetFrames("TBPM")(0).Content)).ToString)
                    Else
                        vstrEntry = vstrEntry.Replace("<E>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<U>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TIT1") Then
                        vstrEntry = vstrEntry.Replace("<U>", V2ReplaceTAG.GetFrame("TIT1").Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<U>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<S>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TIT3") Then
                        vstrEntry = vstrEntry.Replace("<S>", V2ReplaceTAG.GetFrame("TIT3").Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<S>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<O>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TPE2") Then
                        vstrEntry = vstrEntry.Replace("<O>", V2ReplaceTAG.GetFrame("TPE2").Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<O>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<N>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TPE3") Then
                        vstrEntry = vstrEntry.Replace("<N>", V2ReplaceTAG.GetFrame("TPE3").Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<N>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<M>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TPE4") Then
                        vstrEntry = vstrEntry.Replace("<M>", V2ReplaceTAG.GetFrame("TPE4").Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<M>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<G>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TCON") Then
                        Dim V2GenreString As String = V2ReplaceTAG.GetFrame("TCON").Content
                        ' Only the text before the first null character is used, so a TCON of
                        ' "Rock", a null character and then "Pop" yields "Rock".
                        If V2GenreString.IndexOf(ControlChars.NullChar) >= 0 Then
                            V2GenreString = V2GenreString.Substring(0, V2GenreString.IndexOf(ControlChars.NullChar))
                        End If
                        vstrEntry = vstrEntry.Replace("<G>", V2GenreString)
                    Else
                        vstrEntry = vstrEntry.Replace("<G>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<R>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TCOM") Then
                        vstrEntry = vstrEntry.Replace("<R>", V2ReplaceTAG.GetFrame("TCOM").Content)
                    Else
                        vstrEntry = vstrEntry.Replace("<R>", "")
                    End If
                End If
                If vstrEntry.IndexOf("<Y>") >= 0 Then
                    ' Version 3 tags keep the year in TYER, and any other version is read from
                    ' TDRC. In both cases the value is left-padded with zeros to at least four
                    ' characters and cut to four, so "2004-05-01" gives "2004" and "99" gives
                    ' "0099".
                    If V2ReplaceTAG.TAGVersion = 3 Then ' V2.3
                        If V2ReplaceTAG.FrameExists("TYER") Then
                            vstrEntry = vstrEntry.Replace("<Y>", V2ReplaceTAG.GetFrame("TYER").Content.PadLeft(4, "0").Substring(0, 4))
                        Else
                            vstrEntry = vstrEntry.Replace("<Y>", "")
                        End If
                    Else ' V2.4
                        If V2ReplaceTAG.FrameExists("TDRC") Then
                            vstrEntry = vstrEntry.Replace("<Y>", V2ReplaceTAG.GetFrame("TDRC").Content.PadLeft(4, "0").Substring(0, 4))
                        Else
                            vstrEntry = vstrEntry.Replace("<Y>", "")
                        End If
                    End If
                End If
                ' <K> stands for the track number and <k> for the total. For a TRCK of "5/12", the
                ' text after the first "/" becomes the total "12", and removing "/12" leaves "5".
                ' Without a slash the total is empty and the whole value is used as the track.
                If vstrEntry.IndexOf("<K>") >= 0 Or vstrEntry.IndexOf("<k>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TRCK") Then
                        Dim V2TrackString As String = ""
                        Dim V2MaxTracks As String = ""
                        V2TrackString = V2ReplaceTAG.GetFrame("TRCK").Content
                        If V2TrackString.IndexOf("/") >= 0 Then
                            V2MaxTracks = V2TrackString.Substring(V2TrackString.IndexOf("/") + 1)
                        End If
                        V2TrackString = V2TrackString.Replace("/" & V2MaxTracks, "")
                        vstrEntry = vstrEntry.Replace("<K>", V2TrackString)
                        vstrEntry = vstrEntry.Replace("<k>", V2MaxTracks)
                    Else
                        vstrEntry = vstrEntry.Replace("<K>", "").Replace("<k>", "")
                    End If
                End If
                ' Handles TPOS exactly like TRCK above: <P> receives the part before the slash and
                ' <p> the total after it, so "1/2" gives "1" and "2".
                If vstrEntry.IndexOf("<P>") >= 0 Or vstrEntry.IndexOf("<p>") >= 0 Then
                    If V2ReplaceTAG.FrameExists("TPOS") Then
                        Dim V2DiscString As String = ""
                        Dim V2MaxDiscs As String = ""
                        V2DiscString = V2ReplaceTAG.GetFrame("TPOS").Content
                        If V2DiscString.IndexOf("/") >= 0 Then
                            V2MaxDiscs = V2DiscString.Substring(V2DiscString.IndexOf("/") + 1)
                        End If
                        V2DiscString = V2DiscString.Replace("/" & V2MaxDiscs, "")
                        vstrEntry = vstrEntry.Replace("<P>", V2DiscString)
                        vstrEntry = vstrEntry.Replace("<p>", V2MaxDiscs)
                    Else
                        vstrEntry = vstrEntry.Replace("<P>", "").Replace("<p>", "")
                    End If
                End If
            End If
            Return vstrEntry
        End If
        Return vstrEntry
    End Function

#End Region

#Region "  Menü"

    ''' <summary>
    ''' All nine menu items share this handler. Every panel is first hidden and disabled, and then
    ''' only the panel matching the clicked item's Name is shown, enabled and filled into the form.
    ''' Under Option Strict Off, sender.Text and sender.Name are resolved late-bound on the button
    ''' item.
    ''' </summary>
    Private Sub btnItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAGV2ButtonItem1.Click, TAGV2ButtonItem2.Click, TAGV2ButtonItem3.Click, TAGV2ButtonItem4.Click, TAGV2ButtonItem5.Click, TAGV2ButtonItem6.Click, TAGV2ButtonItem7.Click, TAGV2ButtonItem8.Click, TAGV2ButtonItem9.Click
        TopPanel.Text = sender.Text
        Me.panMain.Visible = False
        Me.panDetail.Visible = False
        Me.panOriginal.Visible = False
        Me.panWeb.Visible = False
        Me.panRating.Visible = False
        Me.panPic.Visible = False
        Me.panLyrics.Visible = False
        Me.panInvolved.Visible = False
        Me.panUser.Visible = False
        Me.panMain.Enabled = False
        Me.panDetail.Enabled = False
        Me.panOriginal.Enabled = False
        Me.panWeb.Enabled = False
        Me.panRating.Enabled = False
        Me.panPic.Enabled = False
        Me.panLyrics.Enabled = False
        Me.panInvolved.Enabled = False
        Me.panUser.Enabled = False
        ' The item numbers do not follow the order of the hide list above: item 4 opens
        ' panInvolved, 5 opens panWeb, 6 opens panPic, 7 opens panLyrics and 8 opens panRating.
        Select Case sender.Name
            Case "TAGV2ButtonItem1"
                Me.panMain.Visible = True
                Me.panMain.Enabled = True
                Me.panMain.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem2"
                Me.panDetail.Visible = True
                Me.panDetail.Enabled = True
                Me.panDetail.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem3"
                Me.panOriginal.Visible = True
                Me.panOriginal.Enabled = True
                Me.panOriginal.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem4"
                Me.panInvolved.Visible = True
                Me.panInvolved.Enabled = True
                Me.panInvolved.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem5"
                Me.panWeb.Visible = True
                Me.panWeb.Enabled = True
                Me.panWeb.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem6"
                Me.panPic.Visible = True
                Me.panPic.Enabled = True
                Me.panPic.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem7"
                Me.panLyrics.Visible = True
                Me.panLyrics.Enabled = True
                Me.panLyrics.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem8"
                Me.panRating.Visible = True
                Me.panRating.Enabled = True
                Me.panRating.Dock = System.Windows.Forms.DockStyle.Fill
            Case "TAGV2ButtonItem9"
                Me.panUser.Visible = True
                Me.panUser.Enabled = True
                Me.panUser.Dock = System.Windows.Forms.DockStyle.Fill
        End Select
    End Sub

#End Region

#Region "  Wizard"

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The preview image is released and each picture stream is closed in its own Try, so a
        ' stream that is Nothing or already closed does not stop the other from being closed.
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
        ' The chosen comment language index is stored in the settings before saving, so it is
        ' already in place while the tags are written.
        objSettings.V2Language = cmbCLanguage.SelectedIndex
        ' SaveToTAG runs the progress dialog and closes the form itself, so the Close below
        ' follows a form that has already been closed.
        SaveToTAG()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Releases the preview and its streams the same way btnOK does, but closes without saving
        ' anything.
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

#End Region

#Region "  Haupt"

    ''' <summary>
    ''' Swaps the artist and album texts through a temporary variable. The two handlers below swap
    ''' artist with title and title with album in the same way.
    ''' </summary>
    Private Sub btnSwapAA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwapAA.Click
        Dim vstrTemp As String
        vstrTemp = cmbArtist.Text
        cmbArtist.Text = txtAlbum.Text
        txtAlbum.Text = vstrTemp
    End Sub

    Private Sub btnSwapAT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwapAT.Click
        Dim vstrTemp As String
        vstrTemp = cmbArtist.Text
        cmbArtist.Text = txtTitle.Text
        txtTitle.Text = vstrTemp
    End Sub

    Private Sub btnSwapTA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSwapTA.Click
        Dim vstrTemp As String
        vstrTemp = txtTitle.Text
        txtTitle.Text = txtAlbum.Text
        txtAlbum.Text = vstrTemp
    End Sub

    Private Sub btnAddGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGenre.Click
        ' The genre is trimmed of spaces only, and empty or already listed values are rejected.
        ' The input box is cleared only when the genre was actually added.
        If Not GenreList.Items.Contains(cmbGenre.Text.Trim(" "c)) And Not cmbGenre.Text.Trim(" "c) = "" Then
            GenreList.Items.Add(cmbGenre.Text.Trim(" "c))
            cmbGenre.Text = ""
        End If
    End Sub

    Private Sub btnRemoveGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveGenre.Click
        ' Removes the selected genre and sets CheckBox9, just as btnMoveGenre does after changing
        ' the genre order.
        GenreList.Items.Remove(GenreList.SelectedItem)
        cmbGenre.Text = ""
        CheckBox9.Checked = True
    End Sub

    Private Sub btnRemoveComment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveComment.Click
        ' Clearing the fields sits inside the Try after the removal, so if the removal throws, the
        ' exception is swallowed and the fields keep their text.
        Try
            CommentList.Items.Remove(CommentList.FocusedItem)
            cmbCDescriptor.Text = ""
            cmbCLanguage.Text = ""
            txtComment.Text = ""
        Catch
        End Try
    End Sub

#End Region

#Region "  Credits"

    Private Sub btnRemoveInv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveInv.Click
        ' Does nothing without a focused entry. Otherwise it removes that function/person pair and
        ' clears both edit fields.
        If Not TIPLList.FocusedItem Is Nothing Then
            TIPLList.Items.Remove(TIPLList.FocusedItem)
            txtInvFunction.Text = ""
            txtInvPerson.Text = ""
        End If
    End Sub

    Private Sub btnRemoveMusican_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveMusician.Click
        ' Works like btnRemoveInv but for the instrument/name pairs in TMCLList.
        If Not TMCLList.FocusedItem Is Nothing Then
            TMCLList.Items.Remove(TMCLList.FocusedItem)
            txtMusicianInst.Text = ""
            txtMusicianName.Text = ""
        End If
    End Sub

#End Region

#Region "  Lyrics"

    Private Sub btnRemoveLyrics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveLyrics.Click
        ' Any failure is swallowed, and the descriptor, language and lyrics fields are cleared
        ' only when the removal succeeds.
        Try
            LyricsList.Items.Remove(LyricsList.FocusedItem)
            Me.txtLDescriptor.Text = ""
            cmbLLanguage.Text = ""
            Me.txtLyrics.Text = ""
        Catch
        End Try
    End Sub

#End Region

#Region "  Bild"

    Private Sub btnRemovePicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemovePicture.Click
        ' Resets all picture fields to their defaults after removal, with picture type index 0,
        ' include left enabled and the preview cleared. Errors are swallowed.
        Try
            PicList.Items.Remove(PicList.FocusedItem)
            txtPDescriptor.Text = ""
            txtPicPath.Text = ""
            chkPicInclude.Checked = False
            chkPicInclude.Enabled = True
            chkPicRelativPath.Checked = False
            APICView.Image = Nothing
            cmbPicType.SelectedIndex = 0
        Catch
        End Try
        ' Outside the Try, so the button is disabled even when the removal failed; PicList_Click
        ' turns it back on.
        btnAddPicture.Enabled = False
    End Sub

#End Region

#Region "  Rating"

    Private Sub btnRemoveRating_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveRating.Click
        ' Resets the user text and the rating and counter values to 0 after removing the focused
        ' rating.
        Try
            RatingList.Items.Remove(RatingList.FocusedItem)
            txtRatingUser.Text = ""
            txtRatingRating.Value = 0
            txtRatingCounter.Value = 0
        Catch
        End Try
    End Sub

#End Region

#Region "  Original"

    ''' <summary>
    ''' Removes the focused user-defined text entry and clears its description and content fields,
    ''' swallowing any error.
    ''' </summary>
    Private Sub btnRemoveTXXX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveTXXX.Click
        Try
            TXXXList.Items.Remove(TXXXList.FocusedItem)
            txtTXXXDesc.Text = ""
            txtTXXXContent.Text = ""
        Catch
        End Try
    End Sub

#End Region

#Region "  Web"

    ''' <summary>
    ''' Same as the TXXX handler, but for the user-defined link list.
    ''' </summary>
    Private Sub btnRemoveWXXX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveWXXX.Click
        Try
            WXXXList.Items.Remove(WXXXList.FocusedItem)
            txtWXXXDesc.Text = ""
            txtWXXXContent.Text = ""
        Catch
        End Try
    End Sub

#End Region

#Region "  Listen bewegen"

    Private Sub btnMoveGenre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveGenre.Click
        ' Inserting at index 0 moves the old entry down by one, which is why RemoveAt uses
        ' vintIndex + 1. With "Rock" selected at index 2, the list becomes Rock, a, b, Rock, and
        ' index 3 is removed. Selecting index 0 leaves the list unchanged.
        If GenreList.SelectedIndex >= 0 Then
            Dim vstrItem As String
            Dim vintIndex As Integer
            vstrItem = GenreList.SelectedItem
            vintIndex = GenreList.SelectedIndex
            GenreList.Items.Insert(0, vstrItem)
            GenreList.Items.RemoveAt(vintIndex + 1)
            CheckBox9.Checked = True
        End If
    End Sub

    Private Sub btnMoveComment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveComment.Click
        If Not CommentList.FocusedItem Is Nothing Then
            ' The first entry is never moved. A ListViewItem cannot sit in a ListView twice, so a
            ' clone is inserted at the top before the original is removed. vbooCommentMoved
            ' records that the order changed.
            If CommentList.FocusedItem.Index > 0 Then
                Dim item As ListViewItem = CommentList.FocusedItem
                Dim clone As ListViewItem = CType(item.Clone, ListViewItem)
                CommentList.Items.Insert(0, clone)
                CommentList.Items.Remove(item)
                vbooCommentMoved = True
            End If
        End If
    End Sub

    Private Sub btnMoveLyrics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveLyrics.Click
        If Not LyricsList.FocusedItem Is Nothing Then
            ' Moves the focused lyrics entry to the top by the same clone, insert and remove steps
            ' used for comments, and sets vbooLyricsMoved.
            If LyricsList.FocusedItem.Index > 0 Then
                Dim item As ListViewItem = LyricsList.FocusedItem
                Dim clone As ListViewItem = CType(item.Clone, ListViewItem)
                LyricsList.Items.Insert(0, clone)
                LyricsList.Items.Remove(item)
                vbooLyricsMoved = True
            End If
        End If
    End Sub

    Private Sub btnMoveRating_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMoveRating.Click
        If Not RatingList.FocusedItem Is Nothing Then
            ' Moves the focused rating to the top by the same clone, insert and remove steps, and
            ' sets vbooRatingMoved.
            If RatingList.FocusedItem.Index > 0 Then
                Dim item As ListViewItem = RatingList.FocusedItem
                Dim clone As ListViewItem = CType(item.Clone, ListViewItem)
                RatingList.Items.Insert(0, clone)
                RatingList.Items.Remove(item)
                vbooRatingMoved = True
            End If
        End If
    End Sub

#End Region

#Region "  Listen"

    Private Sub TIPLList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIPLList.Click
        ' Each list item holds the involvement function as its text and the person in sub-item 1.
        If Not TIPLList.FocusedItem Is Nothing Then
            txtInvFunction.Text = TIPLList.FocusedItem.Text
            txtInvPerson.Text = TIPLList.FocusedItem.SubItems.Item(1).Text
        End If
    End Sub

    Private Sub TMCLList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMCLList.Click
        ' Each list item holds the instrument as its text and the musician name in sub-item 1.
        If Not TMCLList.FocusedItem Is Nothing Then
            txtMusicianInst.Text = TMCLList.FocusedItem.Text
            txtMusicianName.Text = TMCLList.FocusedItem.SubItems.Item(1).Text
        End If
    End Sub

    Private Sub PicList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicList.Click
        ' FocusedItem.Tag is cast before the Nothing check below, so this line expects an item to
        ' be focused.
        Dim V2APICTemp As V2APICFrame = CType(PicList.FocusedItem.Tag, V2APICFrame)
        ' Any earlier preview and its streams are released before a new image is loaded. Each
        ' close has its own Try so that a missing stream is ignored.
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

        If Not PicList.FocusedItem Is Nothing Then
            txtPDescriptor.Text = PicList.FocusedItem.Text
            ' The picture type index is read from the first two characters of sub-item 1 through
            ' Val, so "03 ..." selects index 3. Sub-item 2 holds the path and sub-item 3 holds the
            ' include flag as "True" or "False".
            cmbPicType.SelectedIndex = CInt(Val(PicList.FocusedItem.SubItems.Item(1).Text.Substring(0, 2)))
            txtPicPath.Text = PicList.FocusedItem.SubItems.Item(2).Text
            chkPicInclude.Checked = Convert.ToBoolean(PicList.FocusedItem.SubItems.Item(3).Text)
            chkPicInclude.Enabled = True
            ' A bold item font marks a relative picture path, so the checkbox mirrors that style.
            chkPicRelativPath.Checked = (PicList.FocusedItem.Font.Style And System.Drawing.FontStyle.Bold) = System.Drawing.FontStyle.Bold
            ' If no file exists at that path, the preview is simply left empty.
            If File.Exists(PicList.FocusedItem.SubItems.Item(2).Text) Then
                '   Lade das Bild von der Platte!
                Dim PicFile As New FileStream(PicList.FocusedItem.SubItems.Item(2).Text, FileMode.Open, FileAccess.Read)
                PicFile.Seek(0, SeekOrigin.Begin)
                ' Reads the whole file into memory and closes it, so the file on disk stays
                ' unlocked. PicMStream is kept open in the field because an Image created with
                ' FromStream needs its stream for as long as the image is in use.
                Dim bBytes(PicFile.Length - 1) As Byte
                PicFile.Read(bBytes, 0, bBytes.Length)
                PicMStream = New MemoryStream(bBytes)
                PicFile.Close()
                ' An unreadable image is ignored and leaves the preview empty.
                Try
                    APICView.Image = Image.FromStream(PicMStream)
                Catch ex As Exception
                End Try
            Else
                APICView.Image = Nothing
            End If
            ' The add-picture button is enabled only after a focused picture has been loaded into
            ' the fields.
            btnAddPicture.Enabled = True
        End If
    End Sub

    Private Sub RatingList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatingList.Click
        ' Sub-item 1 holds the rating and sub-item 2 the play counter. Convert.ToByte throws for
        ' text outside 0 to 255, and ToInt32 throws for values outside its range.
        If Not RatingList.FocusedItem Is Nothing Then
            txtRatingUser.Text = RatingList.FocusedItem.Text
            txtRatingRating.Value = Convert.ToByte(RatingList.FocusedItem.SubItems.Item(1).Text)
            txtRatingCounter.Value = Convert.ToInt32(RatingList.FocusedItem.SubItems.Item(2).Text)
        End If
    End Sub

    Private Sub TXXXList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXXXList.Click
        ' The description is the item text and the content is sub-item 1; the WXXX handler below
        ' uses the same layout.
        If Not TXXXList.FocusedItem Is Nothing Then
            txtTXXXDesc.Text = TXXXList.FocusedItem.Text
            txtTXXXContent.Text = TXXXList.FocusedItem.SubItems.Item(1).Text
        End If
    End Sub

    Private Sub WXXXList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WXXXList.Click
        If Not WXXXList.FocusedItem Is Nothing Then
            txtWXXXDesc.Text = WXXXList.FocusedItem.Text
            txtWXXXContent.Text = WXXXList.FocusedItem.SubItems.Item(1).Text
        End If
    End Sub

#End Region

End Class
