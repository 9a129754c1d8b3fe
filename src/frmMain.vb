Imports System.IO

''' <summary>
''' The main window: one row per MP3 file, the row's Tag holding its MP3 object.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row's Tag holds its MP3; the handlers below cast it back to read or save the file.
    ''' </summary>
    Friend WithEvents MP3View As New ListView
    Friend WithEvents mnuOpen As New MenuItem("&Open...", Nothing, Shortcut.CtrlO)
    Friend WithEvents mnuSave As New MenuItem("&Save", Nothing, Shortcut.CtrlS)
    Friend WithEvents mnuUndo As New MenuItem("&Undo", Nothing, Shortcut.CtrlZ)
    Friend WithEvents mnuEditTAG2 As New MenuItem("Edit TAG Ver. &2...")
    Friend WithEvents mnuMultiTAG2 As New MenuItem("&Multiple Edit TAG Ver. 2...")

    Public Sub New()
        Me.Text = "ID3-TagIT"
        Me.Name = "frmMain"
        Me.ClientSize = New Size(900, 500)
        Me.Menu = New MainMenu(New MenuItem() {New MenuItem("&File", New MenuItem() {mnuOpen, mnuSave}), _
            New MenuItem("&Edit", New MenuItem() {mnuUndo, mnuEditTAG2, mnuMultiTAG2})})
        ' Undo starts disabled and is switched only through UnDoEnable, after saving or undoing.
        mnuUndo.Enabled = False
        MP3View.Dock = DockStyle.Fill
        MP3View.View = View.Details
        MP3View.FullRowSelect = True
        MP3View.MultiSelect = True
        MP3View.HideSelection = False
        For Each strColumn As String In New String() {"File", "Artist", "Title", "Album", "Track", "Year", "Genre", "Length"}
            ' The File column is 200 wide and every other column is 100.
            MP3View.Columns.Add(strColumn, If(strColumn = "File", 200, 100))
        Next
        Me.Controls.Add(MP3View)
    End Sub

#Region " Files "
    ''' <summary>
    ''' A file is listed; a folder lists its *.mp3 files.
    ''' </summary>
    Public Sub AddPath(ByVal strPath As String)
        ' For a folder, only its own *.mp3 files are listed, sorted so the rows appear in name
        ' order.
        If Directory.Exists(strPath) Then
            Dim astrFiles() As String = Directory.GetFiles(strPath, "*.mp3")
            Array.Sort(astrFiles)
            For Each strFile As String In astrFiles
                AddFile(strFile)
            Next
        Else
            ' Any path that is not a folder is added as a file, as it stands.
            AddFile(strPath)
        End If
    End Sub

    Public Function AddFile(ByVal strFile As String) As ListViewItem
        Dim item As New ListViewItem
        ' The MP3 is stored in Tag before the row is filled, because UpdateListItem reads it from
        ' there.
        item.Tag = New MP3(strFile)
        MP3View.Items.Add(item)
        ' False because the MP3 object was only just created, so there is nothing to read again.
        UpdateListItem(item, False)
        Return item
    End Function

    ''' <summary>
    ''' Shows the row's MP3 (Ver. 2 where present, else Ver. 1); with True the file is read again first.
    ''' </summary>
    Public Sub UpdateListItem(ByVal item As ListViewItem, ByVal vbooReread As Boolean)
        Dim MP3 As MP3 = CType(item.Tag, MP3)
        If vbooReread Then MP3.Reload()
        ' The row starts from the Ver. 1 values; the Track, Year and Genre cells stay blank unless
        ' a Ver. 1 tag is present.
        Dim astrText() As String = {MP3.FI.Name, MP3.V1TAG.Artist, MP3.V1TAG.Title, MP3.V1TAG.Album, "", "", "", ""}
        If MP3.V1TAG.TAGPresent Then
            If MP3.V1TAG.Tracknumber <> 0 Then astrText(4) = MP3.V1TAG.Tracknumber.ToString
            If MP3.V1TAG.Year <> 0 Then astrText(5) = MP3.V1TAG.Year.ToString
            ' A genre of 255 leaves the cell blank.
            If MP3.V1TAG.Genre <> 255 Then astrText(6) = MP3.V1TAG.GenreText
        End If
        ' Index 0 is unused, so astrID(i) lines up with column i. The year comes from TYER in a
        ' 2.3 tag and from TDRC otherwise.
        Dim astrID() As String = {"", "TPE1", "TIT2", "TALB", "TRCK", If(MP3.V2TAG.TAGVersion = 3, "TYER", "TDRC"), "TCON"}
        For i As Integer = 1 To 6
            ' A Ver. 2 frame overrides the Ver. 1 value, using the first frame with that ID.
            ' Values separated by null characters are joined, so "Rock" NUL "Pop" shows as "Rock;
            ' Pop".
            If MP3.V2TAG.FrameExists(astrID(i)) Then astrText(i) = CStr(MP3.V2TAG.GetFrame(astrID(i)).Content).Replace(ControlChars.NullChar, "; ")
        Next
        ' For example, 185000 ms is shown as 3:05.
        astrText(7) = TimeSpan.FromMilliseconds(MP3.DurationMS).ToString("m\:ss")
        ' The cells are rebuilt: Text fills the first cell and the loop adds seven more, one for
        ' each of the eight columns.
        item.SubItems.Clear()
        item.Text = astrText(0)
        For i As Integer = 1 To 7
            item.SubItems.Add(astrText(i))
        Next
        ' A bold row marks a file with unsaved changes.
        item.Font = New Font(MP3View.Font, If(MP3.Changed, FontStyle.Bold, FontStyle.Regular))
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOpen.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "*.mp3|*.mp3;*.MP3"
        dlg.Multiselect = True
        If dlg.ShowDialog(Me) = DialogResult.OK Then
            For Each strFile As String In dlg.FileNames
                AddFile(strFile)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes every changed file and shows it as read again. The undo steps go: their tags point
    ''' into the files as they were (embedded pictures).
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSave.Click
        UNDOList.Clear()
        UnDoEnable(False, False)
        For Each item As ListViewItem In MP3View.Items
            If CType(item.Tag, MP3).Changed Then
                CType(item.Tag, MP3).Save()
                UpdateListItem(item, False)
            End If
        Next
    End Sub
#End Region

#Region " Edit "
    Private Sub mnuEditTAG2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditTAG2.Click
        ' frmTAG2 works on the focused row, so there must be one.
        If MP3View.FocusedItem Is Nothing Then Exit Sub
        Dim frm As New frmTAG2(Me)
        frm.ShowDialog(Me)
        ' Prev and Next in the dialog move the focus, so this refreshes the row the dialog ended
        ' on.
        UpdateListItem(MP3View.FocusedItem, False)
    End Sub

    Private Sub MP3View_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles MP3View.DoubleClick
        mnuEditTAG2_Click(sender, e)
    End Sub

    Private Sub MP3View_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MP3View.KeyDown
        ' Enter opens the editor, just as a double-click does.
        If e.KeyCode = Keys.Enter Then mnuEditTAG2_Click(sender, e)
    End Sub

    Private Sub mnuMultiTAG2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuMultiTAG2.Click
        ' Multiple edit needs at least two selected rows.
        If MP3View.SelectedItems.Count < 2 Then Exit Sub
        Dim frm As New frmTAG2Multi(Me)
        frm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Enables or disables Edit > Undo.
    ''' </summary>
    Public Sub UnDoEnable(ByVal vbooEnabled As Boolean, ByVal vbooChanged As Boolean)
        mnuUndo.Enabled = vbooEnabled
    End Sub

    ''' <summary>
    ''' Puts back the tags of the last undo step.
    ''' </summary>
    Private Sub mnuUndo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUndo.Click
        If UNDOList.Count = 0 Then Exit Sub
        ' The last entry is the newest step: a list of V2UndoEntry, which can cover several files.
        For Each entry As V2UndoEntry In CType(UNDOList(UNDOList.Count - 1), ArrayList)
            entry.Undo()
        Next
        ' The step is dropped only after all its entries have been undone.
        UNDOList.RemoveAt(UNDOList.Count - 1)
        ' Every row is refreshed because one step can change tags in many files.
        For Each item As ListViewItem In MP3View.Items
            UpdateListItem(item, False)
        Next
        ' Undo stays enabled while older steps remain.
        UnDoEnable(UNDOList.Count > 0, True)
    End Sub
#End Region

End Class
