' Declares the controls, components and private working state of the Windows Forms form frmTAG2 as
' one part of a partial class, so code in the other parts of the same class shares these fields.
' By type and name the fields fall into groups: text boxes, combo boxes and labels for single
' values; list views with column headers and add, remove and move buttons for repeating entries;
' and a picture box, file dialog and two streams for image data. Option Explicit and Option Strict
' apply per file, so here every variable must be declared and implicit narrowing conversions and
' late binding are rejected.
Option Explicit On 
Option Strict On

Imports System.IO

Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form
#Region "Declare Variables"
    ''' <summary>
    ''' Because these fields are declared WithEvents, methods anywhere in the class can handle their
    ''' events through Handles clauses. Assigning a new object to such a field detaches those
    ''' handlers from the old object and attaches them to the new one, while a field left as Nothing
    ''' raises no events.
    ''' </summary>
    Friend WithEvents lblGenre As System.Windows.Forms.Label
    Friend WithEvents lblYear As System.Windows.Forms.Label
    ''' <summary>
    ''' The field has the same name as its type, which Visual Basic allows. Inside this class, a
    ''' bare OpenFileDialog refers to this instance rather than to the type, so shared members of
    ''' the type need the full System.Windows.Forms name.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmbMedia As System.Windows.Forms.ComboBox
    Friend WithEvents lblOf2 As System.Windows.Forms.Label
    Friend WithEvents lblOf1 As System.Windows.Forms.Label
    Friend WithEvents lblPosMedia As System.Windows.Forms.Label
    Friend WithEvents btnV1Artist As System.Windows.Forms.Button
    Friend WithEvents btnV1Year As System.Windows.Forms.Button
    Friend WithEvents btnV1Track As System.Windows.Forms.Button
    Friend WithEvents btnV1Album As System.Windows.Forms.Button
    Friend WithEvents btnV1Title As System.Windows.Forms.Button
    ''' <summary>
    ''' Panels only group and lay out child controls. A child's Location is measured from its
    ''' panel's client area, not from the form's.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnRemoveGenre As System.Windows.Forms.Button
    Friend WithEvents btnAddGenre As System.Windows.Forms.Button
    Friend WithEvents btnMoveGenre As System.Windows.Forms.Button
    ''' <summary>
    ''' ColumnHeader objects do nothing alone; they take effect once added to a ListView's Columns
    ''' collection. Their order there sets the column index, and SubItems(n) of each ListViewItem
    ''' lines up with column n, with SubItems(0) being the item text.
    ''' </summary>
    Friend WithEvents colDescriptor As System.Windows.Forms.ColumnHeader
    Friend WithEvents colComment As System.Windows.Forms.ColumnHeader
    Friend WithEvents colLanguage As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmbCLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents btnMoveComment As System.Windows.Forms.Button
    Friend WithEvents btnRemoveComment As System.Windows.Forms.Button
    Friend WithEvents btnAddComment As System.Windows.Forms.Button
    Friend WithEvents CommentList As System.Windows.Forms.ListView
    Friend WithEvents btnV1Genre As System.Windows.Forms.Button
    Friend WithEvents btnV1Comment As System.Windows.Forms.Button
    ''' <summary>
    ''' HScrollBar.Value stays between Minimum and Maximum minus LargeChange plus one when changed
    ''' by the user. For example, with Minimum 0, Maximum 10 and LargeChange 5, dragging can reach
    ''' only 6, which matters if the scroll bar is used as a selector.
    ''' </summary>
    Friend WithEvents YearFormat As System.Windows.Forms.HScrollBar
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAddLyrics As System.Windows.Forms.Button
    Friend WithEvents txtLDescriptor As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LyricsList As System.Windows.Forms.ListView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnMoveLyrics As System.Windows.Forms.Button
    Friend WithEvents btnRemoveLyrics As System.Windows.Forms.Button
    Friend WithEvents cmbLLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPicType As System.Windows.Forms.ComboBox
    Friend WithEvents PicList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnGetPic As System.Windows.Forms.Button
    Friend WithEvents chkPicInclude As System.Windows.Forms.CheckBox
    Friend WithEvents txtPicPath As System.Windows.Forms.TextBox
    Friend WithEvents txtPDescriptor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal clamped to Minimum and Maximum. Under Option Strict On,
    ''' assigning it to an Integer needs an explicit conversion such as CInt, which rounds half to
    ''' even, so 2.5 becomes 2.
    ''' </summary>
    Friend WithEvents txtDigits As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnRemovePicture As System.Windows.Forms.Button
    Friend WithEvents btnAddPicture As System.Windows.Forms.Button
    Friend WithEvents lblCOMM As System.Windows.Forms.Label
    Friend WithEvents lblCOMMLan As System.Windows.Forms.Label
    Friend WithEvents lblCOMMDesc As System.Windows.Forms.Label
    Friend WithEvents lblMediaTyp As System.Windows.Forms.Label
    Friend WithEvents lblPicPath As System.Windows.Forms.Label
    Friend WithEvents lblPicType As System.Windows.Forms.Label
    Friend WithEvents lblPicDesc As System.Windows.Forms.Label
    Friend WithEvents lblLyrics As System.Windows.Forms.Label
    Friend WithEvents lblLyLan As System.Windows.Forms.Label
    Friend WithEvents lblLyDesc As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtBand As System.Windows.Forms.TextBox
    Friend WithEvents txtComposer As System.Windows.Forms.TextBox
    Friend WithEvents txtModified As System.Windows.Forms.TextBox
    Friend WithEvents txtConductor As System.Windows.Forms.TextBox
    Friend WithEvents lblBand As System.Windows.Forms.Label
    Friend WithEvents lblComposer As System.Windows.Forms.Label
    Friend WithEvents lblConductor As System.Windows.Forms.Label
    Friend WithEvents lblModified As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtContent As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblSubTitle As System.Windows.Forms.Label
    Friend WithEvents lblContent As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txtOArtist As System.Windows.Forms.TextBox
    Friend WithEvents lblOArtist As System.Windows.Forms.Label
    Friend WithEvents txtOAlbum As System.Windows.Forms.TextBox
    Friend WithEvents txtOLyWriter As System.Windows.Forms.TextBox
    Friend WithEvents txtOFilename As System.Windows.Forms.TextBox
    Friend WithEvents lblOFilename As System.Windows.Forms.Label
    Friend WithEvents lblOLyWriter As System.Windows.Forms.Label
    Friend WithEvents lblOAlbum As System.Windows.Forms.Label
    Friend WithEvents txtOOwner As System.Windows.Forms.TextBox
    Friend WithEvents lblOOwner As System.Windows.Forms.Label
    Friend WithEvents lblBPM As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtPayURL As System.Windows.Forms.TextBox
    Friend WithEvents txtINetRadioURL As System.Windows.Forms.TextBox
    Friend WithEvents txtAudioSRCURL As System.Windows.Forms.TextBox
    Friend WithEvents txtCopyInfURL As System.Windows.Forms.TextBox
    Friend WithEvents txtArtistURL As System.Windows.Forms.TextBox
    Friend WithEvents txtAudioFileURL As System.Windows.Forms.TextBox
    Friend WithEvents txtSortArtist As System.Windows.Forms.TextBox
    Friend WithEvents TORYFormat As System.Windows.Forms.HScrollBar
    Friend WithEvents lblNot As System.Windows.Forms.Label
    Friend WithEvents txtCOMMInfURL As System.Windows.Forms.TextBox
    Friend WithEvents lblCOMMInfURL As System.Windows.Forms.Label
    Friend WithEvents txtPubURL As System.Windows.Forms.TextBox
    Friend WithEvents Content As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPubURL As System.Windows.Forms.Label
    Friend WithEvents lblPayURL As System.Windows.Forms.Label
    Friend WithEvents FrameID As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblINetRadioURL As System.Windows.Forms.Label
    ''' <summary>
    ''' The ToolTip is a component, not a control. One instance serves every control on the form
    ''' through SetToolTip, which keeps a separate text for each control.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents NotSupportList As System.Windows.Forms.ListView
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents TXXXList As System.Windows.Forms.ListView
    Friend WithEvents txtTXXXDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblTXXXDesc As System.Windows.Forms.Label
    Friend WithEvents lblTXXXContent As System.Windows.Forms.Label
    Friend WithEvents btnAddTXXX As System.Windows.Forms.Button
    Friend WithEvents btnRemoveTXXX As System.Windows.Forms.Button
    Friend WithEvents txtTXXXContent As System.Windows.Forms.TextBox
    Friend WithEvents WXXXList As System.Windows.Forms.ListView
    Friend WithEvents GenreList As System.Windows.Forms.ListBox
    Friend WithEvents txtWXXXDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblWXXXDesc As System.Windows.Forms.Label
    Friend WithEvents lblWXXXContent As System.Windows.Forms.Label
    Friend WithEvents btnAddWXXX As System.Windows.Forms.Button
    Friend WithEvents btnRemoveWXXX As System.Windows.Forms.Button
    Friend WithEvents txtWXXXContent As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblAudioSRCURL As System.Windows.Forms.Label
    Friend WithEvents lblAudioFileURL As System.Windows.Forms.Label
    Friend WithEvents lblArtistURL As System.Windows.Forms.Label
    Friend WithEvents lblCopyInfURL As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblArtist As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblSelected As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents btnAddRating As System.Windows.Forms.Button
    Friend WithEvents btnRemoveRating As System.Windows.Forms.Button
    Friend WithEvents btnMoveRating As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' PictureBox shows whatever Image is assigned to it. Replacing the Image does not dispose the
    ''' previous one.
    ''' </summary>
    Friend WithEvents APICView As System.Windows.Forms.PictureBox
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblRatingRating As System.Windows.Forms.Label
    Friend WithEvents txtSelected As System.Windows.Forms.TextBox
    Friend WithEvents lblAlbum As System.Windows.Forms.Label
    Friend WithEvents lblRatingCounter As System.Windows.Forms.Label
    Friend WithEvents RatingList As System.Windows.Forms.ListView
    Friend WithEvents lblTrack As System.Windows.Forms.Label
    Friend WithEvents lblRatingUser As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents txtRatingUser As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like txtDigits, the two rating NumericUpDown fields yield Decimal values that need explicit
    ''' conversion under Option Strict On. Setting Value outside Minimum and Maximum in code throws
    ''' ArgumentOutOfRangeException rather than clamping.
    ''' </summary>
    Friend WithEvents txtRatingCounter As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtRatingRating As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAlbum As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These two combo boxes use the project type ComboBoxAutoComplete from the ID3_TagIT namespace
    ''' instead of the standard ComboBox.
    ''' </summary>
    Friend WithEvents cmbGenre As ID3_TagIT.ComboBoxAutoComplete
    Friend WithEvents cmbArtist As ID3_TagIT.ComboBoxAutoComplete

    ''' <summary>
    ''' The remaining fields are Private and not WithEvents, so they are invisible outside this
    ''' class and Handles clauses cannot bind to their events. Each stays Nothing until code in the
    ''' class assigns it.
    ''' </summary>
    Private MainForm As frmMain
    ''' <summary>
    ''' As with OpenFileDialog, the field shares its type's name. In the As clause MP3 names the
    ''' type, but in statements within the class a bare MP3 resolves to this field.
    ''' </summary>
    Private MP3 As MP3
    ''' <summary>
    ''' A Control reference held here keeps the control reachable. Using it after the control is
    ''' disposed raises ObjectDisposedException for most operations.
    ''' </summary>
    Private FocusControl As Control

    ''' <summary>
    ''' An open FileStream holds an operating-system file handle, and depending on its FileShare
    ''' mode other readers or writers may be blocked. The handle is released only on Close or
    ''' Dispose, not merely when the field is overwritten.
    ''' </summary>
    Private PicFStream As FileStream
    ''' <summary>
    ''' A MemoryStream keeps its bytes in managed memory and tracks Position separately from Length.
    ''' After writing, Position must be set back to 0 before the same bytes can be read from the
    ''' start.
    ''' </summary>
    Private PicMStream As MemoryStream

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region
End Class
