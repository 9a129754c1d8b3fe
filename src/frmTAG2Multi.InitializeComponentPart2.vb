#Region "Imports"
Imports AMS.TextBox
#End Region

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.CheckBox21.Location = New System.Drawing.Point(648, 32)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox21.TabIndex = 36
        Me.CheckBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox20.Location = New System.Drawing.Point(648, 8)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox20.TabIndex = 33
        Me.txtOOwner.Location = New System.Drawing.Point(168, 102)
        Me.txtOOwner.Name = "txtOOwner"
        Me.txtOOwner.Size = New System.Drawing.Size(472, 20)
        Me.txtOOwner.TabIndex = 44
        Me.txtOOwner.Text = ""
        Me.lblOOwner.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOOwner.Location = New System.Drawing.Point(8, 104)
        Me.lblOOwner.Name = "lblOOwner"
        Me.lblOOwner.Size = New System.Drawing.Size(128, 16)
        Me.lblOOwner.TabIndex = 43
        Me.lblOOwner.Text = "Original &owner:"
        Me.txtOArtist.Location = New System.Drawing.Point(168, 78)
        Me.txtOArtist.Name = "txtOArtist"
        Me.txtOArtist.Size = New System.Drawing.Size(472, 20)
        Me.txtOArtist.TabIndex = 41
        Me.txtOArtist.Text = ""
        Me.lblOArtist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOArtist.Location = New System.Drawing.Point(8, 80)
        Me.lblOArtist.Name = "lblOArtist"
        Me.lblOArtist.Size = New System.Drawing.Size(128, 16)
        Me.lblOArtist.TabIndex = 40
        Me.lblOArtist.Text = "Original &artist:"
        Me.txtOAlbum.Location = New System.Drawing.Point(168, 6)
        Me.txtOAlbum.Name = "txtOAlbum"
        Me.txtOAlbum.Size = New System.Drawing.Size(472, 20)
        Me.txtOAlbum.TabIndex = 32
        Me.txtOAlbum.Text = ""
        Me.txtOLyWriter.Location = New System.Drawing.Point(168, 54)
        Me.txtOLyWriter.Name = "txtOLyWriter"
        Me.txtOLyWriter.Size = New System.Drawing.Size(472, 20)
        Me.txtOLyWriter.TabIndex = 38
        Me.txtOLyWriter.Text = ""
        Me.txtOFilename.Location = New System.Drawing.Point(168, 30)
        Me.txtOFilename.Name = "txtOFilename"
        Me.txtOFilename.Size = New System.Drawing.Size(472, 20)
        Me.txtOFilename.TabIndex = 35
        Me.txtOFilename.Text = ""
        Me.lblOFilename.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOFilename.Location = New System.Drawing.Point(8, 32)
        Me.lblOFilename.Name = "lblOFilename"
        Me.lblOFilename.Size = New System.Drawing.Size(128, 16)
        Me.lblOFilename.TabIndex = 34
        Me.lblOFilename.Text = "Original &filename:"
        Me.lblOLyWriter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOLyWriter.Location = New System.Drawing.Point(8, 56)
        Me.lblOLyWriter.Name = "lblOLyWriter"
        Me.lblOLyWriter.Size = New System.Drawing.Size(128, 16)
        Me.lblOLyWriter.TabIndex = 37
        Me.lblOLyWriter.Text = "Original lyrics &writer:"
        Me.lblOAlbum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOAlbum.Location = New System.Drawing.Point(8, 8)
        Me.lblOAlbum.Name = "lblOAlbum"
        Me.lblOAlbum.Size = New System.Drawing.Size(128, 16)
        Me.lblOAlbum.TabIndex = 31
        Me.lblOAlbum.Text = "Original a&lbum title:"
        Me.panMain.Controls.Add(Me.Panel3)
        Me.panMain.Controls.Add(Me.Panel1)
        Me.panMain.Controls.Add(Me.Panel2)
        Me.panMain.Location = New System.Drawing.Point(168, 24)
        Me.panMain.Name = "panMain"
        Me.panMain.Size = New System.Drawing.Size(688, 456)
        Me.panMain.TabIndex = 4
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblCommDescInfo)
        Me.Panel3.Controls.Add(Me.cmbCDescriptor)
        Me.Panel3.Controls.Add(Me.CheckBox38)
        Me.Panel3.Controls.Add(Me.CheckBox10)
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
        Me.Panel3.Size = New System.Drawing.Size(672, 184)
        Me.Panel3.TabIndex = 3
        Me.lblCommDescInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCommDescInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCommDescInfo.Location = New System.Drawing.Point(8, 112)
        Me.lblCommDescInfo.Name = "lblCommDescInfo"
        Me.lblCommDescInfo.Size = New System.Drawing.Size(120, 64)
        Me.lblCommDescInfo.TabIndex = 51
        Me.lblCommDescInfo.Text = "Predefined comment descriptors can be set under Edit Libraries (Options menu)"
        Me.lblCommDescInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmbCDescriptor.Autocomplete = True
        Me.cmbCDescriptor.ItemHeight = 13
        Me.cmbCDescriptor.Location = New System.Drawing.Point(136, 6)
        Me.cmbCDescriptor.Name = "cmbCDescriptor"
        Me.cmbCDescriptor.Size = New System.Drawing.Size(256, 21)
        Me.cmbCDescriptor.TabIndex = 40
        Me.CheckBox38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox38.Location = New System.Drawing.Point(400, 56)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox38.TabIndex = 45
        Me.CheckBox38.Visible = False
        Me.CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox10.Location = New System.Drawing.Point(424, 88)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(224, 16)
        Me.CheckBox10.TabIndex = 48
        Me.CheckBox10.Text = "Remove all existing comments first"
        Me.btnMoveComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveComment.Location = New System.Drawing.Point(424, 56)
        Me.btnMoveComment.Name = "btnMoveComment"
        Me.btnMoveComment.Size = New System.Drawing.Size(240, 20)
        Me.btnMoveComment.TabIndex = 47
        Me.btnMoveComment.Text = "Move Comment to top"
        Me.btnRemoveComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveComment.Location = New System.Drawing.Point(424, 32)
        Me.btnRemoveComment.Name = "btnRemoveComment"
        Me.btnRemoveComment.Size = New System.Drawing.Size(240, 20)
        Me.btnRemoveComment.TabIndex = 46
        Me.btnRemoveComment.Text = "Remove Comment"
        Me.btnAddComment.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddComment.Location = New System.Drawing.Point(424, 8)
        Me.btnAddComment.Name = "btnAddComment"
        Me.btnAddComment.Size = New System.Drawing.Size(240, 20)
        Me.btnAddComment.TabIndex = 45
        Me.btnAddComment.Text = "Add Comment"
        Me.lblCOMM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMM.Location = New System.Drawing.Point(8, 56)
        Me.lblCOMM.Name = "lblCOMM"
        Me.lblCOMM.Size = New System.Drawing.Size(128, 16)
        Me.lblCOMM.TabIndex = 43
        Me.lblCOMM.Text = "&Comment:"
        Me.lblCOMMLan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMMLan.Location = New System.Drawing.Point(8, 32)
        Me.lblCOMMLan.Name = "lblCOMMLan"
        Me.lblCOMMLan.Size = New System.Drawing.Size(128, 16)
        Me.lblCOMMLan.TabIndex = 41
        Me.lblCOMMLan.Text = "Comment &Language:"
        Me.lblCOMMDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMMDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblCOMMDesc.Name = "lblCOMMDesc"
        Me.lblCOMMDesc.Size = New System.Drawing.Size(128, 16)
        Me.lblCOMMDesc.TabIndex = 39
        Me.lblCOMMDesc.Text = "Comment &Descriptor:"
        Me.cmbCLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCLanguage.ItemHeight = 13
        Me.cmbCLanguage.Location = New System.Drawing.Point(136, 30)
        Me.cmbCLanguage.Name = "cmbCLanguage"
        Me.cmbCLanguage.Size = New System.Drawing.Size(256, 21)
        Me.cmbCLanguage.TabIndex = 42
        Me.txtComment.AcceptsReturn = True
        Me.txtComment.Location = New System.Drawing.Point(136, 56)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(256, 48)
        Me.txtComment.TabIndex = 44
        Me.txtComment.Text = ""
        Me.CommentList.CheckBoxes = True
        Me.CommentList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colDescriptor, Me.colComment, Me.colLanguage})
        Me.CommentList.FullRowSelect = True
        Me.CommentList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.CommentList.Location = New System.Drawing.Point(136, 112)
        Me.CommentList.MultiSelect = False
        Me.CommentList.Name = "CommentList"
        Me.CommentList.Size = New System.Drawing.Size(528, 64)
        Me.CommentList.TabIndex = 49
        Me.CommentList.View = System.Windows.Forms.View.Details
        Me.colDescriptor.Text = "Descriptor"
        Me.colDescriptor.Width = 124
        Me.colComment.Text = "Comment"
        Me.colComment.Width = 264
        Me.colLanguage.Text = "Language"
        Me.colLanguage.Width = 95
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtPOS2)
        Me.Panel1.Controls.Add(Me.txtPOS1)
        Me.Panel1.Controls.Add(Me.txtTrack2)
        Me.Panel1.Controls.Add(Me.txtTrack1)
        Me.Panel1.Controls.Add(Me.txtYear)
        Me.Panel1.Controls.Add(Me.txtBPM)
        Me.Panel1.Controls.Add(Me.cmbArtist)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.lblBPM)
        Me.Panel1.Controls.Add(Me.YearFormat)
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
        Me.Panel1.Size = New System.Drawing.Size(672, 128)
        Me.Panel1.TabIndex = 1
        Me.txtPOS2.AllowNegative = False
        Me.txtPOS2.DigitsInGroup = 0
        Me.txtPOS2.Flags = &H10000
        Me.txtPOS2.Location = New System.Drawing.Point(560, 102)
        Me.txtPOS2.MaxDecimalPlaces = 0
        Me.txtPOS2.MaxLength = 6
        Me.txtPOS2.MaxWholeDigits = 6
        Me.txtPOS2.Name = "txtPOS2"
        Me.txtPOS2.Prefix = ""
        Me.txtPOS2.RangeMax = 999999
        Me.txtPOS2.RangeMin = 0
        Me.txtPOS2.Size = New System.Drawing.Size(64, 20)
        Me.txtPOS2.TabIndex = 26
        Me.txtPOS1.AllowNegative = False
        Me.txtPOS1.DigitsInGroup = 0
        Me.txtPOS1.Flags = &H10000
        Me.txtPOS1.Location = New System.Drawing.Point(472, 102)
        Me.txtPOS1.MaxDecimalPlaces = 0
        Me.txtPOS1.MaxLength = 6
        Me.txtPOS1.MaxWholeDigits = 6
        Me.txtPOS1.Name = "txtPOS1"
        Me.txtPOS1.Prefix = ""
        Me.txtPOS1.RangeMax = 999999
        Me.txtPOS1.RangeMin = 0
        Me.txtPOS1.Size = New System.Drawing.Size(64, 20)
        Me.txtPOS1.TabIndex = 25
        Me.txtTrack2.AllowNegative = False
        Me.txtTrack2.DigitsInGroup = 0
        Me.txtTrack2.Flags = &H10000
        Me.txtTrack2.Location = New System.Drawing.Point(224, 102)
        Me.txtTrack2.MaxDecimalPlaces = 0
        Me.txtTrack2.MaxLength = 6
        Me.txtTrack2.MaxWholeDigits = 6
        Me.txtTrack2.Name = "txtTrack2"
        Me.txtTrack2.Prefix = ""
        Me.txtTrack2.RangeMax = 999999
        Me.txtTrack2.RangeMin = 0
        Me.txtTrack2.Size = New System.Drawing.Size(64, 20)
        Me.txtTrack2.TabIndex = 23
        Me.txtTrack1.AllowNegative = False
        Me.txtTrack1.DigitsInGroup = 0
        Me.txtTrack1.Flags = &H10000
        Me.txtTrack1.Location = New System.Drawing.Point(136, 102)
        Me.txtTrack1.MaxDecimalPlaces = 0
        Me.txtTrack1.MaxLength = 6
        Me.txtTrack1.MaxWholeDigits = 6
        Me.txtTrack1.Name = "txtTrack1"
        Me.txtTrack1.Prefix = ""
        Me.txtTrack1.RangeMax = 999999
        Me.txtTrack1.RangeMin = 0
        Me.txtTrack1.Size = New System.Drawing.Size(64, 20)
        Me.txtTrack1.TabIndex = 22
        Me.txtYear.Flags = 0
        Me.txtYear.Location = New System.Drawing.Point(136, 78)
        Me.txtYear.Mask = "####-##-##"
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(112, 20)
        Me.txtYear.TabIndex = 14
        Me.txtBPM.AllowNegative = False
        Me.txtBPM.DigitsInGroup = 0
        Me.txtBPM.Flags = &H10000
        Me.txtBPM.Location = New System.Drawing.Point(472, 80)
        Me.txtBPM.MaxDecimalPlaces = 0
        Me.txtBPM.MaxLength = 3
        Me.txtBPM.MaxWholeDigits = 3
        Me.txtBPM.Name = "txtBPM"
        Me.txtBPM.Prefix = ""
        Me.txtBPM.RangeMax = 999999
        Me.txtBPM.RangeMin = 1
        Me.txtBPM.Size = New System.Drawing.Size(152, 20)
        Me.txtBPM.TabIndex = 19
        Me.cmbArtist.Autocomplete = True
        Me.cmbArtist.ItemHeight = 13
        Me.cmbArtist.Location = New System.Drawing.Point(136, 6)
        Me.cmbArtist.Name = "cmbArtist"
        Me.cmbArtist.Size = New System.Drawing.Size(488, 21)
        Me.cmbArtist.TabIndex = 5
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(632, 80)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox8.TabIndex = 20
        Me.CheckBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox7.Location = New System.Drawing.Point(632, 104)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox7.TabIndex = 28
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(304, 104)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox6.TabIndex = 24
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(304, 80)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox4.TabIndex = 17
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(632, 56)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(632, 32)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox2.TabIndex = 9
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(632, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox1.TabIndex = 6
        Me.lblBPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBPM.Location = New System.Drawing.Point(352, 80)
        Me.lblBPM.Name = "lblBPM"
        Me.lblBPM.Size = New System.Drawing.Size(104, 16)
        Me.lblBPM.TabIndex = 18
        Me.lblBPM.Text = "BP&M:"
        Me.YearFormat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.YearFormat.LargeChange = 1
        Me.YearFormat.Location = New System.Drawing.Point(256, 80)
        Me.YearFormat.Maximum = 2
        Me.YearFormat.Name = "YearFormat"
        Me.YearFormat.Size = New System.Drawing.Size(32, 16)
        Me.YearFormat.TabIndex = 15
        Me.lblOf2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOf2.Location = New System.Drawing.Point(544, 104)
        Me.lblOf2.Name = "lblOf2"
        Me.lblOf2.Size = New System.Drawing.Size(16, 16)
        Me.lblOf2.TabIndex = 21
        Me.lblOf2.Text = "/"
        Me.lblOf1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblOf1.Location = New System.Drawing.Point(208, 104)
        Me.lblOf1.Name = "lblOf1"
        Me.lblOf1.Size = New System.Drawing.Size(16, 16)
        Me.lblOf1.TabIndex = 16
        Me.lblOf1.Text = "/"
        Me.txtAlbum.Location = New System.Drawing.Point(136, 54)
        Me.txtAlbum.Name = "txtAlbum"
        Me.txtAlbum.Size = New System.Drawing.Size(488, 20)
        Me.txtAlbum.TabIndex = 11
        Me.txtAlbum.Text = ""
        Me.txtTitle.Location = New System.Drawing.Point(136, 30)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(488, 20)
        Me.txtTitle.TabIndex = 8
        Me.txtTitle.Text = ""
        Me.lblTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTitle.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle.TabIndex = 7
        Me.lblTitle.Text = "&Title:"
        Me.lblAlbum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAlbum.Location = New System.Drawing.Point(8, 56)
        Me.lblAlbum.Name = "lblAlbum"
        Me.lblAlbum.Size = New System.Drawing.Size(128, 16)
        Me.lblAlbum.TabIndex = 10
        Me.lblAlbum.Text = "Al&bum:"
        Me.lblPosMedia.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPosMedia.Location = New System.Drawing.Point(352, 104)
        Me.lblPosMedia.Name = "lblPosMedia"
        Me.lblPosMedia.Size = New System.Drawing.Size(120, 16)
        Me.lblPosMedia.TabIndex = 25
        Me.lblPosMedia.Text = "Position in media &set:"
        Me.lblYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblYear.Location = New System.Drawing.Point(8, 80)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(128, 16)
        Me.lblYear.TabIndex = 13
        Me.lblYear.Text = "&Year (date) of recording:"
        Me.lblTrack.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTrack.Location = New System.Drawing.Point(8, 104)
        Me.lblTrack.Name = "lblTrack"
        Me.lblTrack.Size = New System.Drawing.Size(128, 16)
        Me.lblTrack.TabIndex = 21
        Me.lblTrack.Text = "Trac&k number:"
        Me.lblArtist.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblArtist.Location = New System.Drawing.Point(8, 8)
        Me.lblArtist.Name = "lblArtist"
        Me.lblArtist.Size = New System.Drawing.Size(128, 16)
        Me.lblArtist.TabIndex = 4
        Me.lblArtist.Text = "Lead &Artist:"
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.cmbGenre)
        Me.Panel2.Controls.Add(Me.lblGenreInfo)
        Me.Panel2.Controls.Add(Me.CheckBox9)
        Me.Panel2.Controls.Add(Me.btnMoveGenre)
        Me.Panel2.Controls.Add(Me.btnRemoveGenre)
        Me.Panel2.Controls.Add(Me.btnAddGenre)
        Me.Panel2.Controls.Add(Me.lblGenre)
        Me.Panel2.Controls.Add(Me.GenreList)
        Me.Panel2.Location = New System.Drawing.Point(8, 144)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(672, 112)
        Me.Panel2.TabIndex = 2
        Me.cmbGenre.Autocomplete = True
        Me.cmbGenre.ItemHeight = 13
        Me.cmbGenre.Location = New System.Drawing.Point(136, 6)
        Me.cmbGenre.Name = "cmbGenre"
        Me.cmbGenre.Size = New System.Drawing.Size(256, 21)
        Me.cmbGenre.TabIndex = 33
        Me.lblGenreInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGenreInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGenreInfo.Location = New System.Drawing.Point(400, 64)
        Me.lblGenreInfo.Name = "lblGenreInfo"
        Me.lblGenreInfo.Size = New System.Drawing.Size(264, 40)
        Me.lblGenreInfo.TabIndex = 34
        Me.lblGenreInfo.Text = "Note: Many programs only show the first genre entered. So move the important genr" & _
            "e to the top of the list."
        Me.CheckBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox9.Location = New System.Drawing.Point(376, 32)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox9.TabIndex = 38
        Me.btnMoveGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveGenre.Location = New System.Drawing.Point(400, 32)
        Me.btnMoveGenre.Name = "btnMoveGenre"
        Me.btnMoveGenre.Size = New System.Drawing.Size(128, 20)
        Me.btnMoveGenre.TabIndex = 36
        Me.btnMoveGenre.Text = "Move Genre to top"
        Me.btnRemoveGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveGenre.Location = New System.Drawing.Point(536, 8)
        Me.btnRemoveGenre.Name = "btnRemoveGenre"
        Me.btnRemoveGenre.Size = New System.Drawing.Size(128, 20)
        Me.btnRemoveGenre.TabIndex = 35
        Me.btnRemoveGenre.Text = "Remove Genre"
        Me.btnAddGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddGenre.Location = New System.Drawing.Point(400, 8)
        Me.btnAddGenre.Name = "btnAddGenre"
        Me.btnAddGenre.Size = New System.Drawing.Size(128, 20)
        Me.btnAddGenre.TabIndex = 34
        Me.btnAddGenre.Text = "Add Genre"
        Me.lblGenre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblGenre.Location = New System.Drawing.Point(8, 8)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.Size = New System.Drawing.Size(128, 16)
        Me.lblGenre.TabIndex = 32
        Me.lblGenre.Text = "&Genre:"
        Me.GenreList.Location = New System.Drawing.Point(136, 32)
        Me.GenreList.Name = "GenreList"
        Me.GenreList.Size = New System.Drawing.Size(232, 69)
        Me.GenreList.TabIndex = 37
        Me.panWeb.Controls.Add(Me.Panel10)
        Me.panWeb.Location = New System.Drawing.Point(168, 32)
        Me.panWeb.Name = "panWeb"
        Me.panWeb.Size = New System.Drawing.Size(688, 304)
        Me.panWeb.TabIndex = 3
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.CheckBox32)
        Me.Panel10.Controls.Add(Me.CheckBox31)
        Me.Panel10.Controls.Add(Me.CheckBox30)
        Me.Panel10.Controls.Add(Me.CheckBox29)
        Me.Panel10.Controls.Add(Me.CheckBox28)
        Me.Panel10.Controls.Add(Me.CheckBox27)
        Me.Panel10.Controls.Add(Me.CheckBox26)
        Me.Panel10.Controls.Add(Me.CheckBox25)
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
        Me.Panel10.Size = New System.Drawing.Size(672, 200)
        Me.Panel10.TabIndex = 0
        Me.CheckBox32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox32.Location = New System.Drawing.Point(648, 176)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox32.TabIndex = 25
        Me.CheckBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox31.Location = New System.Drawing.Point(648, 152)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox31.TabIndex = 22
        Me.CheckBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox30.Location = New System.Drawing.Point(648, 128)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox30.TabIndex = 19
        Me.CheckBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox29.Location = New System.Drawing.Point(648, 104)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox29.TabIndex = 16
        Me.CheckBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox28.Location = New System.Drawing.Point(648, 80)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox28.TabIndex = 13
        Me.CheckBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox27.Location = New System.Drawing.Point(648, 56)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox27.TabIndex = 10
        Me.CheckBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox26.Location = New System.Drawing.Point(648, 32)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox26.TabIndex = 7
        Me.CheckBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox25.Location = New System.Drawing.Point(648, 8)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox25.TabIndex = 4
        Me.txtCOMMInfURL.Location = New System.Drawing.Point(200, 174)
        Me.txtCOMMInfURL.Name = "txtCOMMInfURL"
        Me.txtCOMMInfURL.Size = New System.Drawing.Size(440, 20)
        Me.txtCOMMInfURL.TabIndex = 24
        Me.txtCOMMInfURL.Text = ""
        Me.lblCOMMInfURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCOMMInfURL.Location = New System.Drawing.Point(8, 176)
        Me.lblCOMMInfURL.Name = "lblCOMMInfURL"
        Me.lblCOMMInfURL.Size = New System.Drawing.Size(184, 16)
        Me.lblCOMMInfURL.TabIndex = 23
        Me.lblCOMMInfURL.Text = "Commercial information URL:"
        Me.txtPubURL.Location = New System.Drawing.Point(200, 150)
        Me.txtPubURL.Name = "txtPubURL"
        Me.txtPubURL.Size = New System.Drawing.Size(440, 20)
        Me.txtPubURL.TabIndex = 21
        Me.txtPubURL.Text = ""
        Me.lblPubURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPubURL.Location = New System.Drawing.Point(8, 152)
        Me.lblPubURL.Name = "lblPubURL"
        Me.lblPubURL.Size = New System.Drawing.Size(184, 16)
        Me.lblPubURL.TabIndex = 20
        Me.lblPubURL.Text = "Offical publisher URL:"
        Me.txtPayURL.Location = New System.Drawing.Point(200, 126)
        Me.txtPayURL.Name = "txtPayURL"
        Me.txtPayURL.Size = New System.Drawing.Size(440, 20)
        Me.txtPayURL.TabIndex = 18
        Me.txtPayURL.Text = ""
        Me.lblPayURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPayURL.Location = New System.Drawing.Point(8, 128)
        Me.lblPayURL.Name = "lblPayURL"
        Me.lblPayURL.Size = New System.Drawing.Size(184, 16)
        Me.lblPayURL.TabIndex = 17
        Me.lblPayURL.Text = "Offical payment URL:"
        Me.txtINetRadioURL.Location = New System.Drawing.Point(200, 102)
        Me.txtINetRadioURL.Name = "txtINetRadioURL"
        Me.txtINetRadioURL.Size = New System.Drawing.Size(440, 20)
        Me.txtINetRadioURL.TabIndex = 15
        Me.txtINetRadioURL.Text = ""
        Me.lblINetRadioURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblINetRadioURL.Location = New System.Drawing.Point(8, 104)
        Me.lblINetRadioURL.Name = "lblINetRadioURL"
        Me.lblINetRadioURL.Size = New System.Drawing.Size(184, 16)
        Me.lblINetRadioURL.TabIndex = 14
        Me.lblINetRadioURL.Text = "Offical internet radio station URL:"
        Me.txtAudioSRCURL.Location = New System.Drawing.Point(200, 78)
        Me.txtAudioSRCURL.Name = "txtAudioSRCURL"
        Me.txtAudioSRCURL.Size = New System.Drawing.Size(440, 20)
        Me.txtAudioSRCURL.TabIndex = 12
        Me.txtAudioSRCURL.Text = ""
        Me.lblAudioSRCURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAudioSRCURL.Location = New System.Drawing.Point(8, 80)
        Me.lblAudioSRCURL.Name = "lblAudioSRCURL"
        Me.lblAudioSRCURL.Size = New System.Drawing.Size(184, 16)
        Me.lblAudioSRCURL.TabIndex = 11
        Me.lblAudioSRCURL.Text = "Offical audio source URL:"
        Me.txtCopyInfURL.Location = New System.Drawing.Point(200, 6)
        Me.txtCopyInfURL.Name = "txtCopyInfURL"
        Me.txtCopyInfURL.Size = New System.Drawing.Size(440, 20)
        Me.txtCopyInfURL.TabIndex = 3
        Me.txtCopyInfURL.Text = ""
        Me.txtArtistURL.Location = New System.Drawing.Point(200, 54)
        Me.txtArtistURL.Name = "txtArtistURL"
        Me.txtArtistURL.Size = New System.Drawing.Size(440, 20)
        Me.txtArtistURL.TabIndex = 9
        Me.txtArtistURL.Text = ""
        Me.txtAudioFileURL.Location = New System.Drawing.Point(200, 30)
        Me.txtAudioFileURL.Name = "txtAudioFileURL"
        Me.txtAudioFileURL.Size = New System.Drawing.Size(440, 20)
        Me.txtAudioFileURL.TabIndex = 6
        Me.txtAudioFileURL.Text = ""
        Me.lblAudioFileURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAudioFileURL.Location = New System.Drawing.Point(8, 32)
    End Sub

End Class
