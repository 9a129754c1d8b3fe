Imports System.IO

''' <summary>
''' The program's start and the helpers both dialogs call.
''' </summary>
Public Module main

    Public Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        objResources = New Resources(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages" & Path.DirectorySeparatorChar & "English.txt"))
        Dim frm As New frmMain
        For Each strArg As String In args
            frm.AddPath(strArg)
        Next
        Application.Run(frm)
    End Sub

    ''' <summary>
    ''' Keeps the form's size and position under its name.
    ''' </summary>
    Public Sub SaveFormSettings(ByVal frm As Form)
        objSettings.FormBounds(frm.Name) = frm.Bounds
    End Sub

    ''' <summary>
    ''' Puts back the size and position that SaveFormSettings kept for this form, if any.
    ''' </summary>
    Public Sub LoadFormSettings(ByVal frm As Form)
        If objSettings.FormBounds.ContainsKey(frm.Name) Then
            frm.StartPosition = FormStartPosition.Manual
            frm.Bounds = CType(objSettings.FormBounds(frm.Name), Rectangle)
        End If
    End Sub

    ''' <summary>
    ''' Fills a dialog's combo boxes from the settings' lists; the comment language is the one last
    ''' chosen, and the lyrics language starts the same.
    ''' </summary>
    Public Sub FillLists(ByVal cmbGenre As ComboBox, ByVal cmbCLanguage As ComboBox, ByVal cmbLLanguage As ComboBox, ByVal cmbArtist As ComboBox, ByVal cmbCDescriptor As ComboBox)
        cmbGenre.Items.AddRange(objSettings.Genres.ToArray)
        cmbCLanguage.Items.AddRange(objSettings.Languages.ToArray)
        cmbLLanguage.Items.AddRange(objSettings.Languages.ToArray)
        cmbArtist.Items.AddRange(objSettings.Artists.ToArray)
        cmbCDescriptor.Items.AddRange(objSettings.CommDescriptors.ToArray)
        If objSettings.V2Language < cmbCLanguage.Items.Count Then cmbCLanguage.SelectedIndex = objSettings.V2Language
        cmbLLanguage.SelectedIndex = cmbCLanguage.SelectedIndex
    End Sub

    ''' <summary>
    ''' The path relative to the folder, e.g. pics/a.jpg or ../a.jpg; a path on another root stays
    ''' absolute. A path that is already relative is taken as relative to the folder.
    ''' </summary>
    Public Function GetRelativePath(ByVal strFolder As String, ByVal strPath As String) As String
        Dim chrSep As Char = Path.DirectorySeparatorChar
        Dim strFull As String = Path.GetFullPath(Path.Combine(strFolder, strPath))
        If Path.GetPathRoot(Path.GetFullPath(strFolder)) <> Path.GetPathRoot(strFull) Then Return strFull
        Dim astrFolder() As String = Path.GetFullPath(strFolder).TrimEnd(chrSep).Split(chrSep)
        Dim astrPath() As String = strFull.Split(chrSep)
        Dim i As Integer = 0
        While i < astrFolder.Length AndAlso i < astrPath.Length - 1 AndAlso astrFolder(i) = astrPath(i)
            i += 1
        End While
        Dim strResult As String = ""
        For j As Integer = i To astrFolder.Length - 1
            strResult &= ".." & chrSep
        Next
        Return strResult & String.Join(chrSep, astrPath, i, astrPath.Length - i)
    End Function

    ''' <summary>
    ''' Only text files are offered. The file is loaded as plain text and replaces the current
    ''' lyrics, and any load error is shown rather than raised.
    ''' </summary>
    Public Sub LoadLyricsFile(ByVal OpenFileDialog As OpenFileDialog, ByVal txtLyrics As RichTextBox)
        OpenFileDialog.Filter = "*.TXT|*.TXT;*.txt"
        OpenFileDialog.FilterIndex = 1

        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                txtLyrics.LoadFile(OpenFileDialog.FileName, RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The number the field shows, kept within its Minimum and Maximum. Mono's NumericUpDown can
    ''' keep the old Value after a number typed as one key.
    ''' </summary>
    Public Function FieldValue(ByVal Field As NumericUpDown) As Decimal
        Return Math.Min(Math.Max(CDec(Val(Field.Text)), Field.Minimum), Field.Maximum)
    End Function

    ''' <summary>
    ''' The row whose first column is Key (and third column Language, when given), or -1.
    ''' </summary>
    Public Function FindRow(ByVal List As ListView, ByVal Key As String, Optional ByVal Language As String = Nothing) As Integer
        For Each item As ListViewItem In List.Items
            If item.Text = Key And (Language Is Nothing OrElse item.SubItems(2).Text = Language) Then Return item.Index
        Next
        Return -1
    End Function

    ''' <summary>
    ''' A row with Tag = Frame, added at the end (Index -1) or put in place of row Index. It starts
    ''' checked: in lists with checkboxes only checked rows are written.
    ''' </summary>
    Public Function PutRow(ByVal List As ListView, ByVal Index As Integer, ByVal Frame As Object, ByVal ParamArray Texts() As String) As ListViewItem
        Dim item As New ListViewItem(Texts)
        item.Tag = Frame
        item.Checked = True
        If Index < 0 Then Return List.Items.Add(item)
        List.Items.RemoveAt(Index)
        Return List.Items.Insert(Index, item)
    End Function

    ''' <summary>
    ''' The rows as pairs "first column NUL second column" joined by NUL (TIPL, IPLS, TMCL).
    ''' </summary>
    Public Function ListPairs(ByVal List As ListView) As String
        Dim strContent As String = ""
        For Each item As ListViewItem In List.Items
            strContent &= ControlChars.NullChar & item.Text & ControlChars.NullChar & item.SubItems(1).Text
        Next
        If strContent <> "" Then strContent = strContent.Substring(1)
        Return strContent
    End Function

End Module
