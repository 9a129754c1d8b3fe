Imports System.ComponentModel
Imports System.IO
Imports System.io.File

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

    'Windows Form-Designer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.panDetail = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.cmbMedia = New System.Windows.Forms.ComboBox
        Me.lblMediaTyp = New System.Windows.Forms.Label
        Me.chkTLEN = New System.Windows.Forms.CheckBox
        Me.lblTLEN = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.txtContent = New System.Windows.Forms.TextBox
        Me.txtSubTitle = New System.Windows.Forms.TextBox
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.lblContent = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.txtSortArtist = New System.Windows.Forms.TextBox
        Me.txtSortTitle = New System.Windows.Forms.TextBox
        Me.txtSortAlbum = New System.Windows.Forms.TextBox
        Me.lblAlbumSort = New System.Windows.Forms.Label
        Me.lblTitleSort = New System.Windows.Forms.Label
        Me.lblArtistSort = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.txtComposer = New System.Windows.Forms.TextBox
        Me.lblComposer = New System.Windows.Forms.Label
        Me.txtBand = New System.Windows.Forms.TextBox
        Me.txtModified = New System.Windows.Forms.TextBox
        Me.txtConductor = New System.Windows.Forms.TextBox
        Me.lblConductor = New System.Windows.Forms.Label
        Me.lblModified = New System.Windows.Forms.Label
        Me.lblBand = New System.Windows.Forms.Label
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.txtCopyright = New System.Windows.Forms.TextBox
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.txtLyWriter = New System.Windows.Forms.TextBox
        Me.txtEncoded = New System.Windows.Forms.TextBox
        Me.txtPublisher = New System.Windows.Forms.TextBox
        Me.lblPublisher = New System.Windows.Forms.Label
        Me.lblEncoded = New System.Windows.Forms.Label
        Me.lblLyWriter = New System.Windows.Forms.Label
        Me.panOriginal = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.txtTORY = New AMS.TextBox.MaskedTextBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.lblOYearInfo = New System.Windows.Forms.Label
        Me.TORYFormat = New System.Windows.Forms.HScrollBar
        Me.lblOYear = New System.Windows.Forms.Label
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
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
        Me.panMain = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblCommDescInfo = New System.Windows.Forms.Label
        Me.cmbCDescriptor = New ComboBoxAutoComplete
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtPOS2 = New AMS.TextBox.IntegerTextBox
        Me.txtPOS1 = New AMS.TextBox.IntegerTextBox
        Me.txtTrack2 = New AMS.TextBox.IntegerTextBox
        Me.txtTrack1 = New AMS.TextBox.IntegerTextBox
        Me.txtYear = New AMS.TextBox.MaskedTextBox
        Me.txtBPM = New AMS.TextBox.NumericTextBox
        Me.cmbArtist = New ComboBoxAutoComplete
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.lblBPM = New System.Windows.Forms.Label
        Me.YearFormat = New System.Windows.Forms.HScrollBar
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbGenre = New ComboBoxAutoComplete
        Me.lblGenreInfo = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.btnMoveGenre = New System.Windows.Forms.Button
        Me.btnRemoveGenre = New System.Windows.Forms.Button
        Me.btnAddGenre = New System.Windows.Forms.Button
        Me.lblGenre = New System.Windows.Forms.Label
        Me.GenreList = New System.Windows.Forms.ListBox
        Me.panWeb = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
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
        Me.panRating = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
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
        Me.panInvolved = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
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
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.txtInvPerson = New System.Windows.Forms.TextBox
        Me.btnRemoveInv = New System.Windows.Forms.Button
        Me.btnAddInv = New System.Windows.Forms.Button
        Me.lblInvPerson = New System.Windows.Forms.Label
        Me.lblInvFunction = New System.Windows.Forms.Label
        Me.txtInvFunction = New System.Windows.Forms.TextBox
        Me.TIPLList = New System.Windows.Forms.ListView
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.panPic = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.chkPicRelativPath = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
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
        Me.panLyrics = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txtLyrics = New System.Windows.Forms.RichTextBox
        Me.btnLyricsFile = New System.Windows.Forms.Button
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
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
        Me.panUser = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.txtTXXXContent = New System.Windows.Forms.TextBox
        Me.btnRemoveTXXX = New System.Windows.Forms.Button
        Me.btnAddTXXX = New System.Windows.Forms.Button
        Me.lblTXXXContent = New System.Windows.Forms.Label
        Me.lblTXXXDesc = New System.Windows.Forms.Label
        Me.txtTXXXDesc = New System.Windows.Forms.TextBox
        Me.TXXXList = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.txtWXXXContent = New System.Windows.Forms.TextBox
        Me.btnRemoveWXXX = New System.Windows.Forms.Button
        Me.btnAddWXXX = New System.Windows.Forms.Button
        Me.lblWXXXContent = New System.Windows.Forms.Label
        Me.lblWXXXDesc = New System.Windows.Forms.Label
        Me.txtWXXXDesc = New System.Windows.Forms.TextBox
        Me.WXXXList = New System.Windows.Forms.ListView
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.lblDigits = New System.Windows.Forms.Label
        Me.txtDigits = New System.Windows.Forms.NumericUpDown
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkRemoveAllNOT = New System.Windows.Forms.CheckBox
        Me.lblInfoStar = New System.Windows.Forms.Label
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
        Me.TAGV2grpCommands = New DevComponents.DotNetBar.ExplorerBarGroupItem
        Me.btnSwapAT = New DevComponents.DotNetBar.ButtonItem
        Me.btnSwapAA = New DevComponents.DotNetBar.ButtonItem
        Me.btnSwapTA = New DevComponents.DotNetBar.ButtonItem
        Me.btnImport = New DevComponents.DotNetBar.ButtonItem
        Me.btnExport = New DevComponents.DotNetBar.ButtonItem
        Me.btnGet = New DevComponents.DotNetBar.ButtonItem
        Me.TopPanel = New DevComponents.DotNetBar.PanelEx
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ButtomPanel = New DevComponents.DotNetBar.PanelEx
        Me.Label = New DevComponents.DotNetBar.ButtonItem
        Me.panDetail.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.panOriginal.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.panMain.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.panWeb.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.panRating.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.txtRatingCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRatingRating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panInvolved.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.panPic.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.panLyrics.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.panUser.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.txtDigits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectionBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'panDetail
        '
        Me.panDetail.Controls.Add(Me.Panel9)
        Me.panDetail.Controls.Add(Me.Panel5)
        Me.panDetail.Controls.Add(Me.Panel14)
        Me.panDetail.Controls.Add(Me.Panel4)
        Me.panDetail.Location = New System.Drawing.Point(168, 24)
        Me.panDetail.Name = "panDetail"
        Me.panDetail.Size = New System.Drawing.Size(688, 456)
        Me.panDetail.TabIndex = 4
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.cmbMedia)
        Me.Panel9.Controls.Add(Me.lblMediaTyp)
        Me.Panel9.Controls.Add(Me.chkTLEN)
        Me.Panel9.Controls.Add(Me.lblTLEN)
        Me.Panel9.Controls.Add(Me.CheckBox5)
        Me.Panel9.Location = New System.Drawing.Point(8, 376)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(672, 64)
        Me.Panel9.TabIndex = 3
        '
        'cmbMedia
        '
        Me.cmbMedia.ItemHeight = 13
        Me.cmbMedia.Items.AddRange(New Object() {"ANA (Other analogue media)", "CD (CD)", "DAT (DAT)", "DCC (DCC)", "DIG (Other digital media)", "DVD (DVD)", "LD (LaserDisc)", "MC (Music Cassette)", "MD (MiniDisc)", "RAD (Radio)", "REE (Reel)", "TEL (Telephone)", "TT (Turntable records)", "TV (Television)", "VID (Video)"})
        Me.cmbMedia.Location = New System.Drawing.Point(167, 8)
        Me.cmbMedia.Name = "cmbMedia"
        Me.cmbMedia.Size = New System.Drawing.Size(209, 21)
        Me.cmbMedia.TabIndex = 19
        '
        'lblMediaTyp
        '
        Me.lblMediaTyp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMediaTyp.Location = New System.Drawing.Point(8, 10)
        Me.lblMediaTyp.Name = "lblMediaTyp"
        Me.lblMediaTyp.Size = New System.Drawing.Size(120, 16)
        Me.lblMediaTyp.TabIndex = 18
        Me.lblMediaTyp.Text = "M&edia type:"
        '
        'chkTLEN
        '
        Me.chkTLEN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkTLEN.Location = New System.Drawing.Point(167, 40)
        Me.chkTLEN.Name = "chkTLEN"
        Me.chkTLEN.Size = New System.Drawing.Size(232, 16)
        Me.chkTLEN.TabIndex = 33
        Me.chkTLEN.Text = "Create track length entry from file"
        '
        'lblTLEN
        '
        Me.lblTLEN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTLEN.Location = New System.Drawing.Point(8, 40)
        Me.lblTLEN.Name = "lblTLEN"
        Me.lblTLEN.Size = New System.Drawing.Size(112, 16)
        Me.lblTLEN.TabIndex = 32
        Me.lblTLEN.Text = "Track length (msec):"
        '
        'CheckBox5
        '
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New System.Drawing.Point(384, 10)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox5.TabIndex = 20
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.CheckBox16)
        Me.Panel5.Controls.Add(Me.CheckBox15)
        Me.Panel5.Controls.Add(Me.txtContent)
        Me.Panel5.Controls.Add(Me.txtSubTitle)
        Me.Panel5.Controls.Add(Me.lblSubTitle)
        Me.Panel5.Controls.Add(Me.lblContent)
        Me.Panel5.Location = New System.Drawing.Point(8, 224)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(672, 56)
        Me.Panel5.TabIndex = 1
        '
        'CheckBox16
        '
        Me.CheckBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox16.Location = New System.Drawing.Point(648, 32)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox16.TabIndex = 21
        '
        'CheckBox15
        '
        Me.CheckBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox15.Location = New System.Drawing.Point(648, 8)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox15.TabIndex = 18
        '
        'txtContent
        '
        Me.txtContent.Location = New System.Drawing.Point(168, 6)
        Me.txtContent.Name = "txtContent"
        Me.txtContent.Size = New System.Drawing.Size(472, 20)
        Me.txtContent.TabIndex = 17
        Me.txtContent.Text = ""
        '
        'txtSubTitle
        '
        Me.txtSubTitle.Location = New System.Drawing.Point(168, 30)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Size = New System.Drawing.Size(472, 20)
        Me.txtSubTitle.TabIndex = 20
        Me.txtSubTitle.Text = ""
        '
        'lblSubTitle
        '
        Me.lblSubTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSubTitle.Location = New System.Drawing.Point(8, 32)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblSubTitle.TabIndex = 19
        Me.lblSubTitle.Text = "&Sub Title:"
        '
        'lblContent
        '
        Me.lblContent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblContent.Location = New System.Drawing.Point(8, 8)
        Me.lblContent.Name = "lblContent"
        Me.lblContent.Size = New System.Drawing.Size(128, 16)
        Me.lblContent.TabIndex = 16
        Me.lblContent.Text = "Con&tent Group:"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.CheckBox41)
        Me.Panel14.Controls.Add(Me.CheckBox42)
        Me.Panel14.Controls.Add(Me.CheckBox43)
        Me.Panel14.Controls.Add(Me.txtSortArtist)
        Me.Panel14.Controls.Add(Me.txtSortTitle)
        Me.Panel14.Controls.Add(Me.txtSortAlbum)
        Me.Panel14.Controls.Add(Me.lblAlbumSort)
        Me.Panel14.Controls.Add(Me.lblTitleSort)
        Me.Panel14.Controls.Add(Me.lblArtistSort)
        Me.Panel14.Location = New System.Drawing.Point(8, 288)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(672, 80)
        Me.Panel14.TabIndex = 2
        '
        'CheckBox41
        '
        Me.CheckBox41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox41.Location = New System.Drawing.Point(648, 56)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox41.TabIndex = 30
        '
        'CheckBox42
        '
        Me.CheckBox42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox42.Location = New System.Drawing.Point(648, 32)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox42.TabIndex = 27
        '
        'CheckBox43
        '
        Me.CheckBox43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox43.Location = New System.Drawing.Point(648, 8)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox43.TabIndex = 24
        '
        'txtSortArtist
        '
        Me.txtSortArtist.Location = New System.Drawing.Point(168, 6)
        Me.txtSortArtist.Name = "txtSortArtist"
        Me.txtSortArtist.Size = New System.Drawing.Size(472, 20)
        Me.txtSortArtist.TabIndex = 23
        Me.txtSortArtist.Text = ""
        '
        'txtSortTitle
        '
        Me.txtSortTitle.Location = New System.Drawing.Point(168, 54)
        Me.txtSortTitle.Name = "txtSortTitle"
        Me.txtSortTitle.Size = New System.Drawing.Size(472, 20)
        Me.txtSortTitle.TabIndex = 29
        Me.txtSortTitle.Text = ""
        '
        'txtSortAlbum
        '
        Me.txtSortAlbum.Location = New System.Drawing.Point(168, 30)
        Me.txtSortAlbum.Name = "txtSortAlbum"
        Me.txtSortAlbum.Size = New System.Drawing.Size(472, 20)
        Me.txtSortAlbum.TabIndex = 26
        Me.txtSortAlbum.Text = ""
        '
        'lblAlbumSort
        '
        Me.lblAlbumSort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAlbumSort.Location = New System.Drawing.Point(8, 32)
        Me.lblAlbumSort.Name = "lblAlbumSort"
        Me.lblAlbumSort.Size = New System.Drawing.Size(168, 16)
        Me.lblAlbumSort.TabIndex = 25
        Me.lblAlbumSort.Text = "Al&bum sort name (Ver. 2.4 only):"
        '
        'lblTitleSort
        '
        Me.lblTitleSort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitleSort.Location = New System.Drawing.Point(8, 56)
        Me.lblTitleSort.Name = "lblTitleSort"
        Me.lblTitleSort.Size = New System.Drawing.Size(160, 16)
        Me.lblTitleSort.TabIndex = 28
        Me.lblTitleSort.Text = "&Title sort name (Ver. 2.4 only):"
        '
        'lblArtistSort
        '
        Me.lblArtistSort.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblArtistSort.Location = New System.Drawing.Point(8, 8)
        Me.lblArtistSort.Name = "lblArtistSort"
        Me.lblArtistSort.Size = New System.Drawing.Size(168, 16)
        Me.lblArtistSort.TabIndex = 22
        Me.lblArtistSort.Text = "&Artist sort name (Ver. 2.4 only):"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CheckBox14)
        Me.Panel4.Controls.Add(Me.CheckBox13)
        Me.Panel4.Controls.Add(Me.CheckBox12)
        Me.Panel4.Controls.Add(Me.CheckBox11)
        Me.Panel4.Controls.Add(Me.txtComposer)
        Me.Panel4.Controls.Add(Me.lblComposer)
        Me.Panel4.Controls.Add(Me.txtBand)
        Me.Panel4.Controls.Add(Me.txtModified)
        Me.Panel4.Controls.Add(Me.txtConductor)
        Me.Panel4.Controls.Add(Me.lblConductor)
        Me.Panel4.Controls.Add(Me.lblModified)
        Me.Panel4.Controls.Add(Me.lblBand)
        Me.Panel4.Controls.Add(Me.CheckBox40)
        Me.Panel4.Controls.Add(Me.txtCopyright)
        Me.Panel4.Controls.Add(Me.lblCopyright)
        Me.Panel4.Controls.Add(Me.CheckBox19)
        Me.Panel4.Controls.Add(Me.CheckBox18)
        Me.Panel4.Controls.Add(Me.CheckBox17)
        Me.Panel4.Controls.Add(Me.txtLyWriter)
        Me.Panel4.Controls.Add(Me.txtEncoded)
        Me.Panel4.Controls.Add(Me.txtPublisher)
        Me.Panel4.Controls.Add(Me.lblPublisher)
        Me.Panel4.Controls.Add(Me.lblEncoded)
        Me.Panel4.Controls.Add(Me.lblLyWriter)
        Me.Panel4.Location = New System.Drawing.Point(8, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(672, 208)
        Me.Panel4.TabIndex = 0
        '
        'CheckBox14
        '
        Me.CheckBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox14.Location = New System.Drawing.Point(648, 81)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox14.TabIndex = 15
        '
        'CheckBox13
        '
        Me.CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox13.Location = New System.Drawing.Point(648, 57)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox13.TabIndex = 12
        '
        'CheckBox12
        '
        Me.CheckBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox12.Location = New System.Drawing.Point(648, 33)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox12.TabIndex = 9
        '
        'CheckBox11
        '
        Me.CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox11.Location = New System.Drawing.Point(648, 9)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox11.TabIndex = 6
        '
        'txtComposer
        '
        Me.txtComposer.Location = New System.Drawing.Point(168, 78)
        Me.txtComposer.Name = "txtComposer"
        Me.txtComposer.Size = New System.Drawing.Size(472, 20)
        Me.txtComposer.TabIndex = 14
        Me.txtComposer.Text = ""
        '
        'lblComposer
        '
        Me.lblComposer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblComposer.Location = New System.Drawing.Point(8, 80)
        Me.lblComposer.Name = "lblComposer"
        Me.lblComposer.Size = New System.Drawing.Size(128, 16)
        Me.lblComposer.TabIndex = 13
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
        Me.txtModified.Location = New System.Drawing.Point(168, 54)
        Me.txtModified.Name = "txtModified"
        Me.txtModified.Size = New System.Drawing.Size(472, 20)
        Me.txtModified.TabIndex = 11
        Me.txtModified.Text = ""
        '
        'txtConductor
        '
        Me.txtConductor.Location = New System.Drawing.Point(168, 30)
        Me.txtConductor.Name = "txtConductor"
        Me.txtConductor.Size = New System.Drawing.Size(472, 20)
        Me.txtConductor.TabIndex = 8
        Me.txtConductor.Text = ""
        '
        'lblConductor
        '
        Me.lblConductor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblConductor.Location = New System.Drawing.Point(8, 32)
        Me.lblConductor.Name = "lblConductor"
        Me.lblConductor.Size = New System.Drawing.Size(128, 16)
        Me.lblConductor.TabIndex = 7
        Me.lblConductor.Text = "&Conductor:"
        '
        'lblModified
        '
        Me.lblModified.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblModified.Location = New System.Drawing.Point(8, 56)
        Me.lblModified.Name = "lblModified"
        Me.lblModified.Size = New System.Drawing.Size(128, 16)
        Me.lblModified.TabIndex = 10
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
        'CheckBox40
        '
        Me.CheckBox40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox40.Location = New System.Drawing.Point(648, 176)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox40.TabIndex = 11
        '
        'txtCopyright
        '
        Me.txtCopyright.Location = New System.Drawing.Point(168, 175)
        Me.txtCopyright.Name = "txtCopyright"
        Me.txtCopyright.Size = New System.Drawing.Size(472, 20)
        Me.txtCopyright.TabIndex = 10
        Me.txtCopyright.Text = ""
        '
        'lblCopyright
        '
        Me.lblCopyright.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCopyright.Location = New System.Drawing.Point(8, 175)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(128, 16)
        Me.lblCopyright.TabIndex = 9
        Me.lblCopyright.Text = "Copyright:"
        '
        'CheckBox19
        '
        Me.CheckBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox19.Location = New System.Drawing.Point(648, 152)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox19.TabIndex = 8
        '
        'CheckBox18
        '
        Me.CheckBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox18.Location = New System.Drawing.Point(648, 128)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox18.TabIndex = 5
        '
        'CheckBox17
        '
        Me.CheckBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox17.Location = New System.Drawing.Point(648, 104)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox17.TabIndex = 2
        '
        'txtLyWriter
        '
        Me.txtLyWriter.Location = New System.Drawing.Point(168, 103)
        Me.txtLyWriter.Name = "txtLyWriter"
        Me.txtLyWriter.Size = New System.Drawing.Size(472, 20)
        Me.txtLyWriter.TabIndex = 1
        Me.txtLyWriter.Text = ""
        '
        'txtEncoded
        '
        Me.txtEncoded.Location = New System.Drawing.Point(168, 151)
        Me.txtEncoded.Name = "txtEncoded"
        Me.txtEncoded.Size = New System.Drawing.Size(472, 20)
        Me.txtEncoded.TabIndex = 7
        Me.txtEncoded.Text = ""
        '
        'txtPublisher
        '
        Me.txtPublisher.Location = New System.Drawing.Point(168, 127)
        Me.txtPublisher.Name = "txtPublisher"
        Me.txtPublisher.Size = New System.Drawing.Size(472, 20)
        Me.txtPublisher.TabIndex = 4
        Me.txtPublisher.Text = ""
        '
        'lblPublisher
        '
        Me.lblPublisher.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPublisher.Location = New System.Drawing.Point(8, 127)
        Me.lblPublisher.Name = "lblPublisher"
        Me.lblPublisher.Size = New System.Drawing.Size(128, 16)
        Me.lblPublisher.TabIndex = 3
        Me.lblPublisher.Text = "Publis&her:"
        '
        'lblEncoded
        '
        Me.lblEncoded.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEncoded.Location = New System.Drawing.Point(8, 151)
        Me.lblEncoded.Name = "lblEncoded"
        Me.lblEncoded.Size = New System.Drawing.Size(128, 16)
        Me.lblEncoded.TabIndex = 6
        Me.lblEncoded.Text = "&Encoded by:"
        '
        'lblLyWriter
        '
        Me.lblLyWriter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyWriter.Location = New System.Drawing.Point(8, 103)
        Me.lblLyWriter.Name = "lblLyWriter"
        Me.lblLyWriter.Size = New System.Drawing.Size(128, 16)
        Me.lblLyWriter.TabIndex = 0
        Me.lblLyWriter.Text = "Lyr&ics / Text Writer:"
        '
        'panOriginal
        '
        Me.panOriginal.Controls.Add(Me.Panel6)
        Me.panOriginal.Location = New System.Drawing.Point(168, 24)
        Me.panOriginal.Name = "panOriginal"
        Me.panOriginal.Size = New System.Drawing.Size(688, 240)
        Me.panOriginal.TabIndex = 5
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtTORY)
        Me.Panel6.Controls.Add(Me.CheckBox39)
        Me.Panel6.Controls.Add(Me.lblOYearInfo)
        Me.Panel6.Controls.Add(Me.TORYFormat)
        Me.Panel6.Controls.Add(Me.lblOYear)
        Me.Panel6.Controls.Add(Me.CheckBox24)
        Me.Panel6.Controls.Add(Me.CheckBox23)
        Me.Panel6.Controls.Add(Me.CheckBox22)
        Me.Panel6.Controls.Add(Me.CheckBox21)
        Me.Panel6.Controls.Add(Me.CheckBox20)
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
        Me.Panel6.Size = New System.Drawing.Size(672, 176)
        Me.Panel6.TabIndex = 3
        '
        'txtTORY
        '
        Me.txtTORY.Flags = 0
        Me.txtTORY.Location = New System.Drawing.Point(168, 126)
        Me.txtTORY.Mask = "####-##-##"
        Me.txtTORY.Name = "txtTORY"
        Me.txtTORY.Size = New System.Drawing.Size(112, 20)
        Me.txtTORY.TabIndex = 47
        '
        'CheckBox39
        '
        Me.CheckBox39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox39.Location = New System.Drawing.Point(336, 128)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox39.TabIndex = 51
        '
        'lblOYearInfo
        '
        Me.lblOYearInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOYearInfo.Location = New System.Drawing.Point(168, 152)
        Me.lblOYearInfo.Name = "lblOYearInfo"
        Me.lblOYearInfo.Size = New System.Drawing.Size(336, 16)
        Me.lblOYearInfo.TabIndex = 50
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
        Me.TORYFormat.TabIndex = 48
        '
        'lblOYear
        '
        Me.lblOYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOYear.Location = New System.Drawing.Point(8, 128)
        Me.lblOYear.Name = "lblOYear"
        Me.lblOYear.Size = New System.Drawing.Size(144, 16)
        Me.lblOYear.TabIndex = 46
        Me.lblOYear.Text = "Original release &year (date):"
        '
        'CheckBox24
        '
        Me.CheckBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox24.Location = New System.Drawing.Point(648, 104)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox24.TabIndex = 45
        '
        'CheckBox23
        '
        Me.CheckBox23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox23.Location = New System.Drawing.Point(648, 80)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox23.TabIndex = 42
        '
        'CheckBox22
        '
        Me.CheckBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox22.Location = New System.Drawing.Point(648, 56)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox22.TabIndex = 39
        '
        'CheckBox21
        '
        Me.CheckBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub

End Class
