' Declares the controls and shared state of a Windows Forms form, as one part of the partial class
' frmTAG2Multi. The Imports line lets FileStream and MemoryStream be written without the System.IO
' prefix. Every field here starts as Nothing or False until some member of the class assigns it.
Imports System.IO

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, any method with a Handles clause on one of them follows
    ''' the field. Assigning a new control to the field moves those handlers to the new instance,
    ''' and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblDigits As System.Windows.Forms.Label
    Friend WithEvents txtDigits As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbMedia As System.Windows.Forms.ComboBox
    Friend WithEvents lblOf2 As System.Windows.Forms.Label
    Friend WithEvents lblOf1 As System.Windows.Forms.Label
    Friend WithEvents lblPosMedia As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnRemoveGenre As System.Windows.Forms.Button
    Friend WithEvents btnAddGenre As System.Windows.Forms.Button
    Friend WithEvents colDescriptor As System.Windows.Forms.ColumnHeader
    Friend WithEvents colComment As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLanguage As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmbCLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnRemoveComment As System.Windows.Forms.Button
    Friend WithEvents btnAddComment As System.Windows.Forms.Button
    Friend WithEvents CommentList As System.Windows.Forms.ListView
    Friend WithEvents YearFormat As System.Windows.Forms.HScrollBar
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAddLyrics As System.Windows.Forms.Button
    Friend WithEvents txtLDescriptor As System.Windows.Forms.TextBox
    Friend WithEvents LyricsList As System.Windows.Forms.ListView
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents btnRemoveLyrics As System.Windows.Forms.Button
    Friend WithEvents cmbLLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPicType As System.Windows.Forms.ComboBox
    Friend WithEvents PicList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblGenre As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnGetPic As System.Windows.Forms.Button
    Friend WithEvents chkPicInclude As System.Windows.Forms.CheckBox
    Friend WithEvents txtPicPath As System.Windows.Forms.TextBox
    Friend WithEvents txtPDescriptor As System.Windows.Forms.TextBox
    Friend WithEvents btnRemovePicture As System.Windows.Forms.Button
    Friend WithEvents lblArtist As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblAlbum As System.Windows.Forms.Label
    Friend WithEvents txtAlbum As System.Windows.Forms.TextBox
    Friend WithEvents GenreList As System.Windows.Forms.ListBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents APICView As System.Windows.Forms.PictureBox
    Friend WithEvents lblTrack As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This is a private reference typed as frmMain, and it stays Nothing until the class assigns
    ''' it.
    ''' </summary>
    Private MainForm As frmMain

    ''' <summary>
    ''' Dim at class level makes these three Boolean fields Private, and each starts as False. Their
    ''' names do not show when they are set.
    ''' </summary>
    Dim vbooCommentMoved As Boolean
    Dim vbooLyricsMoved As Boolean
    Dim vbooRatingMoved As Boolean

    ''' <summary>
    ''' Both stream fields are Private and start as Nothing. Code that reads them must check for
    ''' Nothing first.
    ''' </summary>
    Dim PicFStream As FileStream
    Dim PicMStream As MemoryStream

    ''' <summary>
    ''' This IContainer field is private and starts as Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
End Class
