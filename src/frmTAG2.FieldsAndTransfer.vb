' Backs the tag editor dialog for one MP3, whose state is held in MP3 with its V1TAG and V2TAG
' objects and their Changed flags. The handlers export an embedded picture to disk, switch and
' repair the masks of the two date fields, and copy values between the V1 tag and the V2 fields in
' either direction. They also parse a filename format into parts for GetInfo and fill the list
' column headers from resources. Setting Changed flags is how these handlers tell the rest of the
' program that the file needs saving, and the leave handler records the last edited control in
' FocusControl.
#Region " Imports "

Imports System
Imports System.IO
Imports System.Windows.Forms
Imports ID3_TagIT.Declarations

#End Region

Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form

#Region " Methods "

    ''' <summary>
    ''' Writes the bytes of the focused picture to a file the user picks, and then repoints that
    ''' picture's frame at the saved file. The bytes come from the frame's TempPath file when one is
    ''' set, or otherwise from the MP3 itself at the frame's recorded offset and length.
    ''' </summary>
    Private Sub btnExPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnExPic.Click

        Dim v2PIC As V2APICFrame

        Dim fstream As FileStream
        Dim MS As MemoryStream

        ' The list item's Tag is the frame object itself, so the Include, Path and MIMEType
        ' changes below alter the frame that the list holds.
        v2PIC = PicList.FocusedItem.Tag

        ' The export runs only when the item's path column still names the current MP3. For any
        ' other item the handler only disables the button at the end.
        If PicList.FocusedItem.SubItems(2).Text = MP3.FI.FullName Then

            If Not v2PIC.TempPath = "" Then

                fstream = New FileStream(v2PIC.TempPath, FileMode.Open)

                fstream.Seek(0, SeekOrigin.Begin)

                ' VB array bounds are upper indexes, so Length - 1 gives exactly Length elements,
                ' enough to hold the whole temporary file.
                Dim FileData(fstream.Length - 1) As Byte

                fstream.Read(FileData, 0, FileData.Length)
                fstream.Close()

                SaveFileDialog.Filter = "*.*|*.*"
                SaveFileDialog.FilterIndex = 1
                SaveFileDialog.InitialDirectory = MP3.FI.DirectoryName

                Try
                    ' The proposed name takes the MIME subtype after the last slash, so image/png
                    ' gives .png, and uses it to replace the extension text in the MP3's name. A
                    ' MIME type with no slash is used whole, because LastIndexOf returns -1.
                    SaveFileDialog.FileName = MP3.FI.Name.Replace(MP3.FI.Extension, "." & v2PIC.MIMEType.Substring(v2PIC.MIMEType.LastIndexOf("/") + 1))

                    ' Nothing is written and no state changes if the user cancels the dialog.
                    If SaveFileDialog.ShowDialog() = DialogResult.OK Then

                        MS = New MemoryStream(FileData)
                        fstream = New FileStream(SaveFileDialog.FileName, FileMode.Create)

                        MS.WriteTo(fstream)

                        MS.Close()
                        fstream.Close()

                        ' Once exported, the frame is marked as not included, its Path names the
                        ' new file, and its MIMEType is set to the marker "-->". The path and
                        ' include columns are updated to match, and the Boolean False is written
                        ' to the column as text.
                        v2PIC.Include = False
                        v2PIC.Path = fstream.Name
                        v2PIC.MIMEType = "-->"

                        PicList.FocusedItem.SubItems(2).Text = fstream.Name
                        PicList.FocusedItem.SubItems(3).Text = False

                        ' Both flags are raised, on the V2 tag and on the file, so the change is
                        ' picked up when the file is saved.
                        MP3.V2TAG.Changed = True
                        MP3.Changed = True

                    End If

                Catch ex As Exception
                    ' MS is checked for Nothing because an exception from the dialog or file name
                    ' step happens before MS is ever created.
                    If Not MS Is Nothing Then MS.Close()
                    fstream.Close()

                    MsgBox(ex.ToString())
                End Try

            Else
                ' the data is to be extracted from the mp3 file
                fstream = New FileStream(MP3.FI.FullName, FileMode.Open, FileAccess.Read)

                ' DataStart and DataLength are offsets stored in the frame when the tag was read.
                ' For example, a DataLength of 2048 gives an array with indexes 0 to 2047, filled
                ' by one Read from DataStart.
                fstream.Seek(v2PIC.DataStart, SeekOrigin.Begin)

                Dim FileData(v2PIC.DataLength - 1) As Byte

                fstream.Read(FileData, 0, v2PIC.DataLength)
                fstream.Close()

                SaveFileDialog.Filter = "*.*|*.*"
                SaveFileDialog.FilterIndex = 1
                SaveFileDialog.InitialDirectory = MP3.FI.DirectoryName

                Try
                    ' The suggested file name is built the same way as in the TempPath branch
                    ' above.
                    SaveFileDialog.FileName = MP3.FI.Name.Replace(MP3.FI.Extension, "." & v2PIC.MIMEType.Substring(v2PIC.MIMEType.LastIndexOf("/") + 1))

                    If SaveFileDialog.ShowDialog() = DialogResult.OK Then

                        MS = New MemoryStream(FileData)
                        fstream = New FileStream(SaveFileDialog.FileName, FileMode.Create)

                        MS.WriteTo(fstream)

                        MS.Close()
                        fstream.Close()

                        v2PIC.Include = False
                        v2PIC.Path = fstream.Name
                        v2PIC.MIMEType = "-->"

                        PicList.FocusedItem.SubItems(2).Text = fstream.Name
                        PicList.FocusedItem.SubItems(3).Text = False

                        MP3.V2TAG.Changed = True
                        MP3.Changed = True

                    End If

                Catch ex As Exception
                    If Not MS Is Nothing Then MS.Close()
                    fstream.Close()

                    MsgBox(ex.ToString())
                End Try

            End If
        End If

        ' The button is disabled on every path, including a cancelled dialog, an error, or an item
        ' from another file.
        btnExPic.Enabled = False

    End Sub

    Private Sub btnLyricsFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles btnLyricsFile.Click

        ' The lyrics file is loaded by main.LoadLyricsFile, which gets this form's open dialog and
        ' the lyrics text box.
        main.LoadLyricsFile(OpenFileDialog, txtLyrics)

    End Sub

    ''' <summary>
    ''' Switches the year mask between year only (0), year and month (1), and full date (2). When
    ''' the mask grows, the missing tail is taken from a template built from the current year.
    ''' </summary>
    Private Sub YearFormat_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles YearFormat.Scroll

        Dim strBegin1 As String
        Dim strBegin2 As String

        Select Case YearFormat.Value
            Case 0

                txtYear.Mask = "####"

            Case 1

                txtYear.Mask = "####-##"

                If txtYear.Text.Length < 7 Then

                    ' The template is cut at the current text length, so only the missing part is
                    ' added. A four-digit text gets Substring(4), which is "-01". A text shorter
                    ' than four characters also takes the remaining digits of the current year.
                    strBegin1 = System.DateTime.Now.Year.ToString() & "-01"

                    txtYear.Text &= strBegin1.Substring(txtYear.Text.Length)

                End If


            Case 2

                txtYear.Mask = "####-##-##"

                If txtYear.Text.Length < 10 Then

                    ' The same step for the full date: a seven-character year-month text gets
                    ' "-01" from index 7 of the template, and a four-digit text gets "-01-01".
                    strBegin2 = System.DateTime.Now.Year.ToString() & "-01-01"
                    txtYear.Text &= strBegin2.Substring(txtYear.Text.Length)

                End If

        End Select


    End Sub

    ''' <summary>
    ''' Does the same mask switching and tail filling for the original release year field, driven by
    ''' TORYFormat instead of YearFormat.
    ''' </summary>
    Private Sub TORYFormat_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TORYFormat.Scroll

        Dim strBegin1 As String
        Dim strBegin2 As String

        Select Case TORYFormat.Value
            Case 0

                txtTORY.Mask = "####"

            Case 1

                txtTORY.Mask = "####-##"

                If txtTORY.Text.Length < 7 Then

                    strBegin1 = System.DateTime.Now.Year.ToString() & "-01"

                    txtTORY.Text &= strBegin1.Substring(txtTORY.Text.Length)

                End If


            Case 2

                txtTORY.Mask = "####-##-##"

                If txtTORY.Text.Length < 10 Then

                    strBegin2 = System.DateTime.Now.Year.ToString() & "-01-01"

                    txtTORY.Text &= strBegin2.Substring(txtTORY.Text.Length)

                End If

        End Select


    End Sub


    ''' <summary>
    ''' Runs whenever any of the listed editors loses focus. It records that control in
    ''' FocusControl, puts "0" in an empty rating field, and repairs the two date fields against
    ''' their current mask.
    ''' </summary>
    Private Sub Select_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtSelected.Leave, cmbMedia.Leave, GenreList.Leave, txtComment.Leave, cmbCLanguage.Leave, _
    txtAlbum.Leave, txtTitle.Leave, CommentList.Leave, txtLDescriptor.Leave, LyricsList.Leave, _
    cmbLLanguage.Leave, cmbPicType.Leave, PicList.Leave, txtPicPath.Leave, txtPDescriptor.Leave, _
    txtBand.Leave, txtComposer.Leave, txtModified.Leave, txtConductor.Leave, txtContent.Leave, _
    txtSubTitle.Leave, txtOArtist.Leave, txtOAlbum.Leave, txtOLyWriter.Leave, txtOFilename.Leave, _
    txtOOwner.Leave, txtPayURL.Leave, txtINetRadioURL.Leave, txtAudioSRCURL.Leave, txtCopyInfURL.Leave, _
    txtArtistURL.Leave, txtAudioFileURL.Leave, txtCOMMInfURL.Leave, txtPubURL.Leave, txtRatingUser.Leave, _
    txtRatingRating.Leave, txtRatingCounter.Leave, txtWXXXContent.Leave, txtWXXXDesc.Leave, WXXXList.Leave, _
    txtTXXXContent.Leave, txtTXXXDesc.Leave, TXXXList.Leave, NotSupportList.Leave, cmbGenre.Leave, _
    cmbArtist.Leave, txtSortArtist.Leave, txtSortTitle.Leave, txtSortAlbum.Leave, txtLyWriter.Leave, _
    txtEncoded.Leave, txtPublisher.Leave, txtCopyright.Leave, txtInvPerson.Leave, txtInvFunction.Leave, _
    txtMusicianName.Leave, txtMusicianInst.Leave, txtBPM.Leave, txtYear.Leave, txtTORY.Leave, _
    cmbCDescriptor.Leave

        FocusControl = sender

        If (sender Is txtRatingCounter) Or (sender Is txtRatingRating) Then
            ' An empty rating or counter box becomes "0", so it always holds a number.
            If sender.Text = "" Then sender.Text = "0"
        End If

        If sender Is txtYear Then

            Dim strBegin1 As String
            Dim strBegin2 As String

            ' The mask and tail are set again here as well as in the scroll handler, because the
            ' user may have shortened the text after picking a format.
            Select Case YearFormat.Value
                Case 0

                    txtYear.Mask = "####"

                Case 1

                    txtYear.Mask = "####-##"

                    If txtYear.Text.Length < 7 Then

                        strBegin1 = System.DateTime.Now.Year.ToString() & "-01"

                        txtYear.Text &= strBegin1.Substring(txtYear.Text.Length)

                    End If

                    ' The month is read by position after padding, so Substring(5, 2) is always in
                    ' range. A month of "13" or "00" fails the 1 to 12 test and becomes "01".
                    If Val(txtYear.Text.Substring(5, 2)) > 12 Or Val(txtYear.Text.Substring(5, 2)) < 1 Then
                        txtYear.Text = txtYear.Text.Substring(0, 4) & "-01"
                    End If

                Case 2

                    txtYear.Mask = "####-##-##"

                    If txtYear.Text.Length < 10 Then

                        strBegin2 = System.DateTime.Now.Year.ToString() & "-01-01"
                        txtYear.Text &= strBegin2.Substring(txtYear.Text.Length)

                    End If

                    If Val(txtYear.Text.Substring(5, 2)) > 12 Or Val(txtYear.Text.Substring(5, 2)) < 1 Then
                        ' Only the month is replaced. The text from index 7 on, the "-" and the
                        ' day, is kept.
                        txtYear.Text = txtYear.Text.Substring(0, 4) & "-01" & txtYear.Text.Substring(7)
                    End If

                    If Val(txtYear.Text.Substring(8, 2)) > 31 Or Val(txtYear.Text.Substring(8, 2)) < 1 Then
                        ' A day outside 1 to 31, such as "32" or "00", is replaced with "01". The
                        ' first seven characters are kept.
                        txtYear.Text = txtYear.Text.Substring(0, 7) & "-01"
                    End If

            End Select

            txtYear.Text.TrimStart("0")

            ' A year shorter than four characters is zero-padded on the left, so "7" becomes
            ' "0007".
            If txtYear.Text.Length < 4 Then txtYear.Text = txtYear.Text.PadLeft(4, "0")
            ' A year part whose value is zero or less clears the whole field, so an all-zero year
            ' is not kept.
            If Val(txtYear.Text.Substring(0, 4)) <= 0 Then txtYear.Text = ""

        End If

        If sender Is txtTORY Then

            Dim strBegin1 As String
            Dim strBegin2 As String

            Select Case TORYFormat.Value
                Case 0

                    txtTORY.Mask = "####"

                    ' For the year-only format this field is padded on the right, so "19" becomes
                    ' "1900". The left pad further down then has no effect for this format.
                    If txtTORY.Text.Length < 4 Then txtTORY.Text = txtTORY.Text.PadRight(4, "0")

                Case 1

                    txtTORY.Mask = "####-##"

                    If txtTORY.Text.Length < 7 Then

                        strBegin1 = System.DateTime.Now.Year.ToString() & "-01"

                        txtTORY.Text &= strBegin1.Substring(txtTORY.Text.Length)

                    End If

                    ' The month and day repair below works like the txtYear branch, using
                    ' TORYFormat as the selector.
                    If Val(txtTORY.Text.Substring(5, 2)) > 12 Or Val(txtTORY.Text.Substring(5, 2)) < 1 Then
                        txtTORY.Text = txtTORY.Text.Substring(0, 4) & "-01"
                    End If

                Case 2

                    txtTORY.Mask = "####-##-##"

                    If txtTORY.Text.Length < 10 Then

                        strBegin2 = System.DateTime.Now.Year.ToString() & "-01-01"

                        txtTORY.Text &= strBegin2.Substring(txtTORY.Text.Length)

                    End If

                    If Val(txtTORY.Text.Substring(5, 2)) > 12 Or Val(txtTORY.Text.Substring(5, 2)) < 1 Then
                        txtTORY.Text = txtTORY.Text.Substring(0, 4) & "-01" & txtTORY.Text.Substring(7)
                    End If

                    If Val(txtTORY.Text.Substring(8, 2)) > 31 Or Val(txtTORY.Text.Substring(8, 2)) < 1 Then
                        txtTORY.Text = txtTORY.Text.Substring(0, 7) & "-01"
                    End If

            End Select

            txtTORY.Text.TrimStart("0")

            If txtTORY.Text.Length < 4 Then txtTORY.Text = txtTORY.Text.PadLeft(4, "0")
            ' As with txtYear, a year part whose value is not above zero leaves the field empty.
            If Val(txtTORY.Text.Substring(0, 4)) <= 0 Then txtTORY.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Selects all the text of an editor when it gains focus, so typing replaces the old value.
    ''' </summary>
    Private Sub Select_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtSelected.Enter, cmbMedia.Enter, txtComment.Enter, cmbCLanguage.Enter, txtAlbum.Enter, _
    txtTitle.Enter, txtLDescriptor.Enter, cmbLLanguage.Enter, cmbPicType.Enter, txtPicPath.Enter, _
    txtPDescriptor.Enter, txtBand.Enter, txtComposer.Enter, txtModified.Enter, txtConductor.Enter, _
    txtContent.Enter, txtSubTitle.Enter, txtOArtist.Enter, txtOAlbum.Enter, txtOLyWriter.Enter, _
    txtOFilename.Enter, txtOOwner.Enter, txtPayURL.Enter, txtINetRadioURL.Enter, txtAudioSRCURL.Enter, _
    txtCopyInfURL.Enter, txtArtistURL.Enter, txtAudioFileURL.Enter, txtCOMMInfURL.Enter, txtPubURL.Enter, _
    txtRatingUser.Enter, txtRatingRating.Enter, txtRatingCounter.Enter, txtWXXXContent.Enter, txtWXXXDesc.Enter, _
    txtTXXXContent.Enter, txtTXXXDesc.Enter, cmbGenre.Enter, cmbArtist.Enter, txtSortArtist.Enter, _
    txtSortTitle.Enter, txtSortAlbum.Enter, txtLyWriter.Enter, txtEncoded.Enter, txtPublisher.Enter, _
    txtCopyright.Enter, txtInvPerson.Enter, txtInvFunction.Enter, txtMusicianName.Enter, txtMusicianInst.Enter, _
    txtBPM.Enter, txtYear.Enter, txtTORY.Enter, cmbCDescriptor.Enter

        ' The call is late bound on sender, so every control in the Handles list must offer
        ' Select(start, length) and Text.
        sender.Select(0, sender.Text.Length)

    End Sub

    Private Sub btnV1Artist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Artist.Click

        ' Each of these buttons copies a V1 value into the matching field only when the value is
        ' set. An empty string or zero leaves the field as it is.
        If MP3.V1TAG.Artist <> "" Then cmbArtist.Text = MP3.V1TAG.Artist

    End Sub

    Private Sub btnV1Title_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Title.Click

        If MP3.V1TAG.Title <> "" Then txtTitle.Text = MP3.V1TAG.Title

    End Sub

    Private Sub btnV1Album_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Album.Click

        If MP3.V1TAG.Album <> "" Then txtAlbum.Text = MP3.V1TAG.Album

    End Sub

    Private Sub btnV1Year_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Year.Click

        ' The V1 year is zero-padded to four digits and given "-01-01", which matches the full
        ' date mask. For example, 85 becomes "0085-01-01".
        If MP3.V1TAG.Year <> 0 Then txtYear.Text = MP3.V1TAG.Year.ToString().Trim(" "c).PadLeft(4, "0") & "-01-01"

    End Sub

    Private Sub btnV1Track_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Track.Click

        If MP3.V1TAG.Tracknumber <> 0 Then txtTrack1.Text = MP3.V1TAG.Tracknumber.ToString()

    End Sub

    Private Sub btnV1Genre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV1Genre.Click

        ' The SingleGC setting chooses the target. When it is off, the genre is added to the
        ' multi-genre list unless it is already there. When it is on, it replaces the combo text.
        ' The placeholder "< undefined >" is never copied.
        If objSettings.SingleGC = False Then
            If (MP3.V1TAG.GenreText <> "< undefined >") And (GenreList.Items.Contains(MP3.V1TAG.GenreText) = False) Then GenreList.Items.Add(MP3.V1TAG.GenreText)
        Else
            If (MP3.V1TAG.GenreText <> "< undefined >") Then cmbGenre.Text = MP3.V1TAG.GenreText
        End If

    End Sub

    ''' <summary>
    ''' Copies the V2 fields back into the V1 tag. A field is copied only when it is non-empty and
    ''' differs from the V1 value, and each copy sets TAGPresent and the file's Changed flag.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click

        If (cmbArtist.Text <> "") And (MP3.V1TAG.Artist <> cmbArtist.Text) Then
            MP3.V1TAG.Artist = cmbArtist.Text
            MP3.V1TAG.TAGPresent = True
            MP3.Changed = True
        End If

        If (txtTitle.Text <> "") And (MP3.V1TAG.Title <> txtTitle.Text) Then
            MP3.V1TAG.Title = txtTitle.Text
            MP3.V1TAG.TAGPresent = True
            MP3.Changed = True
        End If

        If (txtAlbum.Text <> "") And (MP3.V1TAG.Album <> txtAlbum.Text) Then
            MP3.V1TAG.Album = txtAlbum.Text
            MP3.V1TAG.TAGPresent = True
            MP3.Changed = True
        End If

        If txtYear.Text <> "" Then
            ' Only the first four characters, the year part, are exported. The comparison is made
            ' on text, and the value is stored through Val.
            If MP3.V1TAG.Year.ToString() <> txtYear.Text.Substring(0, 4) Then
                MP3.V1TAG.Year = Val(txtYear.Text.Substring(0, 4))
                MP3.V1TAG.TAGPresent = True
                MP3.Changed = True
            End If
        End If

        If (txtTrack1.Text <> "") And (MP3.V1TAG.Tracknumber <> Val(txtTrack1.Text)) Then
            MP3.V1TAG.Tracknumber = Val(txtTrack1.Text)
            MP3.V1TAG.TAGPresent = True
            MP3.Changed = True
        End If

        ' V1 holds a single genre and a single comment, so only the first item of each list is
        ' used.
        If (GenreList.Items.Count > 0) Then
            If (MP3.V1TAG.GenreText <> GenreList.Items(0)) Then
                MP3.V1TAG.GenreText = GenreList.Items(0)
                MP3.V1TAG.TAGPresent = True
                MP3.Changed = True
            End If
        End If

        If (CommentList.Items.Count > 0) Then
            ' The comment list items carry frame objects in Tag, and their Content text becomes
            ' the V1 comment.
            If (MP3.V1TAG.Comment <> CommentList.Items(0).Tag.Content) Then
                MP3.V1TAG.Comment = CommentList.Items(0).Tag.Content
                MP3.V1TAG.TAGPresent = True
                MP3.Changed = True
            End If
        End If

        ' Refreshes the main window's row for the focused file so that it shows the new V1 values.
        MainForm.UpdateListItem(MainForm.MP3View.FocusedItem, False)
    End Sub

    ''' <summary>
    ''' Turns the format chosen in cmbFormat into parts and passes them, with the focused file's
    ''' Tag, to GetInfo to fill the fields from the filename.
    ''' </summary>
    Private Sub btnGet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGet.Click

        Dim strFormat As String = ""
        Dim pArray As ArrayList
        Dim TagFormat As New FilenameToTAGFormat

        strFormat = cmbFormat.Text.TrimStart(" "c)
        ' Text up to the first colon is treated as a label and dropped, and so is one leading
        ' backslash. For example, "Name: \X" becomes "X".
        If strFormat.IndexOf(":") >= 0 Then strFormat = strFormat.Substring(strFormat.IndexOf(":") + 1).TrimStart(" "c)
        If strFormat.StartsWith("\") Then strFormat = strFormat.Substring(1)

        Select Case FormatReplaceCheck(strFormat, FormatReplace.TAG)
            Case FormatReplaceFeedback.InvalidFormat
                ' A format that fails the check sets DialogResult to None, which keeps the dialog
                ' from closing. A warning is shown and nothing is parsed.
                Me.DialogResult = DialogResult.None
                MsgBox(objResources.ResStrings("InvalidFormat"), MsgBoxStyle.Exclamation)
                Exit Sub
            Case FormatReplaceFeedback.InvalidCharFormat
                Me.DialogResult = DialogResult.None
                MsgBox(objResources.ResStrings("InvalidCharFormat"), MsgBoxStyle.Exclamation)
                Exit Sub
        End Select

        ' The second argument to Create is passed as 2 here, and the parts it produces are read
        ' from Parts.
        TagFormat.Create(strFormat, 2)
        pArray = TagFormat.Parts

        GetInfo(MainForm.MP3View.FocusedItem.Tag, pArray)

    End Sub

    ''' <summary>
    ''' Sets the header text of every list column from the resource strings, which keeps the headers
    ''' in the current UI language.
    ''' </summary>
    Private Sub AddColumnText()

        '####################
        ' Comment list...
        '####################

        CommentList.Columns(0).Text = objResources.ResStrings.Item("DialogCol04")
        CommentList.Columns(1).Text = objResources.ResStrings.Item("DialogCol05")
        CommentList.Columns(2).Text = objResources.ResStrings.Item("DialogCol06")

        '####################
        ' TIPL/TMCL list...
        '####################

        TIPLList.Columns(0).Text = objResources.ResStrings.Item("DialogCol07")
        TIPLList.Columns(1).Text = objResources.ResStrings.Item("DialogCol08")

        TMCLList.Columns(0).Text = objResources.ResStrings.Item("DialogCol09")
        TMCLList.Columns(1).Text = objResources.ResStrings.Item("DialogCol10")

        '####################
        ' Picture list...
        '####################

        PicList.Columns(0).Text = objResources.ResStrings.Item("DialogCol11")
        PicList.Columns(1).Text = objResources.ResStrings.Item("DialogCol12")
        PicList.Columns(2).Text = objResources.ResStrings.Item("DialogCol13")
        PicList.Columns(3).Text = objResources.ResStrings.Item("DialogCol14")

        '####################
        ' Lyrics list...
        '####################

        LyricsList.Columns(0).Text = objResources.ResStrings.Item("DialogCol15")
        LyricsList.Columns(1).Text = objResources.ResStrings.Item("DialogCol16")
        LyricsList.Columns(2).Text = objResources.ResStrings.Item("DialogCol17")

        '####################
        ' Rating list...
        '####################

        RatingList.Columns(0).Text = objResources.ResStrings.Item("DialogCol18")
        RatingList.Columns(1).Text = objResources.ResStrings.Item("DialogCol19")
        RatingList.Columns(2).Text = objResources.ResStrings.Item("DialogCol20")

        '####################
        ' TXXX list...
        '####################

        TXXXList.Columns(0).Text = objResources.ResStrings.Item("DialogCol21")
        TXXXList.Columns(1).Text = objResources.ResStrings.Item("DialogCol22")

        '####################
        ' WXXX list...
        '####################

        WXXXList.Columns(0).Text = objResources.ResStrings.Item("DialogCol21")
        WXXXList.Columns(1).Text = objResources.ResStrings.Item("DialogCol22")

        '#################################
        ' Not currently supported list...
        '#################################

        NotSupportList.Columns(0).Text = objResources.ResStrings.Item("DialogCol23")
        NotSupportList.Columns(1).Text = objResources.ResStrings.Item("DialogCol24")

    End Sub

#End Region

End Class
