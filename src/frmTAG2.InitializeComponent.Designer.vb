Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTAG2))
        Me.lblSelected = New System.Windows.Forms.Label
        Me.txtSelected = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblCommDescInfo = New System.Windows.Forms.Label
        Me.cmbCDescriptor = New ID3_TagIT.ComboBoxAutoComplete
        Me.btnV1Comment = New System.Windows.Forms.Button
        Me.btnMoveComment = New System.Windows.Forms.Button
        Me.btnRemoveComment = New System.Windows.Forms.Button
        Me.btnAddComment = New System.Windows.Forms.Button
        Me.lblCOMM = New System.Windows.Forms.Label
        Me.lblCOMMLan = New System.Windows.Forms.Label
        Me.lblCOMMDesc = New System.Windows.Forms.Label
        Me.cmbCLanguage = New System.Windows.Forms.ComboBox
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.CommentList = New System.Windows.Forms.ListView
        Me.colDescriptor = New System.Windows.Forms.ColumnHeader
        Me.colComment = New System.Windows.Forms.ColumnHeader
        Me.colLanguage = New System.Windows.Forms.ColumnHeader
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbGenre = New ID3_TagIT.ComboBoxAutoComplete
        Me.btnV1Genre = New System.Windows.Forms.Button
        Me.lblGenreInfo = New System.Windows.Forms.Label
        Me.btnMoveGenre = New System.Windows.Forms.Button
        Me.btnRemoveGenre = New System.Windows.Forms.Button
        Me.btnAddGenre = New System.Windows.Forms.Button
        Me.lblGenre = New System.Windows.Forms.Label
        Me.GenreList = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtPOS2 = New AMS.TextBox.IntegerTextBox
        Me.txtPOS1 = New AMS.TextBox.IntegerTextBox
        Me.txtTrack2 = New AMS.TextBox.IntegerTextBox
        Me.txtTrack1 = New AMS.TextBox.IntegerTextBox
        Me.txtYear = New AMS.TextBox.MaskedTextBox
        Me.txtBPM = New AMS.TextBox.NumericTextBox
        Me.cmbArtist = New ID3_TagIT.ComboBoxAutoComplete
        Me.lblBPM = New System.Windows.Forms.Label
        Me.YearFormat = New System.Windows.Forms.HScrollBar
        Me.btnV1Title = New System.Windows.Forms.Button
        Me.btnV1Album = New System.Windows.Forms.Button
        Me.btnV1Track = New System.Windows.Forms.Button
        Me.btnV1Year = New System.Windows.Forms.Button
        Me.btnV1Artist = New System.Windows.Forms.Button
        Me.lblOf2 = New System.Windows.Forms.Label
        Me.lblOf1 = New System.Windows.Forms.Label
        Me.txtAlbum = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblAlbum = New System.Windows.Forms.Label
        Me.lblPosMedia = New System.Windows.Forms.Label
        Me.lblYear = New System.Windows.Forms.Label
        Me.lblTrack = New System.Windows.Forms.Label
        Me.lblArtist = New System.Windows.Forms.Label
        Me.btnTLEN = New System.Windows.Forms.Button
        Me.txtTLEN = New AMS.TextBox.IntegerTextBox
        Me.lblTLEN = New System.Windows.Forms.Label
        Me.cmbMedia = New System.Windows.Forms.ComboBox
        Me.lblMediaTyp = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.txtSortArtist = New System.Windows.Forms.TextBox
        Me.txtSortTitle = New System.Windows.Forms.TextBox
        Me.txtSortAlbum = New System.Windows.Forms.TextBox
        Me.lblAlbumSort = New System.Windows.Forms.Label
        Me.lblTitleSort = New System.Windows.Forms.Label
        Me.lblArtistSort = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtTORY = New AMS.TextBox.MaskedTextBox
        Me.lblOYearInfo = New System.Windows.Forms.Label
        Me.TORYFormat = New System.Windows.Forms.HScrollBar
        Me.lblOYear = New System.Windows.Forms.Label
        Me.txtOOwner = New System.Windows.Forms.TextBox
        Me.lblOOwner = New System.Windows.Forms.Label
        Me.txtOArtist = New System.Windows.Forms.TextBox
        Me.lblOArtist = New System.Windows.Forms.Label
        Me.txtOAlbum = New System.Windows.Forms.TextBox
        Me.txtOLyWriter = New System.Windows.Forms.TextBox
        Me.txtOFilename = New System.Windows.Forms.TextBox
        Me.lblOFilename = New System.Windows.Forms.Label
        Me.lblOLyWriter = New System.Windows.Forms.Label
        Me.lblOAlbum = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtContent = New System.Windows.Forms.TextBox
        Me.txtSubTitle = New System.Windows.Forms.TextBox
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.lblContent = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtComposer = New System.Windows.Forms.TextBox
        Me.lblComposer = New System.Windows.Forms.Label
        Me.txtBand = New System.Windows.Forms.TextBox
        Me.txtModified = New System.Windows.Forms.TextBox
        Me.txtConductor = New System.Windows.Forms.TextBox
        Me.lblConductor = New System.Windows.Forms.Label
        Me.lblModified = New System.Windows.Forms.Label
        Me.lblBand = New System.Windows.Forms.Label
        Me.txtCopyright = New System.Windows.Forms.TextBox
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.txtLyWriter = New System.Windows.Forms.TextBox
        Me.txtEncoded = New System.Windows.Forms.TextBox
        Me.txtPublisher = New System.Windows.Forms.TextBox
        Me.lblPublisher = New System.Windows.Forms.Label
        Me.lblEncoded = New System.Windows.Forms.Label
        Me.lblLyWriter = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.lblMusicianInfo = New System.Windows.Forms.Label
        Me.txtMusicianName = New System.Windows.Forms.TextBox
        Me.btnRemoveMusician = New System.Windows.Forms.Button
        Me.btnAddMusician = New System.Windows.Forms.Button
        Me.lblMusicianName = New System.Windows.Forms.Label
        Me.lblMusicianInst = New System.Windows.Forms.Label
        Me.txtMusicianInst = New System.Windows.Forms.TextBox
        Me.TMCLList = New System.Windows.Forms.ListView
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.txtInvPerson = New System.Windows.Forms.TextBox
        Me.btnRemoveInv = New System.Windows.Forms.Button
        Me.btnAddInv = New System.Windows.Forms.Button
        Me.lblInvPerson = New System.Windows.Forms.Label
        Me.lblInvFunction = New System.Windows.Forms.Label
        Me.txtInvFunction = New System.Windows.Forms.TextBox
        Me.TIPLList = New System.Windows.Forms.ListView
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.chkPicRelativPath = New System.Windows.Forms.CheckBox
        Me.btnExPic = New System.Windows.Forms.Button
        Me.btnRemovePicture = New System.Windows.Forms.Button
        Me.btnAddPicture = New System.Windows.Forms.Button
        Me.btnGetPic = New System.Windows.Forms.Button
        Me.chkPicInclude = New System.Windows.Forms.CheckBox
        Me.lblPicPath = New System.Windows.Forms.Label
        Me.txtPicPath = New System.Windows.Forms.TextBox
        Me.PicList = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.lblPicType = New System.Windows.Forms.Label
        Me.lblPicDesc = New System.Windows.Forms.Label
        Me.cmbPicType = New System.Windows.Forms.ComboBox
        Me.txtPDescriptor = New System.Windows.Forms.TextBox
        Me.APICView = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txtLyrics = New System.Windows.Forms.RichTextBox
        Me.btnLyricsFile = New System.Windows.Forms.Button
        Me.btnMoveLyrics = New System.Windows.Forms.Button
        Me.btnRemoveLyrics = New System.Windows.Forms.Button
        Me.btnAddLyrics = New System.Windows.Forms.Button
        Me.lblLyrics = New System.Windows.Forms.Label
        Me.lblLyLan = New System.Windows.Forms.Label
        Me.lblLyDesc = New System.Windows.Forms.Label
        Me.cmbLLanguage = New System.Windows.Forms.ComboBox
        Me.txtLDescriptor = New System.Windows.Forms.TextBox
        Me.LyricsList = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.lblInfo = New System.Windows.Forms.Label
        Me.btnMoveRating = New System.Windows.Forms.Button
        Me.btnRemoveRating = New System.Windows.Forms.Button
        Me.btnAddRating = New System.Windows.Forms.Button
        Me.RatingList = New System.Windows.Forms.ListView
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.txtRatingCounter = New System.Windows.Forms.NumericUpDown
        Me.txtRatingRating = New System.Windows.Forms.NumericUpDown
        Me.txtRatingUser = New System.Windows.Forms.TextBox
        Me.lblRatingRating = New System.Windows.Forms.Label
        Me.lblRatingCounter = New System.Windows.Forms.Label
        Me.lblRatingUser = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.txtCOMMInfURL = New System.Windows.Forms.TextBox
        Me.lblCOMMInfURL = New System.Windows.Forms.Label
        Me.txtPubURL = New System.Windows.Forms.TextBox
        Me.lblPubURL = New System.Windows.Forms.Label
        Me.txtPayURL = New System.Windows.Forms.TextBox
        Me.lblPayURL = New System.Windows.Forms.Label
        Me.txtINetRadioURL = New System.Windows.Forms.TextBox
        Me.lblINetRadioURL = New System.Windows.Forms.Label
        Me.txtAudioSRCURL = New System.Windows.Forms.TextBox
        Me.lblAudioSRCURL = New System.Windows.Forms.Label
        Me.txtCopyInfURL = New System.Windows.Forms.TextBox
        Me.txtArtistURL = New System.Windows.Forms.TextBox
        Me.txtAudioFileURL = New System.Windows.Forms.TextBox
        Me.lblAudioFileURL = New System.Windows.Forms.Label
        Me.lblArtistURL = New System.Windows.Forms.Label
        Me.lblCopyInfURL = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.txtWXXXContent = New System.Windows.Forms.TextBox
        Me.btnRemoveWXXX = New System.Windows.Forms.Button
        Me.btnAddWXXX = New System.Windows.Forms.Button
        Me.lblWXXXContent = New System.Windows.Forms.Label
        Me.lblWXXXDesc = New System.Windows.Forms.Label
        Me.txtWXXXDesc = New System.Windows.Forms.TextBox
        Me.WXXXList = New System.Windows.Forms.ListView
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.txtTXXXContent = New System.Windows.Forms.TextBox
        Me.btnRemoveTXXX = New System.Windows.Forms.Button
        Me.btnAddTXXX = New System.Windows.Forms.Button
        Me.lblTXXXContent = New System.Windows.Forms.Label
        Me.lblTXXXDesc = New System.Windows.Forms.Label
        Me.txtTXXXDesc = New System.Windows.Forms.TextBox
        Me.TXXXList = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.lblNot = New System.Windows.Forms.Label
        Me.NotSupportList = New System.Windows.Forms.ListView
        Me.FrameID = New System.Windows.Forms.ColumnHeader
        Me.Content = New System.Windows.Forms.ColumnHeader
        Me.txtDigits = New System.Windows.Forms.NumericUpDown
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.SelectionBar = New DevComponents.DotNetBar.ExplorerBar
        Me.TAGV2grpTAG = New DevComponents.DotNetBar.ExplorerBarGroupItem
        Me.TAGV2ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2grpTransfer = New DevComponents.DotNetBar.ExplorerBarGroupItem
        Me.btnImport = New DevComponents.DotNetBar.ButtonItem
        Me.btnExport = New DevComponents.DotNetBar.ButtonItem
        Me.btnGet = New DevComponents.DotNetBar.ButtonItem
        Me.TAGV2grpCommands = New DevComponents.DotNetBar.ExplorerBarGroupItem
        Me.btnPrev = New DevComponents.DotNetBar.ButtonItem
        Me.btnNext = New DevComponents.DotNetBar.ButtonItem
        Me.btnSwapAT = New DevComponents.DotNetBar.ButtonItem
        Me.btnSwapAA = New DevComponents.DotNetBar.ButtonItem
        Me.btnSwapTA = New DevComponents.DotNetBar.ButtonItem
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblDigits = New System.Windows.Forms.Label
        Me.TopPanel = New DevComponents.DotNetBar.PanelEx
        Me.panDetail = New System.Windows.Forms.Panel
        Me.panMain = New System.Windows.Forms.Panel
        Me.panOriginal = New System.Windows.Forms.Panel
        Me.panInvolved = New System.Windows.Forms.Panel
        Me.panPic = New System.Windows.Forms.Panel
        Me.panLyrics = New System.Windows.Forms.Panel
        Me.panWeb = New System.Windows.Forms.Panel
        Me.panRating = New System.Windows.Forms.Panel
        Me.panUser = New System.Windows.Forms.Panel
        Me.panNot = New System.Windows.Forms.Panel
        Me.ButtomPanel = New DevComponents.DotNetBar.PanelEx
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.txtRatingCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRatingRating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.txtDigits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        Me.panDetail.SuspendLayout()
        Me.panMain.SuspendLayout()
        Me.panOriginal.SuspendLayout()
        Me.panInvolved.SuspendLayout()
        Me.panPic.SuspendLayout()
        Me.panLyrics.SuspendLayout()
        Me.panWeb.SuspendLayout()
        Me.panRating.SuspendLayout()
        Me.panUser.SuspendLayout()
        Me.panNot.SuspendLayout()
        Me.ButtomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSelected
        '
        Me.lblSelected.BackColor = System.Drawing.Color.White
        Me.lblSelected.ForeColor = System.Drawing.Color.Black
        Me.lblSelected.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSelected.Location = New System.Drawing.Point(8, 24)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(104, 16)
        Me.lblSelected.TabIndex = 107
        Me.lblSelected.Text = "Selected file:"
        '
        'txtSelected
        '
        Me.txtSelected.BackColor = System.Drawing.Color.White
        Me.txtSelected.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSelected.ForeColor = System.Drawing.Color.Black
        Me.txtSelected.Location = New System.Drawing.Point(112, 24)
        Me.txtSelected.Name = "txtSelected"
        Me.txtSelected.ReadOnly = True
        Me.txtSelected.Size = New System.Drawing.Size(544, 13)
        Me.txtSelected.TabIndex = 108
        Me.txtSelected.TabStop = False
        Me.txtSelected.Text = ""
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblCommDescInfo)
        Me.Panel3.Controls.Add(Me.cmbCDescriptor)
        Me.Panel3.Controls.Add(Me.btnV1Comment)
        Me.Panel3.Controls.Add(Me.btnMoveComment)
        Me.Panel3.Controls.Add(Me.btnRemoveComment)
        Me.Panel3.Controls.Add(Me.btnAddComment)
        Me.Panel3.Controls.Add(Me.lblCOMM)
        Me.Panel3.Controls.Add(Me.lblCOMMLan)
        Me.Panel3.Controls.Add(Me.lblCOMMDesc)
        Me.Panel3.Controls.Add(Me.cmbCLanguage)
        Me.Panel3.Controls.Add(Me.txtComment)
        Me.Panel3.Controls.Add(Me.CommentList)
        Me.Panel3.Location = New System.Drawing.Point(8, 264)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(648, 184)
        Me.Panel3.TabIndex = 2
        '
        'lblCommDescInfo
        '
        Me.lblCommDescInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCommDescInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCommDescInfo.Location = New System.Drawing.Point(8, 112)
        Me.lblCommDescInfo.Name = "lblCommDescInfo"
        Me.lblCommDescInfo.Size = New System.Drawing.Size(120, 64)
        Me.lblCommDescInfo.TabIndex = 47
        Me.lblCommDescInfo.Text = "Predefined comment descriptors can be set under Edit Libraries (Options menu)"
        Me.lblCommDescInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbCDescriptor
        '
        Me.cmbCDescriptor.Autocomplete = True
        Me.cmbCDescriptor.ItemHeight = 13
        Me.cmbCDescriptor.Location = New System.Drawing.Point(136, 6)
        Me.cmbCDescriptor.Name = "cmbCDescriptor"
        Me.cmbCDescriptor.Size = New System.Drawing.Size(264, 21)
        Me.cmbCDescriptor.TabIndex = 36
        '
        'btnV1Comment
        '
        Me.btnV1Comment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Comment.Location = New System.Drawing.Point(408, 80)
        Me.btnV1Comment.Name = "btnV1Comment"
        Me.btnV1Comment.Size = New System.Drawing.Size(232, 20)
        Me.btnV1Comment.TabIndex = 44
        Me.btnV1Comment.Text = "<- Ver. 1"
        '
        'btnMoveComment
        '
        Me.btnMoveComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveComment.Location = New System.Drawing.Point(408, 56)
        Me.btnMoveComment.Name = "btnMoveComment"
        Me.btnMoveComment.Size = New System.Drawing.Size(232, 20)
        Me.btnMoveComment.TabIndex = 43
        Me.btnMoveComment.Text = "Move Comment to top"
        '
        'btnRemoveComment
        '
        Me.btnRemoveComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveComment.Location = New System.Drawing.Point(408, 32)
        Me.btnRemoveComment.Name = "btnRemoveComment"
        Me.btnRemoveComment.Size = New System.Drawing.Size(232, 20)
        Me.btnRemoveComment.TabIndex = 42
        Me.btnRemoveComment.Text = "Remove Comment"
        '
        'btnAddComment
        '
        Me.btnAddComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddComment.Location = New System.Drawing.Point(408, 8)
        Me.btnAddComment.Name = "btnAddComment"
        Me.btnAddComment.Size = New System.Drawing.Size(232, 20)
        Me.btnAddComment.TabIndex = 41
        Me.btnAddComment.Text = "Add Comment"
        '
        'lblCOMM
        '
        Me.lblCOMM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMM.Location = New System.Drawing.Point(8, 56)
        Me.lblCOMM.Name = "lblCOMM"
        Me.lblCOMM.Size = New System.Drawing.Size(128, 16)
        Me.lblCOMM.TabIndex = 39
        Me.lblCOMM.Text = "&Comment:"
        '
        'lblCOMMLan
        '
        Me.lblCOMMLan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMMLan.Location = New System.Drawing.Point(8, 32)
        Me.lblCOMMLan.Name = "lblCOMMLan"
        Me.lblCOMMLan.Size = New System.Drawing.Size(128, 16)
        Me.lblCOMMLan.TabIndex = 37
        Me.lblCOMMLan.Text = "Comment &Language:"
        '
        'lblCOMMDesc
        '
        Me.lblCOMMDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMMDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblCOMMDesc.Name = "lblCOMMDesc"
        Me.lblCOMMDesc.Size = New System.Drawing.Size(128, 16)
        Me.lblCOMMDesc.TabIndex = 35
        Me.lblCOMMDesc.Text = "Comment &Descriptor:"
        '
        'cmbCLanguage
        '
        Me.cmbCLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCLanguage.ItemHeight = 13
        Me.cmbCLanguage.Location = New System.Drawing.Point(136, 30)
        Me.cmbCLanguage.Name = "cmbCLanguage"
        Me.cmbCLanguage.Size = New System.Drawing.Size(264, 21)
        Me.cmbCLanguage.TabIndex = 38
        '
        'txtComment
        '
        Me.txtComment.AcceptsReturn = True
        Me.txtComment.Location = New System.Drawing.Point(136, 56)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(264, 48)
        Me.txtComment.TabIndex = 40
        Me.txtComment.Text = ""
        '
        'CommentList
        '
        Me.CommentList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colDescriptor, Me.colComment, Me.colLanguage})
        Me.CommentList.FullRowSelect = True
        Me.CommentList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.CommentList.Location = New System.Drawing.Point(136, 112)
        Me.CommentList.MultiSelect = False
        Me.CommentList.Name = "CommentList"
        Me.CommentList.Size = New System.Drawing.Size(504, 64)
        Me.CommentList.TabIndex = 45
        Me.CommentList.View = System.Windows.Forms.View.Details
        '
        'colDescriptor
        '
        Me.colDescriptor.Text = "Descriptor"
        Me.colDescriptor.Width = 124
        '
        'colComment
        '
        Me.colComment.Text = "Comment"
        Me.colComment.Width = 262
        '
        'colLanguage
        '
        Me.colLanguage.Text = "Language"
        Me.colLanguage.Width = 91
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmbGenre)
        Me.Panel2.Controls.Add(Me.btnV1Genre)
        Me.Panel2.Controls.Add(Me.lblGenreInfo)
        Me.Panel2.Controls.Add(Me.btnMoveGenre)
        Me.Panel2.Controls.Add(Me.btnRemoveGenre)
        Me.Panel2.Controls.Add(Me.btnAddGenre)
        Me.Panel2.Controls.Add(Me.lblGenre)
        Me.Panel2.Controls.Add(Me.GenreList)
        Me.Panel2.Location = New System.Drawing.Point(8, 144)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(648, 112)
        Me.Panel2.TabIndex = 1
        '
        'cmbGenre
        '
        Me.cmbGenre.Autocomplete = True
        Me.cmbGenre.ItemHeight = 13
        Me.cmbGenre.Location = New System.Drawing.Point(136, 6)
        Me.cmbGenre.Name = "cmbGenre"
        Me.cmbGenre.Size = New System.Drawing.Size(232, 21)
        Me.cmbGenre.TabIndex = 29
        '
        'btnV1Genre
        '
        Me.btnV1Genre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Genre.Location = New System.Drawing.Point(512, 32)
        Me.btnV1Genre.Name = "btnV1Genre"
        Me.btnV1Genre.Size = New System.Drawing.Size(128, 20)
        Me.btnV1Genre.TabIndex = 33
        Me.btnV1Genre.Text = "<- Ver. 1"
        '
        'lblGenreInfo
        '
        Me.lblGenreInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGenreInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGenreInfo.Location = New System.Drawing.Point(376, 64)
        Me.lblGenreInfo.Name = "lblGenreInfo"
        Me.lblGenreInfo.Size = New System.Drawing.Size(264, 40)
        Me.lblGenreInfo.TabIndex = 29
        Me.lblGenreInfo.Text = "Note: Many programs only show the first genre entered. So move the important genr" & _
            "e to the top of the list."
        '
        'btnMoveGenre
        '
        Me.btnMoveGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveGenre.Location = New System.Drawing.Point(376, 32)
        Me.btnMoveGenre.Name = "btnMoveGenre"
        Me.btnMoveGenre.Size = New System.Drawing.Size(128, 20)
        Me.btnMoveGenre.TabIndex = 32
        Me.btnMoveGenre.Text = "Move Genre to top"
        '
        'btnRemoveGenre
        '
        Me.btnRemoveGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveGenre.Location = New System.Drawing.Point(512, 8)
        Me.btnRemoveGenre.Name = "btnRemoveGenre"
        Me.btnRemoveGenre.Size = New System.Drawing.Size(128, 20)
        Me.btnRemoveGenre.TabIndex = 31
        Me.btnRemoveGenre.Text = "Remove Genre"
        '
        'btnAddGenre
        '
        Me.btnAddGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddGenre.Location = New System.Drawing.Point(376, 8)
        Me.btnAddGenre.Name = "btnAddGenre"
        Me.btnAddGenre.Size = New System.Drawing.Size(128, 20)
        Me.btnAddGenre.TabIndex = 30
        Me.btnAddGenre.Text = "Add Genre"
        '
        'lblGenre
        '
        Me.lblGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGenre.Location = New System.Drawing.Point(8, 8)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.Size = New System.Drawing.Size(128, 16)
        Me.lblGenre.TabIndex = 28
        Me.lblGenre.Text = "&Genre:"
        '
        'GenreList
        '
        Me.GenreList.Location = New System.Drawing.Point(136, 32)
        Me.GenreList.Name = "GenreList"
        Me.GenreList.Size = New System.Drawing.Size(232, 69)
        Me.GenreList.TabIndex = 34
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtPOS2)
        Me.Panel1.Controls.Add(Me.txtPOS1)
        Me.Panel1.Controls.Add(Me.txtTrack2)
        Me.Panel1.Controls.Add(Me.txtTrack1)
        Me.Panel1.Controls.Add(Me.txtYear)
        Me.Panel1.Controls.Add(Me.txtBPM)
        Me.Panel1.Controls.Add(Me.cmbArtist)
        Me.Panel1.Controls.Add(Me.lblBPM)
        Me.Panel1.Controls.Add(Me.YearFormat)
        Me.Panel1.Controls.Add(Me.btnV1Title)
        Me.Panel1.Controls.Add(Me.btnV1Album)
        Me.Panel1.Controls.Add(Me.btnV1Track)
        Me.Panel1.Controls.Add(Me.btnV1Year)
        Me.Panel1.Controls.Add(Me.btnV1Artist)
        Me.Panel1.Controls.Add(Me.lblOf2)
        Me.Panel1.Controls.Add(Me.lblOf1)
        Me.Panel1.Controls.Add(Me.txtAlbum)
        Me.Panel1.Controls.Add(Me.txtTitle)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblAlbum)
        Me.Panel1.Controls.Add(Me.lblPosMedia)
        Me.Panel1.Controls.Add(Me.lblYear)
        Me.Panel1.Controls.Add(Me.lblTrack)
        Me.Panel1.Controls.Add(Me.lblArtist)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 128)
        Me.Panel1.TabIndex = 0
        '
        'txtPOS2
        '
        Me.txtPOS2.AllowNegative = False
        Me.txtPOS2.DigitsInGroup = 0
        Me.txtPOS2.Flags = 65536
        Me.txtPOS2.Location = New System.Drawing.Point(576, 102)
        Me.txtPOS2.MaxDecimalPlaces = 0
        Me.txtPOS2.MaxLength = 6
        Me.txtPOS2.MaxWholeDigits = 6
        Me.txtPOS2.Name = "txtPOS2"
        Me.txtPOS2.Prefix = ""
        Me.txtPOS2.RangeMax = 999999
        Me.txtPOS2.RangeMin = 0
        Me.txtPOS2.Size = New System.Drawing.Size(64, 20)
        Me.txtPOS2.TabIndex = 25
        '
        'txtPOS1
        '
        Me.txtPOS1.AllowNegative = False
        Me.txtPOS1.DigitsInGroup = 0
        Me.txtPOS1.Flags = 65536
        Me.txtPOS1.Location = New System.Drawing.Point(488, 102)
        Me.txtPOS1.MaxDecimalPlaces = 0
        Me.txtPOS1.MaxLength = 6
        Me.txtPOS1.MaxWholeDigits = 6
        Me.txtPOS1.Name = "txtPOS1"
        Me.txtPOS1.Prefix = ""
        Me.txtPOS1.RangeMax = 999999
        Me.txtPOS1.RangeMin = 0
        Me.txtPOS1.Size = New System.Drawing.Size(64, 20)
        Me.txtPOS1.TabIndex = 24
        '
        'txtTrack2
        '
        Me.txtTrack2.AllowNegative = False
        Me.txtTrack2.DigitsInGroup = 0
        Me.txtTrack2.Flags = 65536
        Me.txtTrack2.Location = New System.Drawing.Point(224, 102)
        Me.txtTrack2.MaxDecimalPlaces = 0
        Me.txtTrack2.MaxLength = 6
        Me.txtTrack2.MaxWholeDigits = 6
        Me.txtTrack2.Name = "txtTrack2"
        Me.txtTrack2.Prefix = ""
        Me.txtTrack2.RangeMax = 999999
        Me.txtTrack2.RangeMin = 0
        Me.txtTrack2.Size = New System.Drawing.Size(64, 20)
        Me.txtTrack2.TabIndex = 21
        '
        'txtTrack1
        '
        Me.txtTrack1.AllowNegative = False
        Me.txtTrack1.DigitsInGroup = 0
        Me.txtTrack1.Flags = 65536
        Me.txtTrack1.Location = New System.Drawing.Point(136, 102)
        Me.txtTrack1.MaxDecimalPlaces = 0
        Me.txtTrack1.MaxLength = 6
        Me.txtTrack1.MaxWholeDigits = 6
        Me.txtTrack1.Name = "txtTrack1"
        Me.txtTrack1.Prefix = ""
        Me.txtTrack1.RangeMax = 999999
        Me.txtTrack1.RangeMin = 0
        Me.txtTrack1.Size = New System.Drawing.Size(64, 20)
        Me.txtTrack1.TabIndex = 20
        '
        'txtYear
        '
        Me.txtYear.Flags = 0
        Me.txtYear.Location = New System.Drawing.Point(136, 78)
        Me.txtYear.Mask = "####-##-##"
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(112, 20)
        Me.txtYear.TabIndex = 13
        '
        'txtBPM
        '
        Me.txtBPM.AllowNegative = False
        Me.txtBPM.DigitsInGroup = 0
        Me.txtBPM.Flags = 65536
        Me.txtBPM.Location = New System.Drawing.Point(488, 78)
        Me.txtBPM.MaxDecimalPlaces = 0
        Me.txtBPM.MaxLength = 3
        Me.txtBPM.MaxWholeDigits = 3
        Me.txtBPM.Name = "txtBPM"
        Me.txtBPM.Prefix = ""
        Me.txtBPM.RangeMax = 999999
        Me.txtBPM.RangeMin = 1
        Me.txtBPM.Size = New System.Drawing.Size(152, 20)
        Me.txtBPM.TabIndex = 18
        '
        'cmbArtist
        '
        Me.cmbArtist.Autocomplete = True
        Me.cmbArtist.ItemHeight = 13
        Me.cmbArtist.Location = New System.Drawing.Point(136, 6)
        Me.cmbArtist.Name = "cmbArtist"
        Me.cmbArtist.Size = New System.Drawing.Size(440, 21)
        Me.cmbArtist.TabIndex = 4
        '
        'lblBPM
        '
        Me.lblBPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBPM.Location = New System.Drawing.Point(368, 80)
        Me.lblBPM.Name = "lblBPM"
        Me.lblBPM.Size = New System.Drawing.Size(128, 16)
        Me.lblBPM.TabIndex = 117
        Me.lblBPM.Text = "BP&M:"
        '
        'YearFormat
        '
        Me.YearFormat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YearFormat.LargeChange = 1
        Me.YearFormat.Location = New System.Drawing.Point(256, 80)
        Me.YearFormat.Maximum = 2
        Me.YearFormat.Name = "YearFormat"
        Me.YearFormat.Size = New System.Drawing.Size(32, 16)
        Me.YearFormat.TabIndex = 14
        '
        'btnV1Title
        '
        Me.btnV1Title.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Title.Location = New System.Drawing.Point(584, 30)
        Me.btnV1Title.Name = "btnV1Title"
        Me.btnV1Title.Size = New System.Drawing.Size(56, 20)
        Me.btnV1Title.TabIndex = 8
        Me.btnV1Title.Text = "<- Ver. 1"
        '
        'btnV1Album
        '
        Me.btnV1Album.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Album.Location = New System.Drawing.Point(584, 54)
        Me.btnV1Album.Name = "btnV1Album"
        Me.btnV1Album.Size = New System.Drawing.Size(56, 20)
        Me.btnV1Album.TabIndex = 11
        Me.btnV1Album.Text = "<- Ver. 1"
        '
        'btnV1Track
        '
        Me.btnV1Track.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Track.Location = New System.Drawing.Point(296, 102)
        Me.btnV1Track.Name = "btnV1Track"
        Me.btnV1Track.Size = New System.Drawing.Size(56, 20)
        Me.btnV1Track.TabIndex = 22
        Me.btnV1Track.Text = "<- Ver. 1"
        '
        'btnV1Year
        '
        Me.btnV1Year.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Year.Location = New System.Drawing.Point(296, 78)
        Me.btnV1Year.Name = "btnV1Year"
        Me.btnV1Year.Size = New System.Drawing.Size(56, 20)
        Me.btnV1Year.TabIndex = 16
        Me.btnV1Year.Text = "<- Ver. 1"
        '
        'btnV1Artist
        '
        Me.btnV1Artist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnV1Artist.Location = New System.Drawing.Point(584, 6)
        Me.btnV1Artist.Name = "btnV1Artist"
        Me.btnV1Artist.Size = New System.Drawing.Size(56, 20)
        Me.btnV1Artist.TabIndex = 5
        Me.btnV1Artist.Text = "<- Ver. 1"
        '
        'lblOf2
        '
        Me.lblOf2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOf2.Location = New System.Drawing.Point(560, 104)
        Me.lblOf2.Name = "lblOf2"
        Me.lblOf2.Size = New System.Drawing.Size(16, 16)
        Me.lblOf2.TabIndex = 21
        Me.lblOf2.Text = "/"
        '
        'lblOf1
        '
        Me.lblOf1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOf1.Location = New System.Drawing.Point(208, 104)
        Me.lblOf1.Name = "lblOf1"
        Me.lblOf1.Size = New System.Drawing.Size(16, 16)
        Me.lblOf1.TabIndex = 16
        Me.lblOf1.Text = "/"
        '
        'txtAlbum
        '
        Me.txtAlbum.Location = New System.Drawing.Point(136, 54)
        Me.txtAlbum.Name = "txtAlbum"
        Me.txtAlbum.Size = New System.Drawing.Size(440, 20)
        Me.txtAlbum.TabIndex = 10
        Me.txtAlbum.Text = ""
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(136, 30)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(440, 20)
        Me.txtTitle.TabIndex = 7
        Me.txtTitle.Text = ""
        '
        'lblTitle
        '
        Me.lblTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle.TabIndex = 6
        Me.lblTitle.Text = "&Title:"
        '
        'lblAlbum
        '
        Me.lblAlbum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAlbum.Location = New System.Drawing.Point(8, 56)
        Me.lblAlbum.Name = "lblAlbum"
        Me.lblAlbum.Size = New System.Drawing.Size(128, 16)
        Me.lblAlbum.TabIndex = 9
        Me.lblAlbum.Text = "Al&bum:"
        '
        'lblPosMedia
        '
        Me.lblPosMedia.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPosMedia.Location = New System.Drawing.Point(368, 104)
        Me.lblPosMedia.Name = "lblPosMedia"
        Me.lblPosMedia.Size = New System.Drawing.Size(120, 16)
        Me.lblPosMedia.TabIndex = 23
        Me.lblPosMedia.Text = "Position in media &set:"
        '
        'lblYear
        '
        Me.lblYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYear.Location = New System.Drawing.Point(8, 80)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(128, 16)
        Me.lblYear.TabIndex = 12
        Me.lblYear.Text = "&Year (date) of recording:"
        '
        'lblTrack
        '
        Me.lblTrack.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTrack.Location = New System.Drawing.Point(8, 104)
        Me.lblTrack.Name = "lblTrack"
        Me.lblTrack.Size = New System.Drawing.Size(128, 16)
        Me.lblTrack.TabIndex = 19
        Me.lblTrack.Text = "Trac&k number:"
        '
        'lblArtist
        '
        Me.lblArtist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblArtist.Location = New System.Drawing.Point(8, 8)
        Me.lblArtist.Name = "lblArtist"
        Me.lblArtist.Size = New System.Drawing.Size(128, 16)
        Me.lblArtist.TabIndex = 3
        Me.lblArtist.Text = "Lead &Artist:"
        '
        'btnTLEN
        '
        Me.btnTLEN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTLEN.Location = New System.Drawing.Point(312, 32)
        Me.btnTLEN.Name = "btnTLEN"
        Me.btnTLEN.Size = New System.Drawing.Size(112, 20)
        Me.btnTLEN.TabIndex = 30
        Me.btnTLEN.Text = "Length from file"
        '
        'txtTLEN
        '
        Me.txtTLEN.AllowNegative = False
        Me.txtTLEN.DigitsInGroup = 0
        Me.txtTLEN.Flags = 65536
        Me.txtTLEN.Location = New System.Drawing.Point(168, 32)
        Me.txtTLEN.MaxDecimalPlaces = 0
        Me.txtTLEN.MaxLength = 10
        Me.txtTLEN.MaxWholeDigits = 10
        Me.txtTLEN.Name = "txtTLEN"
        Me.txtTLEN.Prefix = ""
        Me.txtTLEN.RangeMax = 9999999999
        Me.txtTLEN.RangeMin = 0
        Me.txtTLEN.Size = New System.Drawing.Size(136, 20)
        Me.txtTLEN.TabIndex = 29
        '
        'lblTLEN
        '
        Me.lblTLEN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTLEN.Location = New System.Drawing.Point(8, 32)
        Me.lblTLEN.Name = "lblTLEN"
        Me.lblTLEN.Size = New System.Drawing.Size(152, 16)
        Me.lblTLEN.TabIndex = 28
        Me.lblTLEN.Text = "Track length (msec):"
        '
        'cmbMedia
        '
        Me.cmbMedia.ItemHeight = 13
        Me.cmbMedia.Items.AddRange(New Object() {"ANA (Other analogue media)", "CD (CD)", "DAT (DAT)", "DCC (DCC)", "DIG (Other digital media)", "DVD (DVD)", "LD (LaserDisc)", "MC (Music Cassette)", "MD (MiniDisc)", "RAD (Radio)", "REE (Reel)", "TEL (Telephone)", "TT (Turntable records)", "TV (Television)", "VID (Video)"})
        Me.cmbMedia.Location = New System.Drawing.Point(168, 6)
        Me.cmbMedia.Name = "cmbMedia"
        Me.cmbMedia.Size = New System.Drawing.Size(256, 21)
        Me.cmbMedia.TabIndex = 18
        '
        'lblMediaTyp
        '
        Me.lblMediaTyp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMediaTyp.Location = New System.Drawing.Point(8, 8)
        Me.lblMediaTyp.Name = "lblMediaTyp"
        Me.lblMediaTyp.Size = New System.Drawing.Size(152, 16)
        Me.lblMediaTyp.TabIndex = 17
        Me.lblMediaTyp.Text = "M&edia type:"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.txtSortArtist)
        Me.Panel9.Controls.Add(Me.txtSortTitle)
        Me.Panel9.Controls.Add(Me.txtSortAlbum)
        Me.Panel9.Controls.Add(Me.lblAlbumSort)
        Me.Panel9.Controls.Add(Me.lblTitleSort)
        Me.Panel9.Controls.Add(Me.lblArtistSort)
        Me.Panel9.Location = New System.Drawing.Point(8, 280)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(648, 80)
        Me.Panel9.TabIndex = 2
        '
        'txtSortArtist
        '
        Me.txtSortArtist.Location = New System.Drawing.Point(168, 6)
        Me.txtSortArtist.Name = "txtSortArtist"
        Me.txtSortArtist.Size = New System.Drawing.Size(472, 20)
        Me.txtSortArtist.TabIndex = 17
        Me.txtSortArtist.Text = ""
        '
        'txtSortTitle
        '
        Me.txtSortTitle.Location = New System.Drawing.Point(168, 54)
        Me.txtSortTitle.Name = "txtSortTitle"
        Me.txtSortTitle.Size = New System.Drawing.Size(472, 20)
        Me.txtSortTitle.TabIndex = 21
        Me.txtSortTitle.Text = ""
        '
        'txtSortAlbum
        '
        Me.txtSortAlbum.Location = New System.Drawing.Point(168, 30)
        Me.txtSortAlbum.Name = "txtSortAlbum"
        Me.txtSortAlbum.Size = New System.Drawing.Size(472, 20)
        Me.txtSortAlbum.TabIndex = 19
        Me.txtSortAlbum.Text = ""
        '
        'lblAlbumSort
        '
        Me.lblAlbumSort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAlbumSort.Location = New System.Drawing.Point(8, 32)
        Me.lblAlbumSort.Name = "lblAlbumSort"
        Me.lblAlbumSort.Size = New System.Drawing.Size(168, 16)
        Me.lblAlbumSort.TabIndex = 18
        Me.lblAlbumSort.Text = "Al&bum sort name (Ver. 2.4 only):"
        '
        'lblTitleSort
        '
        Me.lblTitleSort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitleSort.Location = New System.Drawing.Point(8, 56)
        Me.lblTitleSort.Name = "lblTitleSort"
        Me.lblTitleSort.Size = New System.Drawing.Size(160, 16)
        Me.lblTitleSort.TabIndex = 20
        Me.lblTitleSort.Text = "&Title sort name (Ver. 2.4 only):"
        '
        'lblArtistSort
        '
        Me.lblArtistSort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblArtistSort.Location = New System.Drawing.Point(8, 8)
        Me.lblArtistSort.Name = "lblArtistSort"
        Me.lblArtistSort.Size = New System.Drawing.Size(168, 16)
        Me.lblArtistSort.TabIndex = 16
        Me.lblArtistSort.Text = "&Artist sort name (Ver. 2.4 only):"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtTORY)
        Me.Panel6.Controls.Add(Me.lblOYearInfo)
        Me.Panel6.Controls.Add(Me.TORYFormat)
        Me.Panel6.Controls.Add(Me.lblOYear)
        Me.Panel6.Controls.Add(Me.txtOOwner)
        Me.Panel6.Controls.Add(Me.lblOOwner)
        Me.Panel6.Controls.Add(Me.txtOArtist)
        Me.Panel6.Controls.Add(Me.lblOArtist)
        Me.Panel6.Controls.Add(Me.txtOAlbum)
        Me.Panel6.Controls.Add(Me.txtOLyWriter)
        Me.Panel6.Controls.Add(Me.txtOFilename)
        Me.Panel6.Controls.Add(Me.lblOFilename)
        Me.Panel6.Controls.Add(Me.lblOLyWriter)
        Me.Panel6.Controls.Add(Me.lblOAlbum)
        Me.Panel6.Location = New System.Drawing.Point(8, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(648, 152)
        Me.Panel6.TabIndex = 3
        '
        'txtTORY
        '
        Me.txtTORY.Flags = 0
        Me.txtTORY.Location = New System.Drawing.Point(168, 126)
        Me.txtTORY.Mask = "####-##-##"
        Me.txtTORY.Name = "txtTORY"
        Me.txtTORY.Size = New System.Drawing.Size(112, 20)
        Me.txtTORY.TabIndex = 33
        '
        'lblOYearInfo
        '
        Me.lblOYearInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOYearInfo.Location = New System.Drawing.Point(336, 128)
        Me.lblOYearInfo.Name = "lblOYearInfo"
        Me.lblOYearInfo.Size = New System.Drawing.Size(304, 16)
        Me.lblOYearInfo.TabIndex = 36
        Me.lblOYearInfo.Text = "(In TAG Ver. 2.3 only the year entry will be saved)"
        '
        'TORYFormat
        '
        Me.TORYFormat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TORYFormat.LargeChange = 1
        Me.TORYFormat.Location = New System.Drawing.Point(288, 128)
        Me.TORYFormat.Maximum = 2
        Me.TORYFormat.Name = "TORYFormat"
        Me.TORYFormat.Size = New System.Drawing.Size(32, 16)
        Me.TORYFormat.TabIndex = 34
        '
        'lblOYear
        '
        Me.lblOYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOYear.Location = New System.Drawing.Point(8, 128)
        Me.lblOYear.Name = "lblOYear"
        Me.lblOYear.Size = New System.Drawing.Size(144, 16)
        Me.lblOYear.TabIndex = 32
        Me.lblOYear.Text = "Original release &year (date):"
        '
        'txtOOwner
        '
        Me.txtOOwner.Location = New System.Drawing.Point(168, 102)
        Me.txtOOwner.Name = "txtOOwner"
        Me.txtOOwner.Size = New System.Drawing.Size(472, 20)
        Me.txtOOwner.TabIndex = 31
        Me.txtOOwner.Text = ""
        '
        'lblOOwner
        '
        Me.lblOOwner.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOOwner.Location = New System.Drawing.Point(8, 104)
        Me.lblOOwner.Name = "lblOOwner"
        Me.lblOOwner.Size = New System.Drawing.Size(128, 16)
        Me.lblOOwner.TabIndex = 30
        Me.lblOOwner.Text = "Original &owner:"
        '
        'txtOArtist
        '
        Me.txtOArtist.Location = New System.Drawing.Point(168, 78)
        Me.txtOArtist.Name = "txtOArtist"
        Me.txtOArtist.Size = New System.Drawing.Size(472, 20)
        Me.txtOArtist.TabIndex = 29
        Me.txtOArtist.Text = ""
        '
        'lblOArtist
        '
        Me.lblOArtist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOArtist.Location = New System.Drawing.Point(8, 80)
        Me.lblOArtist.Name = "lblOArtist"
        Me.lblOArtist.Size = New System.Drawing.Size(128, 16)
        Me.lblOArtist.TabIndex = 28
        Me.lblOArtist.Text = "Original &artist:"
        '
        'txtOAlbum
        '
        Me.txtOAlbum.Location = New System.Drawing.Point(168, 6)
        Me.txtOAlbum.Name = "txtOAlbum"
        Me.txtOAlbum.Size = New System.Drawing.Size(472, 20)
        Me.txtOAlbum.TabIndex = 23
        Me.txtOAlbum.Text = ""
        '
        'txtOLyWriter
        '
        Me.txtOLyWriter.Location = New System.Drawing.Point(168, 54)
        Me.txtOLyWriter.Name = "txtOLyWriter"
        Me.txtOLyWriter.Size = New System.Drawing.Size(472, 20)
        Me.txtOLyWriter.TabIndex = 27
        Me.txtOLyWriter.Text = ""
        '
        'txtOFilename
        '
        Me.txtOFilename.Location = New System.Drawing.Point(168, 30)
        Me.txtOFilename.Name = "txtOFilename"
        Me.txtOFilename.Size = New System.Drawing.Size(472, 20)
        Me.txtOFilename.TabIndex = 25
        Me.txtOFilename.Text = ""
        '
        'lblOFilename
        '
        Me.lblOFilename.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOFilename.Location = New System.Drawing.Point(8, 32)
        Me.lblOFilename.Name = "lblOFilename"
        Me.lblOFilename.Size = New System.Drawing.Size(128, 16)
        Me.lblOFilename.TabIndex = 24
        Me.lblOFilename.Text = "Original &filename:"
        '
        'lblOLyWriter
        '
        Me.lblOLyWriter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOLyWriter.Location = New System.Drawing.Point(8, 56)
        Me.lblOLyWriter.Name = "lblOLyWriter"
        Me.lblOLyWriter.Size = New System.Drawing.Size(128, 16)
        Me.lblOLyWriter.TabIndex = 26
        Me.lblOLyWriter.Text = "Original lyrics &writer:"
        '
        'lblOAlbum
        '
        Me.lblOAlbum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOAlbum.Location = New System.Drawing.Point(8, 8)
        Me.lblOAlbum.Name = "lblOAlbum"
        Me.lblOAlbum.Size = New System.Drawing.Size(128, 16)
        Me.lblOAlbum.TabIndex = 22
        Me.lblOAlbum.Text = "Original a&lbum title:"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtContent)
        Me.Panel5.Controls.Add(Me.txtSubTitle)
        Me.Panel5.Controls.Add(Me.lblSubTitle)
        Me.Panel5.Controls.Add(Me.lblContent)
        Me.Panel5.Location = New System.Drawing.Point(8, 216)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(648, 56)
        Me.Panel5.TabIndex = 1
        '
        'txtContent
        '
        Me.txtContent.Location = New System.Drawing.Point(168, 6)
        Me.txtContent.Name = "txtContent"
        Me.txtContent.Size = New System.Drawing.Size(472, 20)
        Me.txtContent.TabIndex = 13
        Me.txtContent.Text = ""
        '
        'txtSubTitle
        '
        Me.txtSubTitle.Location = New System.Drawing.Point(168, 30)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Size = New System.Drawing.Size(472, 20)
        Me.txtSubTitle.TabIndex = 15
        Me.txtSubTitle.Text = ""
        '
        'lblSubTitle
        '
        Me.lblSubTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSubTitle.Location = New System.Drawing.Point(8, 32)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblSubTitle.TabIndex = 14
        Me.lblSubTitle.Text = "&Sub Title:"
        '
        'lblContent
        '
        Me.lblContent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblContent.Location = New System.Drawing.Point(8, 8)
        Me.lblContent.Name = "lblContent"
        Me.lblContent.Size = New System.Drawing.Size(128, 16)
        Me.lblContent.TabIndex = 12
        Me.lblContent.Text = "Con&tent Group:"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtComposer)
        Me.Panel4.Controls.Add(Me.lblComposer)
        Me.Panel4.Controls.Add(Me.txtBand)
        Me.Panel4.Controls.Add(Me.txtModified)
        Me.Panel4.Controls.Add(Me.txtConductor)
        Me.Panel4.Controls.Add(Me.lblConductor)
        Me.Panel4.Controls.Add(Me.lblModified)
        Me.Panel4.Controls.Add(Me.lblBand)
        Me.Panel4.Controls.Add(Me.txtCopyright)
        Me.Panel4.Controls.Add(Me.lblCopyright)
        Me.Panel4.Controls.Add(Me.txtLyWriter)
        Me.Panel4.Controls.Add(Me.txtEncoded)
        Me.Panel4.Controls.Add(Me.txtPublisher)
        Me.Panel4.Controls.Add(Me.lblPublisher)
        Me.Panel4.Controls.Add(Me.lblEncoded)
        Me.Panel4.Controls.Add(Me.lblLyWriter)
        Me.Panel4.Location = New System.Drawing.Point(8, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(648, 200)
        Me.Panel4.TabIndex = 0
        '
        'txtComposer
        '
        Me.txtComposer.Location = New System.Drawing.Point(168, 75)
        Me.txtComposer.Name = "txtComposer"
        Me.txtComposer.Size = New System.Drawing.Size(472, 20)
        Me.txtComposer.TabIndex = 11
        Me.txtComposer.Text = ""
        '
        'lblComposer
        '
        Me.lblComposer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblComposer.Location = New System.Drawing.Point(8, 77)
        Me.lblComposer.Name = "lblComposer"
        Me.lblComposer.Size = New System.Drawing.Size(128, 16)
        Me.lblComposer.TabIndex = 10
        Me.lblComposer.Text = "Co&mposer:"
        '
        'txtBand
        '
        Me.txtBand.Location = New System.Drawing.Point(168, 6)
        Me.txtBand.Name = "txtBand"
        Me.txtBand.Size = New System.Drawing.Size(472, 20)
        Me.txtBand.TabIndex = 5
        Me.txtBand.Text = ""
        '
        'txtModified
        '
        Me.txtModified.Location = New System.Drawing.Point(168, 52)
        Me.txtModified.Name = "txtModified"
        Me.txtModified.Size = New System.Drawing.Size(472, 20)
        Me.txtModified.TabIndex = 9
        Me.txtModified.Text = ""
        '
        'txtConductor
        '
        Me.txtConductor.Location = New System.Drawing.Point(168, 29)
        Me.txtConductor.Name = "txtConductor"
        Me.txtConductor.Size = New System.Drawing.Size(472, 20)
        Me.txtConductor.TabIndex = 7
        Me.txtConductor.Text = ""
        '
        'lblConductor
        '
        Me.lblConductor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblConductor.Location = New System.Drawing.Point(8, 31)
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Size = New System.Drawing.Size(128, 16)
        Me.lblConductor.TabIndex = 6
        Me.lblConductor.Text = "&Conductor:"
        '
        'lblModified
        '
        Me.lblModified.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblModified.Location = New System.Drawing.Point(8, 54)
        Me.lblModified.Name = "lblModified"
        Me.lblModified.Size = New System.Drawing.Size(128, 16)
        Me.lblModified.TabIndex = 8
        Me.lblModified.Text = "Modified / Remixed b&y:"
        '
        'lblBand
        '
        Me.lblBand.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBand.Location = New System.Drawing.Point(8, 8)
        Me.lblBand.Name = "lblBand"
        Me.lblBand.Size = New System.Drawing.Size(128, 16)
        Me.lblBand.TabIndex = 4
        Me.lblBand.Text = "&Band / Orchestra:"
        '
        'txtCopyright
        '
        Me.txtCopyright.Location = New System.Drawing.Point(168, 167)
        Me.txtCopyright.Name = "txtCopyright"
        Me.txtCopyright.Size = New System.Drawing.Size(472, 20)
        Me.txtCopyright.TabIndex = 23
        Me.txtCopyright.Text = ""
        '
        'lblCopyright
        '
        Me.lblCopyright.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCopyright.Location = New System.Drawing.Point(8, 169)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(128, 16)
        Me.lblCopyright.TabIndex = 22
        Me.lblCopyright.Text = "Copyright:"
        '
        'txtLyWriter
        '
        Me.txtLyWriter.Location = New System.Drawing.Point(168, 98)
        Me.txtLyWriter.Name = "txtLyWriter"
        Me.txtLyWriter.Size = New System.Drawing.Size(472, 20)
        Me.txtLyWriter.TabIndex = 17
        Me.txtLyWriter.Text = ""
        '
        'txtEncoded
        '
        Me.txtEncoded.Location = New System.Drawing.Point(168, 144)
        Me.txtEncoded.Name = "txtEncoded"
        Me.txtEncoded.Size = New System.Drawing.Size(472, 20)
        Me.txtEncoded.TabIndex = 21
        Me.txtEncoded.Text = ""
        '
        'txtPublisher
        '
        Me.txtPublisher.Location = New System.Drawing.Point(168, 121)
        Me.txtPublisher.Name = "txtPublisher"
        Me.txtPublisher.Size = New System.Drawing.Size(472, 20)
        Me.txtPublisher.TabIndex = 19
        Me.txtPublisher.Text = ""
        '
        'lblPublisher
        '
        Me.lblPublisher.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPublisher.Location = New System.Drawing.Point(8, 123)
        Me.lblPublisher.Name = "lblPublisher"
        Me.lblPublisher.Size = New System.Drawing.Size(128, 16)
        Me.lblPublisher.TabIndex = 18
        Me.lblPublisher.Text = "Publis&her:"
        '
        'lblEncoded
        '
        Me.lblEncoded.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEncoded.Location = New System.Drawing.Point(8, 146)
        Me.lblEncoded.Name = "lblEncoded"
        Me.lblEncoded.Size = New System.Drawing.Size(128, 16)
        Me.lblEncoded.TabIndex = 20
        Me.lblEncoded.Text = "&Encoded by:"
        '
        'lblLyWriter
        '
        Me.lblLyWriter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyWriter.Location = New System.Drawing.Point(8, 100)
        Me.lblLyWriter.Name = "lblLyWriter"
        Me.lblLyWriter.Size = New System.Drawing.Size(128, 16)
        Me.lblLyWriter.TabIndex = 16
        Me.lblLyWriter.Text = "Lyr&ics / Text Writer:"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.lblMusicianInfo)
        Me.Panel15.Controls.Add(Me.txtMusicianName)
        Me.Panel15.Controls.Add(Me.btnRemoveMusician)
        Me.Panel15.Controls.Add(Me.btnAddMusician)
        Me.Panel15.Controls.Add(Me.lblMusicianName)
        Me.Panel15.Controls.Add(Me.lblMusicianInst)
        Me.Panel15.Controls.Add(Me.txtMusicianInst)
        Me.Panel15.Controls.Add(Me.TMCLList)
        Me.Panel15.Location = New System.Drawing.Point(8, 160)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(648, 144)
        Me.Panel15.TabIndex = 5
        '
        'lblMusicianInfo
        '
        Me.lblMusicianInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMusicianInfo.Location = New System.Drawing.Point(8, 120)
        Me.lblMusicianInfo.Name = "lblMusicianInfo"
        Me.lblMusicianInfo.Size = New System.Drawing.Size(128, 16)
        Me.lblMusicianInfo.TabIndex = 16
        Me.lblMusicianInfo.Text = "(TAG Ver. 2.4 only)"
        '
        'txtMusicianName
        '
        Me.txtMusicianName.Location = New System.Drawing.Point(160, 30)
        Me.txtMusicianName.Name = "txtMusicianName"
        Me.txtMusicianName.Size = New System.Drawing.Size(320, 20)
        Me.txtMusicianName.TabIndex = 12
        Me.txtMusicianName.Text = ""
        '
        'btnRemoveMusician
        '
        Me.btnRemoveMusician.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveMusician.Location = New System.Drawing.Point(488, 32)
        Me.btnRemoveMusician.Name = "btnRemoveMusician"
        Me.btnRemoveMusician.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveMusician.TabIndex = 14
        Me.btnRemoveMusician.Text = "Remove musician"
        '
        'btnAddMusician
        '
        Me.btnAddMusician.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddMusician.Location = New System.Drawing.Point(488, 8)
        Me.btnAddMusician.Name = "btnAddMusician"
        Me.btnAddMusician.Size = New System.Drawing.Size(152, 20)
        Me.btnAddMusician.TabIndex = 13
        Me.btnAddMusician.Text = "Add musician"
        '
        'lblMusicianName
        '
        Me.lblMusicianName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMusicianName.Location = New System.Drawing.Point(8, 32)
        Me.lblMusicianName.Name = "lblMusicianName"
        Me.lblMusicianName.Size = New System.Drawing.Size(128, 16)
        Me.lblMusicianName.TabIndex = 11
        Me.lblMusicianName.Text = "Musician name:"
        '
        'lblMusicianInst
        '
        Me.lblMusicianInst.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMusicianInst.Location = New System.Drawing.Point(8, 8)
        Me.lblMusicianInst.Name = "lblMusicianInst"
        Me.lblMusicianInst.Size = New System.Drawing.Size(128, 16)
        Me.lblMusicianInst.TabIndex = 9
        Me.lblMusicianInst.Text = "Musician instrument:"
        '
        'txtMusicianInst
        '
        Me.txtMusicianInst.Location = New System.Drawing.Point(160, 6)
        Me.txtMusicianInst.Name = "txtMusicianInst"
        Me.txtMusicianInst.Size = New System.Drawing.Size(320, 20)
        Me.txtMusicianInst.TabIndex = 10
        Me.txtMusicianInst.Text = ""
        '
        'TMCLList
        '
        Me.TMCLList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader16})
        Me.TMCLList.FullRowSelect = True
        Me.TMCLList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.TMCLList.Location = New System.Drawing.Point(160, 64)
        Me.TMCLList.MultiSelect = False
        Me.TMCLList.Name = "TMCLList"
        Me.TMCLList.Size = New System.Drawing.Size(480, 72)
        Me.TMCLList.TabIndex = 15
        Me.TMCLList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Instrument"
        Me.ColumnHeader15.Width = 200
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Name"
        Me.ColumnHeader16.Width = 254
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.txtInvPerson)
        Me.Panel16.Controls.Add(Me.btnRemoveInv)
        Me.Panel16.Controls.Add(Me.btnAddInv)
        Me.Panel16.Controls.Add(Me.lblInvPerson)
        Me.Panel16.Controls.Add(Me.lblInvFunction)
        Me.Panel16.Controls.Add(Me.txtInvFunction)
        Me.Panel16.Controls.Add(Me.TIPLList)
        Me.Panel16.Location = New System.Drawing.Point(8, 8)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(648, 144)
        Me.Panel16.TabIndex = 4
        '
        'txtInvPerson
        '
        Me.txtInvPerson.Location = New System.Drawing.Point(160, 30)
        Me.txtInvPerson.Name = "txtInvPerson"
        Me.txtInvPerson.Size = New System.Drawing.Size(320, 20)
        Me.txtInvPerson.TabIndex = 5
        Me.txtInvPerson.Text = ""
        '
        'btnRemoveInv
        '
        Me.btnRemoveInv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveInv.Location = New System.Drawing.Point(488, 32)
        Me.btnRemoveInv.Name = "btnRemoveInv"
        Me.btnRemoveInv.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveInv.TabIndex = 7
        Me.btnRemoveInv.Text = "Remove involved person"
        '
        'btnAddInv
        '
        Me.btnAddInv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddInv.Location = New System.Drawing.Point(488, 8)
        Me.btnAddInv.Name = "btnAddInv"
        Me.btnAddInv.Size = New System.Drawing.Size(152, 20)
        Me.btnAddInv.TabIndex = 6
        Me.btnAddInv.Text = "Add involved person"
        '
        'lblInvPerson
        '
        Me.lblInvPerson.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInvPerson.Location = New System.Drawing.Point(8, 32)
        Me.lblInvPerson.Name = "lblInvPerson"
        Me.lblInvPerson.Size = New System.Drawing.Size(144, 16)
        Me.lblInvPerson.TabIndex = 4
        Me.lblInvPerson.Text = "Involved person name:"
        '
        'lblInvFunction
        '
        Me.lblInvFunction.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInvFunction.Location = New System.Drawing.Point(8, 8)
        Me.lblInvFunction.Name = "lblInvFunction"
        Me.lblInvFunction.Size = New System.Drawing.Size(144, 16)
        Me.lblInvFunction.TabIndex = 2
        Me.lblInvFunction.Text = "Involved person function:"
        '
        'txtInvFunction
        '
        Me.txtInvFunction.Location = New System.Drawing.Point(160, 6)
        Me.txtInvFunction.Name = "txtInvFunction"
        Me.txtInvFunction.Size = New System.Drawing.Size(320, 20)
        Me.txtInvFunction.TabIndex = 3
        Me.txtInvFunction.Text = ""
        '
        'TIPLList
        '
        Me.TIPLList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader18})
        Me.TIPLList.FullRowSelect = True
        Me.TIPLList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.TIPLList.Location = New System.Drawing.Point(160, 64)
        Me.TIPLList.MultiSelect = False
        Me.TIPLList.Name = "TIPLList"
        Me.TIPLList.Size = New System.Drawing.Size(480, 72)
        Me.TIPLList.TabIndex = 8
        Me.TIPLList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Function"
        Me.ColumnHeader17.Width = 191
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Name"
        Me.ColumnHeader18.Width = 264
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.btnTLEN)
        Me.Panel14.Controls.Add(Me.txtTLEN)
        Me.Panel14.Controls.Add(Me.lblTLEN)
        Me.Panel14.Controls.Add(Me.cmbMedia)
        Me.Panel14.Controls.Add(Me.lblMediaTyp)
        Me.Panel14.Location = New System.Drawing.Point(8, 368)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(648, 64)
        Me.Panel14.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.chkPicRelativPath)
        Me.Panel7.Controls.Add(Me.btnExPic)
        Me.Panel7.Controls.Add(Me.btnRemovePicture)
        Me.Panel7.Controls.Add(Me.btnAddPicture)
        Me.Panel7.Controls.Add(Me.btnGetPic)
        Me.Panel7.Controls.Add(Me.chkPicInclude)
        Me.Panel7.Controls.Add(Me.lblPicPath)
        Me.Panel7.Controls.Add(Me.txtPicPath)
        Me.Panel7.Controls.Add(Me.PicList)
        Me.Panel7.Controls.Add(Me.lblPicType)
        Me.Panel7.Controls.Add(Me.lblPicDesc)
        Me.Panel7.Controls.Add(Me.cmbPicType)
        Me.Panel7.Controls.Add(Me.txtPDescriptor)
        Me.Panel7.Controls.Add(Me.APICView)
        Me.Panel7.Location = New System.Drawing.Point(8, 8)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(648, 288)
        Me.Panel7.TabIndex = 0
        '
        'chkPicRelativPath
        '
        Me.chkPicRelativPath.Location = New System.Drawing.Point(8, 104)
        Me.chkPicRelativPath.Name = "chkPicRelativPath"
        Me.chkPicRelativPath.Size = New System.Drawing.Size(448, 16)
        Me.chkPicRelativPath.TabIndex = 9
        Me.chkPicRelativPath.Text = "Use relativ path if picture is not included"
        '
        'btnExPic
        '
        Me.btnExPic.Enabled = False
        Me.btnExPic.Location = New System.Drawing.Point(312, 160)
        Me.btnExPic.Name = "btnExPic"
        Me.btnExPic.Size = New System.Drawing.Size(144, 24)
        Me.btnExPic.TabIndex = 13
        Me.btnExPic.Text = "Extract picture"
        '
        'btnRemovePicture
        '
        Me.btnRemovePicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemovePicture.Location = New System.Drawing.Point(160, 128)
        Me.btnRemovePicture.Name = "btnRemovePicture"
        Me.btnRemovePicture.Size = New System.Drawing.Size(144, 24)
        Me.btnRemovePicture.TabIndex = 11
        Me.btnRemovePicture.Text = "Remove Picture"
        '
        'btnAddPicture
        '
        Me.btnAddPicture.Enabled = False
        Me.btnAddPicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddPicture.Location = New System.Drawing.Point(8, 128)
        Me.btnAddPicture.Name = "btnAddPicture"
        Me.btnAddPicture.Size = New System.Drawing.Size(144, 24)
        Me.btnAddPicture.TabIndex = 10
        Me.btnAddPicture.Text = "Add Picture"
        '
        'btnGetPic
        '
        Me.btnGetPic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnGetPic.Location = New System.Drawing.Point(312, 128)
        Me.btnGetPic.Name = "btnGetPic"
        Me.btnGetPic.Size = New System.Drawing.Size(144, 24)
        Me.btnGetPic.TabIndex = 12
        Me.btnGetPic.Text = "Get new picture"
        '
        'chkPicInclude
        '
        Me.chkPicInclude.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkPicInclude.Location = New System.Drawing.Point(8, 84)
        Me.chkPicInclude.Name = "chkPicInclude"
        Me.chkPicInclude.Size = New System.Drawing.Size(448, 16)
        Me.chkPicInclude.TabIndex = 8
        Me.chkPicInclude.Text = "Include picture within the MP3 file when saving"
        '
        'lblPicPath
        '
        Me.lblPicPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPicPath.Location = New System.Drawing.Point(8, 56)
        Me.lblPicPath.Name = "lblPicPath"
        Me.lblPicPath.Size = New System.Drawing.Size(136, 16)
        Me.lblPicPath.TabIndex = 6
        Me.lblPicPath.Text = "P&ath containing pic. data:"
        '
        'txtPicPath
        '
        Me.txtPicPath.Location = New System.Drawing.Point(152, 54)
        Me.txtPicPath.Name = "txtPicPath"
        Me.txtPicPath.ReadOnly = True
        Me.txtPicPath.Size = New System.Drawing.Size(304, 20)
        Me.txtPicPath.TabIndex = 7
        Me.txtPicPath.Text = ""
        '
        'PicList
        '
        Me.PicList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.PicList.FullRowSelect = True
        Me.PicList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.PicList.Location = New System.Drawing.Point(8, 200)
        Me.PicList.MultiSelect = False
        Me.PicList.Name = "PicList"
        Me.PicList.Size = New System.Drawing.Size(632, 80)
        Me.PicList.TabIndex = 14
        Me.PicList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Descriptor"
        Me.ColumnHeader4.Width = 160
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Picture Type"
        Me.ColumnHeader5.Width = 99
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Path"
        Me.ColumnHeader6.Width = 288
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Include"
        '
        'lblPicType
        '
        Me.lblPicType.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPicType.Location = New System.Drawing.Point(8, 32)
        Me.lblPicType.Name = "lblPicType"
        Me.lblPicType.Size = New System.Drawing.Size(136, 16)
        Me.lblPicType.TabIndex = 4
        Me.lblPicType.Text = "Picture &Type:"
        '
        'lblPicDesc
        '
        Me.lblPicDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPicDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblPicDesc.Name = "lblPicDesc"
        Me.lblPicDesc.Size = New System.Drawing.Size(136, 16)
        Me.lblPicDesc.TabIndex = 2
        Me.lblPicDesc.Text = "&Picture Descriptor:"
        '
        'cmbPicType
        '
        Me.cmbPicType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPicType.ItemHeight = 13
        Me.cmbPicType.Items.AddRange(New Object() {"00 - Other", "01 - 32x32 pixels 'file icon' (PNG only)", "02 - Other file icon", "03 - Cover (front)", "04 - Cover (back)", "05 - Leaflet page", "06 - Media (e.g. label side of CD)", "07 - Lead artist/lead performer/soloist", "08 - Artist/performer", "09 - Conductor", "10 - Band/Orchestra", "11 - Composer", "12 - Lyricist/text writer", "13 - Recording Location", "14 - During recording", "15 - During performance", "16 - Movie/video screen capture", "17 - A bright coloured fish", "18 - Illustration", "19 - Band/artist logotype", "20 - Publisher/Studio logotype"})
        Me.cmbPicType.Location = New System.Drawing.Point(152, 30)
        Me.cmbPicType.Name = "cmbPicType"
        Me.cmbPicType.Size = New System.Drawing.Size(304, 21)
        Me.cmbPicType.TabIndex = 5
        '
        'txtPDescriptor
        '
        Me.txtPDescriptor.Location = New System.Drawing.Point(152, 6)
        Me.txtPDescriptor.Name = "txtPDescriptor"
        Me.txtPDescriptor.Size = New System.Drawing.Size(304, 20)
        Me.txtPDescriptor.TabIndex = 3
        Me.txtPDescriptor.Text = ""
        '
        'APICView
        '
        Me.APICView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.APICView.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.APICView.Location = New System.Drawing.Point(464, 8)
        Me.APICView.Name = "APICView"
        Me.APICView.Size = New System.Drawing.Size(176, 176)
        Me.APICView.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.APICView.TabIndex = 1
        Me.APICView.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.txtLyrics)
        Me.Panel8.Controls.Add(Me.btnLyricsFile)
        Me.Panel8.Controls.Add(Me.btnMoveLyrics)
        Me.Panel8.Controls.Add(Me.btnRemoveLyrics)
        Me.Panel8.Controls.Add(Me.btnAddLyrics)
        Me.Panel8.Controls.Add(Me.lblLyrics)
        Me.Panel8.Controls.Add(Me.lblLyLan)
        Me.Panel8.Controls.Add(Me.lblLyDesc)
        Me.Panel8.Controls.Add(Me.cmbLLanguage)
        Me.Panel8.Controls.Add(Me.txtLDescriptor)
        Me.Panel8.Controls.Add(Me.LyricsList)
        Me.Panel8.Location = New System.Drawing.Point(8, 8)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(648, 440)
        Me.Panel8.TabIndex = 1
        '
        'txtLyrics
        '
        Me.txtLyrics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLyrics.Location = New System.Drawing.Point(136, 56)
        Me.txtLyrics.Name = "txtLyrics"
        Me.txtLyrics.Size = New System.Drawing.Size(504, 192)
        Me.txtLyrics.TabIndex = 18
        Me.txtLyrics.Text = ""
        '
        'btnLyricsFile
        '
        Me.btnLyricsFile.Location = New System.Drawing.Point(136, 256)
        Me.btnLyricsFile.Name = "btnLyricsFile"
        Me.btnLyricsFile.Size = New System.Drawing.Size(504, 24)
        Me.btnLyricsFile.TabIndex = 19
        Me.btnLyricsFile.Text = "Get lyrics from text file"
        '
        'btnMoveLyrics
        '
        Me.btnMoveLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveLyrics.Location = New System.Drawing.Point(488, 288)
        Me.btnMoveLyrics.Name = "btnMoveLyrics"
        Me.btnMoveLyrics.Size = New System.Drawing.Size(152, 24)
        Me.btnMoveLyrics.TabIndex = 22
        Me.btnMoveLyrics.Text = "Move Lyrics to top"
        '
        'btnRemoveLyrics
        '
        Me.btnRemoveLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveLyrics.Location = New System.Drawing.Point(312, 288)
        Me.btnRemoveLyrics.Name = "btnRemoveLyrics"
        Me.btnRemoveLyrics.Size = New System.Drawing.Size(152, 24)
        Me.btnRemoveLyrics.TabIndex = 21
        Me.btnRemoveLyrics.Text = "Remove Lyrics"
        '
        'btnAddLyrics
        '
        Me.btnAddLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddLyrics.Location = New System.Drawing.Point(136, 288)
        Me.btnAddLyrics.Name = "btnAddLyrics"
        Me.btnAddLyrics.Size = New System.Drawing.Size(152, 24)
        Me.btnAddLyrics.TabIndex = 20
        Me.btnAddLyrics.Text = "Add Lyrics"
        '
        'lblLyrics
        '
        Me.lblLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyrics.Location = New System.Drawing.Point(8, 56)
        Me.lblLyrics.Name = "lblLyrics"
        Me.lblLyrics.Size = New System.Drawing.Size(128, 16)
        Me.lblLyrics.TabIndex = 17
        Me.lblLyrics.Text = "&Lyrics Text:"
        '
        'lblLyLan
        '
        Me.lblLyLan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyLan.Location = New System.Drawing.Point(8, 32)
        Me.lblLyLan.Name = "lblLyLan"
        Me.lblLyLan.Size = New System.Drawing.Size(128, 16)
        Me.lblLyLan.TabIndex = 15
        Me.lblLyLan.Text = "Lyrics &Language:"
        '
        'lblLyDesc
        '
        Me.lblLyDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblLyDesc.Name = "lblLyDesc"
        Me.lblLyDesc.Size = New System.Drawing.Size(128, 16)
        Me.lblLyDesc.TabIndex = 13
        Me.lblLyDesc.Text = "Lyrics &Descriptor:"
        '
        'cmbLLanguage
        '
        Me.cmbLLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLLanguage.ItemHeight = 13
        Me.cmbLLanguage.Location = New System.Drawing.Point(136, 30)
        Me.cmbLLanguage.Name = "cmbLLanguage"
        Me.cmbLLanguage.Size = New System.Drawing.Size(208, 21)
        Me.cmbLLanguage.TabIndex = 16
        '
        'txtLDescriptor
        '
        Me.txtLDescriptor.Location = New System.Drawing.Point(136, 6)
        Me.txtLDescriptor.Name = "txtLDescriptor"
        Me.txtLDescriptor.Size = New System.Drawing.Size(208, 20)
        Me.txtLDescriptor.TabIndex = 14
        Me.txtLDescriptor.Text = ""
        '
        'LyricsList
        '
        Me.LyricsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LyricsList.FullRowSelect = True
        Me.LyricsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LyricsList.Location = New System.Drawing.Point(8, 320)
        Me.LyricsList.MultiSelect = False
        Me.LyricsList.Name = "LyricsList"
        Me.LyricsList.Size = New System.Drawing.Size(632, 112)
        Me.LyricsList.TabIndex = 23
        Me.LyricsList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Descriptor"
        Me.ColumnHeader1.Width = 132
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Text"
        Me.ColumnHeader2.Width = 356
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Language"
        Me.ColumnHeader3.Width = 103
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.lblInfo)
        Me.Panel11.Controls.Add(Me.btnMoveRating)
        Me.Panel11.Controls.Add(Me.btnRemoveRating)
        Me.Panel11.Controls.Add(Me.btnAddRating)
        Me.Panel11.Controls.Add(Me.RatingList)
        Me.Panel11.Controls.Add(Me.txtRatingCounter)
        Me.Panel11.Controls.Add(Me.txtRatingRating)
        Me.Panel11.Controls.Add(Me.txtRatingUser)
        Me.Panel11.Controls.Add(Me.lblRatingRating)
        Me.Panel11.Controls.Add(Me.lblRatingCounter)
        Me.Panel11.Controls.Add(Me.lblRatingUser)
        Me.Panel11.Location = New System.Drawing.Point(8, 8)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(648, 280)
        Me.Panel11.TabIndex = 5
        '
        'lblInfo
        '
        Me.lblInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInfo.Location = New System.Drawing.Point(136, 208)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(496, 56)
        Me.lblInfo.TabIndex = 43
        Me.lblInfo.Text = "The rating is 1-255 where 1 is worst and 255 is best. Note that many programs hav" & _
            "e their own rating scale. The scale 1-255 is given by the ID3 standard and the o" & _
            "ther programs rescale it."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMoveRating
        '
        Me.btnMoveRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveRating.Location = New System.Drawing.Point(472, 80)
        Me.btnMoveRating.Name = "btnMoveRating"
        Me.btnMoveRating.Size = New System.Drawing.Size(160, 24)
        Me.btnMoveRating.TabIndex = 26
        Me.btnMoveRating.Text = "Move Rating to top"
        '
        'btnRemoveRating
        '
        Me.btnRemoveRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveRating.Location = New System.Drawing.Point(304, 80)
        Me.btnRemoveRating.Name = "btnRemoveRating"
        Me.btnRemoveRating.Size = New System.Drawing.Size(160, 24)
        Me.btnRemoveRating.TabIndex = 25
        Me.btnRemoveRating.Text = "Remove Rating"
        '
        'btnAddRating
        '
        Me.btnAddRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddRating.Location = New System.Drawing.Point(136, 80)
        Me.btnAddRating.Name = "btnAddRating"
        Me.btnAddRating.Size = New System.Drawing.Size(160, 24)
        Me.btnAddRating.TabIndex = 24
        Me.btnAddRating.Text = "Add Rating"
        '
        'RatingList
        '
        Me.RatingList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.RatingList.FullRowSelect = True
        Me.RatingList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.RatingList.Location = New System.Drawing.Point(136, 112)
        Me.RatingList.MultiSelect = False
        Me.RatingList.Name = "RatingList"
        Me.RatingList.Size = New System.Drawing.Size(496, 88)
        Me.RatingList.TabIndex = 27
        Me.RatingList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "User"
        Me.ColumnHeader8.Width = 238
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Rating"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Play Counter"
        Me.ColumnHeader10.Width = 80
        '
        'txtRatingCounter
        '
        Me.txtRatingCounter.Location = New System.Drawing.Point(136, 54)
        Me.txtRatingCounter.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txtRatingCounter.Name = "txtRatingCounter"
        Me.txtRatingCounter.Size = New System.Drawing.Size(80, 20)
        Me.txtRatingCounter.TabIndex = 23
        '
        'txtRatingRating
        '
        Me.txtRatingRating.Location = New System.Drawing.Point(136, 30)
        Me.txtRatingRating.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRatingRating.Name = "txtRatingRating"
        Me.txtRatingRating.Size = New System.Drawing.Size(80, 20)
        Me.txtRatingRating.TabIndex = 21
        '
        'txtRatingUser
        '
        Me.txtRatingUser.Location = New System.Drawing.Point(136, 6)
        Me.txtRatingUser.Name = "txtRatingUser"
        Me.txtRatingUser.Size = New System.Drawing.Size(224, 20)
        Me.txtRatingUser.TabIndex = 19
        Me.txtRatingUser.Text = ""
        '
        'lblRatingRating
        '
        Me.lblRatingRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRatingRating.Location = New System.Drawing.Point(8, 32)
        Me.lblRatingRating.Name = "lblRatingRating"
        Me.lblRatingRating.Size = New System.Drawing.Size(120, 16)
        Me.lblRatingRating.TabIndex = 20
        Me.lblRatingRating.Text = "Rating:"
        '
        'lblRatingCounter
        '
        Me.lblRatingCounter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRatingCounter.Location = New System.Drawing.Point(8, 56)
        Me.lblRatingCounter.Name = "lblRatingCounter"
        Me.lblRatingCounter.Size = New System.Drawing.Size(120, 16)
        Me.lblRatingCounter.TabIndex = 22
        Me.lblRatingCounter.Text = "Play counter:"
        '
        'lblRatingUser
        '
        Me.lblRatingUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRatingUser.Location = New System.Drawing.Point(8, 8)
        Me.lblRatingUser.Name = "lblRatingUser"
        Me.lblRatingUser.Size = New System.Drawing.Size(120, 16)
        Me.lblRatingUser.TabIndex = 18
        Me.lblRatingUser.Text = "User (email):"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.txtCOMMInfURL)
        Me.Panel10.Controls.Add(Me.lblCOMMInfURL)
        Me.Panel10.Controls.Add(Me.txtPubURL)
        Me.Panel10.Controls.Add(Me.lblPubURL)
        Me.Panel10.Controls.Add(Me.txtPayURL)
        Me.Panel10.Controls.Add(Me.lblPayURL)
        Me.Panel10.Controls.Add(Me.txtINetRadioURL)
        Me.Panel10.Controls.Add(Me.lblINetRadioURL)
        Me.Panel10.Controls.Add(Me.txtAudioSRCURL)
        Me.Panel10.Controls.Add(Me.lblAudioSRCURL)
        Me.Panel10.Controls.Add(Me.txtCopyInfURL)
        Me.Panel10.Controls.Add(Me.txtArtistURL)
        Me.Panel10.Controls.Add(Me.txtAudioFileURL)
        Me.Panel10.Controls.Add(Me.lblAudioFileURL)
        Me.Panel10.Controls.Add(Me.lblArtistURL)
        Me.Panel10.Controls.Add(Me.lblCopyInfURL)
        Me.Panel10.Location = New System.Drawing.Point(8, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(648, 200)
        Me.Panel10.TabIndex = 4
        '
        'txtCOMMInfURL
        '
        Me.txtCOMMInfURL.Location = New System.Drawing.Point(200, 174)
        Me.txtCOMMInfURL.Name = "txtCOMMInfURL"
        Me.txtCOMMInfURL.Size = New System.Drawing.Size(440, 20)
        Me.txtCOMMInfURL.TabIndex = 17
        Me.txtCOMMInfURL.Text = ""
        '
        'lblCOMMInfURL
        '
        Me.lblCOMMInfURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMMInfURL.Location = New System.Drawing.Point(8, 176)
        Me.lblCOMMInfURL.Name = "lblCOMMInfURL"
        Me.lblCOMMInfURL.Size = New System.Drawing.Size(184, 16)
        Me.lblCOMMInfURL.TabIndex = 16
        Me.lblCOMMInfURL.Text = "Commercial information URL:"
        '
        'txtPubURL
        '
        Me.txtPubURL.Location = New System.Drawing.Point(200, 150)
        Me.txtPubURL.Name = "txtPubURL"
        Me.txtPubURL.Size = New System.Drawing.Size(440, 20)
        Me.txtPubURL.TabIndex = 15
        Me.txtPubURL.Text = ""
        '
        'lblPubURL
        '
        Me.lblPubURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPubURL.Location = New System.Drawing.Point(8, 152)
        Me.lblPubURL.Name = "lblPubURL"
        Me.lblPubURL.Size = New System.Drawing.Size(184, 16)
        Me.lblPubURL.TabIndex = 14
        Me.lblPubURL.Text = "Offical publisher URL:"
        '
        'txtPayURL
        '
        Me.txtPayURL.Location = New System.Drawing.Point(200, 126)
        Me.txtPayURL.Name = "txtPayURL"
        Me.txtPayURL.Size = New System.Drawing.Size(440, 20)
        Me.txtPayURL.TabIndex = 13
        Me.txtPayURL.Text = ""
        '
        'lblPayURL
        '
        Me.lblPayURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPayURL.Location = New System.Drawing.Point(8, 128)
        Me.lblPayURL.Name = "lblPayURL"
        Me.lblPayURL.Size = New System.Drawing.Size(184, 16)
        Me.lblPayURL.TabIndex = 12
        Me.lblPayURL.Text = "Offical payment URL:"
        '
        'txtINetRadioURL
        '
        Me.txtINetRadioURL.Location = New System.Drawing.Point(200, 102)
        Me.txtINetRadioURL.Name = "txtINetRadioURL"
        Me.txtINetRadioURL.Size = New System.Drawing.Size(440, 20)
        Me.txtINetRadioURL.TabIndex = 11
        Me.txtINetRadioURL.Text = ""
        '
        'lblINetRadioURL
        '
        Me.lblINetRadioURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblINetRadioURL.Location = New System.Drawing.Point(8, 104)
        Me.lblINetRadioURL.Name = "lblINetRadioURL"
        Me.lblINetRadioURL.Size = New System.Drawing.Size(184, 16)
        Me.lblINetRadioURL.TabIndex = 10
        Me.lblINetRadioURL.Text = "Offical internet radio station URL:"
        '
        'txtAudioSRCURL
        '
        Me.txtAudioSRCURL.Location = New System.Drawing.Point(200, 78)
        Me.txtAudioSRCURL.Name = "txtAudioSRCURL"
        Me.txtAudioSRCURL.Size = New System.Drawing.Size(440, 20)
        Me.txtAudioSRCURL.TabIndex = 9
        Me.txtAudioSRCURL.Text = ""
        '
        'lblAudioSRCURL
        '
        Me.lblAudioSRCURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAudioSRCURL.Location = New System.Drawing.Point(8, 80)
        Me.lblAudioSRCURL.Name = "lblAudioSRCURL"
        Me.lblAudioSRCURL.Size = New System.Drawing.Size(184, 16)
        Me.lblAudioSRCURL.TabIndex = 8
        Me.lblAudioSRCURL.Text = "Offical audio source URL:"
        '
        'txtCopyInfURL
        '
        Me.txtCopyInfURL.Location = New System.Drawing.Point(200, 6)
        Me.txtCopyInfURL.Name = "txtCopyInfURL"
        Me.txtCopyInfURL.Size = New System.Drawing.Size(440, 20)
        Me.txtCopyInfURL.TabIndex = 3
        Me.txtCopyInfURL.Text = ""
        '
        'txtArtistURL
        '
        Me.txtArtistURL.Location = New System.Drawing.Point(200, 54)
        Me.txtArtistURL.Name = "txtArtistURL"
        Me.txtArtistURL.Size = New System.Drawing.Size(440, 20)
        Me.txtArtistURL.TabIndex = 7
        Me.txtArtistURL.Text = ""
        '
        'txtAudioFileURL
        '
        Me.txtAudioFileURL.Location = New System.Drawing.Point(200, 30)
        Me.txtAudioFileURL.Name = "txtAudioFileURL"
        Me.txtAudioFileURL.Size = New System.Drawing.Size(440, 20)
        Me.txtAudioFileURL.TabIndex = 5
        Me.txtAudioFileURL.Text = ""
        '
        'lblAudioFileURL
        '
        Me.lblAudioFileURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAudioFileURL.Location = New System.Drawing.Point(8, 32)
        Me.lblAudioFileURL.Name = "lblAudioFileURL"
        Me.lblAudioFileURL.Size = New System.Drawing.Size(184, 16)
        Me.lblAudioFileURL.TabIndex = 4
        Me.lblAudioFileURL.Text = "Offical audio file URL:"
        '
        'lblArtistURL
        '
        Me.lblArtistURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblArtistURL.Location = New System.Drawing.Point(8, 56)
        Me.lblArtistURL.Name = "lblArtistURL"
        Me.lblArtistURL.Size = New System.Drawing.Size(184, 16)
        Me.lblArtistURL.TabIndex = 6
        Me.lblArtistURL.Text = "Offical artist URL:"
        '
        'lblCopyInfURL
        '
        Me.lblCopyInfURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCopyInfURL.Location = New System.Drawing.Point(8, 8)
        Me.lblCopyInfURL.Name = "lblCopyInfURL"
        Me.lblCopyInfURL.Size = New System.Drawing.Size(184, 16)
        Me.lblCopyInfURL.TabIndex = 2
        Me.lblCopyInfURL.Text = "Copyright information URL:"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.txtWXXXContent)
        Me.Panel13.Controls.Add(Me.btnRemoveWXXX)
        Me.Panel13.Controls.Add(Me.btnAddWXXX)
        Me.Panel13.Controls.Add(Me.lblWXXXContent)
        Me.Panel13.Controls.Add(Me.lblWXXXDesc)
        Me.Panel13.Controls.Add(Me.txtWXXXDesc)
        Me.Panel13.Controls.Add(Me.WXXXList)
        Me.Panel13.Location = New System.Drawing.Point(8, 192)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(648, 176)
        Me.Panel13.TabIndex = 1
        '
        'txtWXXXContent
        '
        Me.txtWXXXContent.Location = New System.Drawing.Point(136, 30)
        Me.txtWXXXContent.Name = "txtWXXXContent"
        Me.txtWXXXContent.Size = New System.Drawing.Size(344, 20)
        Me.txtWXXXContent.TabIndex = 12
        Me.txtWXXXContent.Text = ""
        '
        'btnRemoveWXXX
        '
        Me.btnRemoveWXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveWXXX.Location = New System.Drawing.Point(488, 32)
        Me.btnRemoveWXXX.Name = "btnRemoveWXXX"
        Me.btnRemoveWXXX.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveWXXX.TabIndex = 14
        Me.btnRemoveWXXX.Text = "Remove user web frame"
        '
        'btnAddWXXX
        '
        Me.btnAddWXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddWXXX.Location = New System.Drawing.Point(488, 8)
        Me.btnAddWXXX.Name = "btnAddWXXX"
        Me.btnAddWXXX.Size = New System.Drawing.Size(152, 20)
        Me.btnAddWXXX.TabIndex = 13
        Me.btnAddWXXX.Text = "Add user web frame"
        '
        'lblWXXXContent
        '
        Me.lblWXXXContent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWXXXContent.Location = New System.Drawing.Point(8, 32)
        Me.lblWXXXContent.Name = "lblWXXXContent"
        Me.lblWXXXContent.Size = New System.Drawing.Size(128, 16)
        Me.lblWXXXContent.TabIndex = 11
        Me.lblWXXXContent.Text = "Web frame &Content:"
        '
        'lblWXXXDesc
        '
        Me.lblWXXXDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWXXXDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblWXXXDesc.Name = "lblWXXXDesc"
        Me.lblWXXXDesc.Size = New System.Drawing.Size(128, 16)
        Me.lblWXXXDesc.TabIndex = 9
        Me.lblWXXXDesc.Text = "Web frame &Descriptor:"
        '
        'txtWXXXDesc
        '
        Me.txtWXXXDesc.Location = New System.Drawing.Point(136, 6)
        Me.txtWXXXDesc.Name = "txtWXXXDesc"
        Me.txtWXXXDesc.Size = New System.Drawing.Size(344, 20)
        Me.txtWXXXDesc.TabIndex = 10
        Me.txtWXXXDesc.Text = ""
        '
        'WXXXList
        '
        Me.WXXXList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14})
        Me.WXXXList.FullRowSelect = True
        Me.WXXXList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.WXXXList.Location = New System.Drawing.Point(136, 64)
        Me.WXXXList.MultiSelect = False
        Me.WXXXList.Name = "WXXXList"
        Me.WXXXList.Size = New System.Drawing.Size(504, 104)
        Me.WXXXList.TabIndex = 15
        Me.WXXXList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Descriptor"
        Me.ColumnHeader13.Width = 200
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Content"
        Me.ColumnHeader14.Width = 260
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.txtTXXXContent)
        Me.Panel12.Controls.Add(Me.btnRemoveTXXX)
        Me.Panel12.Controls.Add(Me.btnAddTXXX)
        Me.Panel12.Controls.Add(Me.lblTXXXContent)
        Me.Panel12.Controls.Add(Me.lblTXXXDesc)
        Me.Panel12.Controls.Add(Me.txtTXXXDesc)
        Me.Panel12.Controls.Add(Me.TXXXList)
        Me.Panel12.Location = New System.Drawing.Point(8, 8)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(648, 176)
        Me.Panel12.TabIndex = 0
        '
        'txtTXXXContent
        '
        Me.txtTXXXContent.Location = New System.Drawing.Point(136, 30)
        Me.txtTXXXContent.Name = "txtTXXXContent"
        Me.txtTXXXContent.Size = New System.Drawing.Size(344, 20)
        Me.txtTXXXContent.TabIndex = 5
        Me.txtTXXXContent.Text = ""
        '
        'btnRemoveTXXX
        '
        Me.btnRemoveTXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveTXXX.Location = New System.Drawing.Point(488, 32)
        Me.btnRemoveTXXX.Name = "btnRemoveTXXX"
        Me.btnRemoveTXXX.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveTXXX.TabIndex = 7
        Me.btnRemoveTXXX.Text = "Remove user text frame"
        '
        'btnAddTXXX
        '
        Me.btnAddTXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddTXXX.Location = New System.Drawing.Point(488, 8)
        Me.btnAddTXXX.Name = "btnAddTXXX"
        Me.btnAddTXXX.Size = New System.Drawing.Size(152, 20)
        Me.btnAddTXXX.TabIndex = 6
        Me.btnAddTXXX.Text = "Add user text frame"
        '
        'lblTXXXContent
        '
        Me.lblTXXXContent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTXXXContent.Location = New System.Drawing.Point(8, 32)
        Me.lblTXXXContent.Name = "lblTXXXContent"
        Me.lblTXXXContent.Size = New System.Drawing.Size(128, 16)
        Me.lblTXXXContent.TabIndex = 4
        Me.lblTXXXContent.Text = "Text frame &Content:"
        '
        'lblTXXXDesc
        '
        Me.lblTXXXDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTXXXDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblTXXXDesc.Name = "lblTXXXDesc"
        Me.lblTXXXDesc.Size = New System.Drawing.Size(128, 16)
        Me.lblTXXXDesc.TabIndex = 2
        Me.lblTXXXDesc.Text = "Text frame &Descriptor:"
        '
        'txtTXXXDesc
        '
        Me.txtTXXXDesc.Location = New System.Drawing.Point(136, 6)
        Me.txtTXXXDesc.Name = "txtTXXXDesc"
        Me.txtTXXXDesc.Size = New System.Drawing.Size(344, 20)
        Me.txtTXXXDesc.TabIndex = 3
        Me.txtTXXXDesc.Text = ""
        '
        'TXXXList
        '
        Me.TXXXList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12})
        Me.TXXXList.FullRowSelect = True
        Me.TXXXList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.TXXXList.Location = New System.Drawing.Point(136, 64)
        Me.TXXXList.MultiSelect = False
        Me.TXXXList.Name = "TXXXList"
        Me.TXXXList.Size = New System.Drawing.Size(504, 104)
        Me.TXXXList.TabIndex = 8
        Me.TXXXList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Descriptor"
        Me.ColumnHeader11.Width = 200
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Content"
        Me.ColumnHeader12.Width = 258
        '
        'lblNot
        '
        Me.lblNot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNot.Location = New System.Drawing.Point(8, 408)
        Me.lblNot.Name = "lblNot"
        Me.lblNot.Size = New System.Drawing.Size(648, 40)
        Me.lblNot.TabIndex = 44
        Me.lblNot.Text = "All frames which are not supported by ID3-TagIT. You cannot edit them but you can" & _
            " remove them by unchecking the checkbox."
        Me.lblNot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotSupportList
        '
        Me.NotSupportList.CheckBoxes = True
        Me.NotSupportList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.FrameID, Me.Content})
        Me.NotSupportList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.NotSupportList.Location = New System.Drawing.Point(8, 8)
        Me.NotSupportList.Name = "NotSupportList"
        Me.NotSupportList.Size = New System.Drawing.Size(648, 392)
        Me.NotSupportList.TabIndex = 0
        Me.NotSupportList.View = System.Windows.Forms.View.Details
        '
        'FrameID
        '
        Me.FrameID.Text = "Frame ID"
        Me.FrameID.Width = 150
        '
        'Content
        '
        Me.Content.Text = "Content"
        Me.Content.Width = 467
        '
        'txtDigits
        '
        Me.txtDigits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDigits.Location = New System.Drawing.Point(200, 10)
        Me.txtDigits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtDigits.Name = "txtDigits"
        Me.txtDigits.Size = New System.Drawing.Size(64, 20)
        Me.txtDigits.TabIndex = 102
        Me.txtDigits.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'SelectionBar
        '
        Me.SelectionBar.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.SelectionBar.AllowUserCustomize = False
        Me.SelectionBar.AntiAlias = True
        Me.SelectionBar.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.SelectionBar.BackgroundStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.SelectionBar.BackgroundStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.SelectionBar.BackgroundStyle.GradientAngle = 90
        Me.SelectionBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.SelectionBar.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.SelectionBar.GroupImages = Nothing
        Me.SelectionBar.Groups.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TAGV2grpTAG, Me.TAGV2grpTransfer, Me.TAGV2grpCommands})
        Me.SelectionBar.Images = Nothing
        Me.SelectionBar.Location = New System.Drawing.Point(0, 0)
        Me.SelectionBar.Name = "SelectionBar"
        Me.SelectionBar.Size = New System.Drawing.Size(168, 544)
        Me.SelectionBar.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.ListItems
        Me.SelectionBar.TabIndex = 105
        Me.SelectionBar.Text = "Select TAG section"
        '
        'TAGV2grpTAG
        '
        '
        '
        '
        Me.TAGV2grpTAG.BackgroundStyle.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpTAG.BackgroundStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TAGV2grpTAG.BackgroundStyle.BorderColor.Color = System.Drawing.Color.White
        Me.TAGV2grpTAG.CanCustomize = False
        '
        '
        '
        Me.TAGV2grpTAG.HeaderHotStyle.BackColor1.Color = System.Drawing.Color.White
        Me.TAGV2grpTAG.HeaderHotStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpTAG.HeaderHotStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.TAGV2grpTAG.HeaderHotStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.TAGV2grpTAG.HeaderStyle.BackColor1.Color = System.Drawing.Color.White
        Me.TAGV2grpTAG.HeaderStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpTAG.HeaderStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.TAGV2grpTAG.HeaderStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2grpTAG.Name = "TAGV2grpTAG"
        Me.TAGV2grpTAG.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.None
        Me.TAGV2grpTAG.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TAGV2ButtonItem1, Me.TAGV2ButtonItem2, Me.TAGV2ButtonItem3, Me.TAGV2ButtonItem4, Me.TAGV2ButtonItem5, Me.TAGV2ButtonItem6, Me.TAGV2ButtonItem7, Me.TAGV2ButtonItem8, Me.TAGV2ButtonItem9, Me.TAGV2ButtonItem10})
        Me.TAGV2grpTAG.Text = "TAG information"
        '
        'TAGV2ButtonItem1
        '
        Me.TAGV2ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem1.HotFontUnderline = True
        Me.TAGV2ButtonItem1.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem1.Icon = CType(resources.GetObject("TAGV2ButtonItem1.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem1.Name = "TAGV2ButtonItem1"
        Me.TAGV2ButtonItem1.Text = "Main Entries"
        '
        'TAGV2ButtonItem2
        '
        Me.TAGV2ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem2.HotFontUnderline = True
        Me.TAGV2ButtonItem2.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem2.Icon = CType(resources.GetObject("TAGV2ButtonItem2.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem2.Name = "TAGV2ButtonItem2"
        Me.TAGV2ButtonItem2.Text = "Detailed information"
        '
        'TAGV2ButtonItem3
        '
        Me.TAGV2ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem3.HotFontUnderline = True
        Me.TAGV2ButtonItem3.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem3.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem3.Icon = CType(resources.GetObject("TAGV2ButtonItem3.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem3.Name = "TAGV2ButtonItem3"
        Me.TAGV2ButtonItem3.Text = "Original information"
        '
        'TAGV2ButtonItem4
        '
        Me.TAGV2ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem4.HotFontUnderline = True
        Me.TAGV2ButtonItem4.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem4.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem4.Icon = CType(resources.GetObject("TAGV2ButtonItem4.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem4.Name = "TAGV2ButtonItem4"
        Me.TAGV2ButtonItem4.Text = "Involved people"
        '
        'TAGV2ButtonItem5
        '
        Me.TAGV2ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem5.HotFontUnderline = True
        Me.TAGV2ButtonItem5.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem5.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem5.Icon = CType(resources.GetObject("TAGV2ButtonItem5.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem5.Name = "TAGV2ButtonItem5"
        Me.TAGV2ButtonItem5.Text = "Web information"
        '
        'TAGV2ButtonItem6
        '
        Me.TAGV2ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem6.HotFontUnderline = True
        Me.TAGV2ButtonItem6.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem6.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem6.Icon = CType(resources.GetObject("TAGV2ButtonItem6.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem6.Name = "TAGV2ButtonItem6"
        Me.TAGV2ButtonItem6.Text = "Pictures"
        '
        'TAGV2ButtonItem7
        '
        Me.TAGV2ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem7.HotFontUnderline = True
        Me.TAGV2ButtonItem7.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem7.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem7.Icon = CType(resources.GetObject("TAGV2ButtonItem7.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem7.Name = "TAGV2ButtonItem7"
        Me.TAGV2ButtonItem7.Text = "Lyrics"
        '
        'TAGV2ButtonItem8
        '
        Me.TAGV2ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem8.HotFontUnderline = True
        Me.TAGV2ButtonItem8.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem8.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem8.Icon = CType(resources.GetObject("TAGV2ButtonItem8.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem8.Name = "TAGV2ButtonItem8"
        Me.TAGV2ButtonItem8.Text = "Rating"
        '
        'TAGV2ButtonItem9
        '
        Me.TAGV2ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem9.HotFontUnderline = True
        Me.TAGV2ButtonItem9.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem9.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem9.Icon = CType(resources.GetObject("TAGV2ButtonItem9.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem9.Name = "TAGV2ButtonItem9"
        Me.TAGV2ButtonItem9.Text = "User defined information"
        '
        'TAGV2ButtonItem10
        '
        Me.TAGV2ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.TAGV2ButtonItem10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAGV2ButtonItem10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2ButtonItem10.HotFontUnderline = True
        Me.TAGV2ButtonItem10.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TAGV2ButtonItem10.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.TAGV2ButtonItem10.Icon = CType(resources.GetObject("TAGV2ButtonItem10.Icon"), System.Drawing.Icon)
        Me.TAGV2ButtonItem10.Name = "TAGV2ButtonItem10"
        Me.TAGV2ButtonItem10.Text = "Not supported frames"
        '
        'TAGV2grpTransfer
        '
        '
        '
        '
        Me.TAGV2grpTransfer.BackgroundStyle.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpTransfer.BackgroundStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TAGV2grpTransfer.BackgroundStyle.BorderColor.Color = System.Drawing.Color.White
        Me.TAGV2grpTransfer.CanCustomize = False
        '
        '
        '
        Me.TAGV2grpTransfer.HeaderHotStyle.BackColor1.Color = System.Drawing.Color.White
        Me.TAGV2grpTransfer.HeaderHotStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpTransfer.HeaderHotStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.TAGV2grpTransfer.HeaderHotStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.TAGV2grpTransfer.HeaderStyle.BackColor1.Color = System.Drawing.Color.White
        Me.TAGV2grpTransfer.HeaderStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpTransfer.HeaderStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.TAGV2grpTransfer.HeaderStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2grpTransfer.Name = "TAGV2grpTransfer"
        Me.TAGV2grpTransfer.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.None
        Me.TAGV2grpTransfer.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnImport, Me.btnExport, Me.btnGet})
        Me.TAGV2grpTransfer.Text = "Transfer and Import"
        '
        'btnImport
        '
        Me.btnImport.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnImport.HotFontUnderline = True
        Me.btnImport.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnImport.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Text = "Transfer from Ver. 1"
        '
        'btnExport
        '
        Me.btnExport.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnExport.HotFontUnderline = True
        Me.btnExport.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnExport.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Text = "Transfer to Ver. 1"
        '
        'btnGet
        '
        Me.btnGet.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnGet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnGet.HotFontUnderline = True
        Me.btnGet.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnGet.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Text = "Get from filename"
        '
        'TAGV2grpCommands
        '
        '
        '
        '
        Me.TAGV2grpCommands.BackgroundStyle.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpCommands.BackgroundStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TAGV2grpCommands.BackgroundStyle.BorderColor.Color = System.Drawing.Color.White
        Me.TAGV2grpCommands.CanCustomize = False
        '
        '
        '
        Me.TAGV2grpCommands.HeaderHotStyle.BackColor1.Color = System.Drawing.Color.White
        Me.TAGV2grpCommands.HeaderHotStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpCommands.HeaderHotStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.TAGV2grpCommands.HeaderHotStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.TAGV2grpCommands.HeaderStyle.BackColor1.Color = System.Drawing.Color.White
        Me.TAGV2grpCommands.HeaderStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TAGV2grpCommands.HeaderStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.TAGV2grpCommands.HeaderStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TAGV2grpCommands.Name = "TAGV2grpCommands"
        Me.TAGV2grpCommands.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.None
        Me.TAGV2grpCommands.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnPrev, Me.btnNext, Me.btnSwapAT, Me.btnSwapAA, Me.btnSwapTA})
        Me.TAGV2grpCommands.Text = "Commands"
        '
        'btnPrev
        '
        Me.btnPrev.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnPrev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrev.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnPrev.HotFontUnderline = True
        Me.btnPrev.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPrev.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnPrev.Icon = CType(resources.GetObject("btnPrev.Icon"), System.Drawing.Icon)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlB)
        Me.btnPrev.Text = "Previous File"
        '
        'btnNext
        '
        Me.btnNext.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnNext.HotFontUnderline = True
        Me.btnNext.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnNext.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnNext.Icon = CType(resources.GetObject("btnNext.Icon"), System.Drawing.Icon)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlN)
        Me.btnNext.Text = "Next File"
        '
        'btnSwapAT
        '
        Me.btnSwapAT.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSwapAT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSwapAT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnSwapAT.HotFontUnderline = True
        Me.btnSwapAT.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSwapAT.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnSwapAT.Name = "btnSwapAT"
        Me.btnSwapAT.Text = "Swap Artist-Title"
        '
        'btnSwapAA
        '
        Me.btnSwapAA.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSwapAA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSwapAA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnSwapAA.HotFontUnderline = True
        Me.btnSwapAA.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSwapAA.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnSwapAA.Name = "btnSwapAA"
        Me.btnSwapAA.Text = "Swap Artist-Album"
        '
        'btnSwapTA
        '
        Me.btnSwapTA.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSwapTA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSwapTA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.btnSwapTA.HotFontUnderline = True
        Me.btnSwapTA.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSwapTA.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.ImageAndText
        Me.btnSwapTA.Name = "btnSwapTA"
        Me.btnSwapTA.Text = "Swap Title-Album"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancel.Location = New System.Drawing.Point(560, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 104
        Me.btnCancel.Text = "&Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOK.Location = New System.Drawing.Point(456, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 103
        Me.btnOK.Text = "&OK"
        '
        'lblDigits
        '
        Me.lblDigits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDigits.BackColor = System.Drawing.Color.White
        Me.lblDigits.ForeColor = System.Drawing.Color.Black
        Me.lblDigits.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDigits.Location = New System.Drawing.Point(8, 12)
        Me.lblDigits.Name = "lblDigits"
        Me.lblDigits.Size = New System.Drawing.Size(184, 16)
        Me.lblDigits.TabIndex = 101
        Me.lblDigits.Text = "Number of digits of track numbers:"
        '
        'TopPanel
        '
        Me.TopPanel.AntiAlias = True
        Me.TopPanel.Controls.Add(Me.txtSelected)
        Me.TopPanel.Controls.Add(Me.lblSelected)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(168, 0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(666, 48)
        '
        '
        '
        Me.TopPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TopPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.TopPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.TopPanel.Style.BorderWidth = 0
        Me.TopPanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.TopPanel.Style.GradientAngle = 90
        Me.TopPanel.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.TopPanel.Style.MarginBottom = 2
        Me.TopPanel.Style.MarginLeft = 7
        Me.TopPanel.Style.MarginRight = 2
        Me.TopPanel.Style.MarginTop = 2
        Me.TopPanel.TabIndex = 106
        Me.TopPanel.Text = "TopPanel"
        '
        'panDetail
        '
        Me.panDetail.BackColor = System.Drawing.SystemColors.Control
        Me.panDetail.Controls.Add(Me.Panel4)
        Me.panDetail.Controls.Add(Me.Panel5)
        Me.panDetail.Controls.Add(Me.Panel9)
        Me.panDetail.Controls.Add(Me.Panel14)
        Me.panDetail.Location = New System.Drawing.Point(168, 48)
        Me.panDetail.Name = "panDetail"
        Me.panDetail.Size = New System.Drawing.Size(664, 432)
        Me.panDetail.TabIndex = 117
        '
        'panMain
        '
        Me.panMain.Controls.Add(Me.Panel3)
        Me.panMain.Controls.Add(Me.Panel1)
        Me.panMain.Controls.Add(Me.Panel2)
        Me.panMain.Location = New System.Drawing.Point(168, 48)
        Me.panMain.Name = "panMain"
        Me.panMain.Size = New System.Drawing.Size(664, 456)
        Me.panMain.TabIndex = 116
        '
        'panOriginal
        '
        Me.panOriginal.Controls.Add(Me.Panel6)
        Me.panOriginal.Location = New System.Drawing.Point(168, 48)
        Me.panOriginal.Name = "panOriginal"
        Me.panOriginal.Size = New System.Drawing.Size(664, 424)
        Me.panOriginal.TabIndex = 118
        '
        'panInvolved
        '
        Me.panInvolved.Controls.Add(Me.Panel16)
        Me.panInvolved.Controls.Add(Me.Panel15)
        Me.panInvolved.Location = New System.Drawing.Point(168, 48)
        Me.panInvolved.Name = "panInvolved"
        Me.panInvolved.Size = New System.Drawing.Size(664, 320)
        Me.panInvolved.TabIndex = 119
        '
        'panPic
        '
        Me.panPic.Controls.Add(Me.Panel7)
        Me.panPic.Location = New System.Drawing.Point(168, 56)
        Me.panPic.Name = "panPic"
        Me.panPic.Size = New System.Drawing.Size(664, 304)
        Me.panPic.TabIndex = 120
        '
        'panLyrics
        '
        Me.panLyrics.Controls.Add(Me.Panel8)
        Me.panLyrics.Location = New System.Drawing.Point(168, 48)
        Me.panLyrics.Name = "panLyrics"
        Me.panLyrics.Size = New System.Drawing.Size(664, 432)
        Me.panLyrics.TabIndex = 121
        '
        'panWeb
        '
        Me.panWeb.Controls.Add(Me.Panel10)
        Me.panWeb.Location = New System.Drawing.Point(168, 48)
        Me.panWeb.Name = "panWeb"
        Me.panWeb.Size = New System.Drawing.Size(664, 360)
        Me.panWeb.TabIndex = 122
        '
        'panRating
        '
        Me.panRating.Controls.Add(Me.Panel11)
        Me.panRating.Location = New System.Drawing.Point(168, 48)
        Me.panRating.Name = "panRating"
        Me.panRating.Size = New System.Drawing.Size(664, 432)
        Me.panRating.TabIndex = 123
        '
        'panUser
        '
        Me.panUser.Controls.Add(Me.Panel13)
        Me.panUser.Controls.Add(Me.Panel12)
        Me.panUser.Location = New System.Drawing.Point(168, 56)
        Me.panUser.Name = "panUser"
        Me.panUser.Size = New System.Drawing.Size(664, 416)
        Me.panUser.TabIndex = 124
        '
        'panNot
        '
        Me.panNot.Controls.Add(Me.lblNot)
        Me.panNot.Controls.Add(Me.NotSupportList)
        Me.panNot.Location = New System.Drawing.Point(168, 48)
        Me.panNot.Name = "panNot"
        Me.panNot.Size = New System.Drawing.Size(664, 440)
        Me.panNot.TabIndex = 125
        '
        'ButtomPanel
        '
        Me.ButtomPanel.AntiAlias = True
        Me.ButtomPanel.Controls.Add(Me.btnOK)
        Me.ButtomPanel.Controls.Add(Me.btnCancel)
        Me.ButtomPanel.Controls.Add(Me.lblDigits)
        Me.ButtomPanel.Controls.Add(Me.txtDigits)
        Me.ButtomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtomPanel.Location = New System.Drawing.Point(168, 504)
        Me.ButtomPanel.Name = "ButtomPanel"
        Me.ButtomPanel.Size = New System.Drawing.Size(666, 40)
        '
        '
        '
        Me.ButtomPanel.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ButtomPanel.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ButtomPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ButtomPanel.Style.BorderWidth = 0
        Me.ButtomPanel.Style.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtomPanel.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.ButtomPanel.Style.GradientAngle = 90
        Me.ButtomPanel.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.ButtomPanel.Style.MarginBottom = 2
        Me.ButtomPanel.Style.MarginLeft = 7
        Me.ButtomPanel.Style.MarginRight = 2
        Me.ButtomPanel.Style.MarginTop = 2
        Me.ButtomPanel.TabIndex = 100
        '
        'frmTAG2
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(834, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.panMain)
        Me.Controls.Add(Me.panLyrics)
        Me.Controls.Add(Me.panPic)
        Me.Controls.Add(Me.panNot)
        Me.Controls.Add(Me.panUser)
        Me.Controls.Add(Me.panInvolved)
        Me.Controls.Add(Me.panDetail)
        Me.Controls.Add(Me.panRating)
        Me.Controls.Add(Me.panWeb)
        Me.Controls.Add(Me.panOriginal)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.ButtomPanel)
        Me.Controls.Add(Me.SelectionBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTAG2"
        Me.ShowInTaskbar = False
        Me.Text = "Edit TAG Ver. 2"
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.txtRatingCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRatingRating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        CType(Me.txtDigits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        Me.panDetail.ResumeLayout(False)
        Me.panMain.ResumeLayout(False)
        Me.panOriginal.ResumeLayout(False)
        Me.panInvolved.ResumeLayout(False)
        Me.panPic.ResumeLayout(False)
        Me.panLyrics.ResumeLayout(False)
        Me.panWeb.ResumeLayout(False)
        Me.panRating.ResumeLayout(False)
        Me.panUser.ResumeLayout(False)
        Me.panNot.ResumeLayout(False)
        Me.ButtomPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
