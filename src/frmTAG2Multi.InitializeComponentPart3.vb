Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'lblAudioFileURL
        '
        Me.lblAudioFileURL.Name = "lblAudioFileURL"
        Me.lblAudioFileURL.Size = New System.Drawing.Size(184, 16)
        Me.lblAudioFileURL.TabIndex = 5
        Me.lblAudioFileURL.Text = "Offical audio file URL:"
        '
        'lblArtistURL
        '
        Me.lblArtistURL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblArtistURL.Location = New System.Drawing.Point(8, 56)
        Me.lblArtistURL.Name = "lblArtistURL"
        Me.lblArtistURL.Size = New System.Drawing.Size(184, 16)
        Me.lblArtistURL.TabIndex = 8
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
        'panRating
        '
        Me.panRating.Controls.Add(Me.Panel11)
        Me.panRating.Location = New System.Drawing.Point(168, 24)
        Me.panRating.Name = "panRating"
        Me.panRating.Size = New System.Drawing.Size(688, 448)
        Me.panRating.TabIndex = 2
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.CheckBox33)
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
        Me.Panel11.Size = New System.Drawing.Size(672, 304)
        Me.Panel11.TabIndex = 1
        '
        'CheckBox33
        '
        Me.CheckBox33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox33.Location = New System.Drawing.Point(136, 232)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(528, 16)
        Me.CheckBox33.TabIndex = 35
        Me.CheckBox33.Text = "Remove all existing ratings first"
        '
        'lblInfo
        '
        Me.lblInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInfo.Location = New System.Drawing.Point(136, 256)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(528, 40)
        Me.lblInfo.TabIndex = 43
        Me.lblInfo.Text = "The rating is 1-255 where 1 is worst and 255 is best. Note that many programs hav" & _
        "e their own rating scale. The scale 1-255 is given by the ID3 standard and the o" & _
        "ther programs rescale it."
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMoveRating
        '
        Me.btnMoveRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveRating.Location = New System.Drawing.Point(488, 88)
        Me.btnMoveRating.Name = "btnMoveRating"
        Me.btnMoveRating.Size = New System.Drawing.Size(176, 24)
        Me.btnMoveRating.TabIndex = 34
        Me.btnMoveRating.Text = "Move Rating to top"
        '
        'btnRemoveRating
        '
        Me.btnRemoveRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveRating.Location = New System.Drawing.Point(312, 88)
        Me.btnRemoveRating.Name = "btnRemoveRating"
        Me.btnRemoveRating.Size = New System.Drawing.Size(168, 24)
        Me.btnRemoveRating.TabIndex = 33
        Me.btnRemoveRating.Text = "Remove Rating"
        '
        'btnAddRating
        '
        Me.btnAddRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddRating.Location = New System.Drawing.Point(136, 88)
        Me.btnAddRating.Name = "btnAddRating"
        Me.btnAddRating.Size = New System.Drawing.Size(168, 24)
        Me.btnAddRating.TabIndex = 32
        Me.btnAddRating.Text = "Add Rating"
        '
        'RatingList
        '
        Me.RatingList.CheckBoxes = True
        Me.RatingList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.RatingList.FullRowSelect = True
        Me.RatingList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.RatingList.Location = New System.Drawing.Point(136, 120)
        Me.RatingList.MultiSelect = False
        Me.RatingList.Name = "RatingList"
        Me.RatingList.Size = New System.Drawing.Size(528, 104)
        Me.RatingList.TabIndex = 36
        Me.RatingList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "User"
        Me.ColumnHeader8.Width = 289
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
        Me.txtRatingCounter.TabIndex = 31
        '
        'txtRatingRating
        '
        Me.txtRatingRating.Location = New System.Drawing.Point(136, 30)
        Me.txtRatingRating.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.txtRatingRating.Name = "txtRatingRating"
        Me.txtRatingRating.Size = New System.Drawing.Size(80, 20)
        Me.txtRatingRating.TabIndex = 29
        '
        'txtRatingUser
        '
        Me.txtRatingUser.Location = New System.Drawing.Point(136, 6)
        Me.txtRatingUser.Name = "txtRatingUser"
        Me.txtRatingUser.Size = New System.Drawing.Size(224, 20)
        Me.txtRatingUser.TabIndex = 27
        Me.txtRatingUser.Text = ""
        '
        'lblRatingRating
        '
        Me.lblRatingRating.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRatingRating.Location = New System.Drawing.Point(8, 32)
        Me.lblRatingRating.Name = "lblRatingRating"
        Me.lblRatingRating.Size = New System.Drawing.Size(120, 16)
        Me.lblRatingRating.TabIndex = 28
        Me.lblRatingRating.Text = "Rating:"
        '
        'lblRatingCounter
        '
        Me.lblRatingCounter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRatingCounter.Location = New System.Drawing.Point(8, 56)
        Me.lblRatingCounter.Name = "lblRatingCounter"
        Me.lblRatingCounter.Size = New System.Drawing.Size(120, 16)
        Me.lblRatingCounter.TabIndex = 30
        Me.lblRatingCounter.Text = "Play counter:"
        '
        'lblRatingUser
        '
        Me.lblRatingUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRatingUser.Location = New System.Drawing.Point(8, 8)
        Me.lblRatingUser.Name = "lblRatingUser"
        Me.lblRatingUser.Size = New System.Drawing.Size(120, 16)
        Me.lblRatingUser.TabIndex = 26
        Me.lblRatingUser.Text = "User (email):"
        '
        'panInvolved
        '
        Me.panInvolved.Controls.Add(Me.Panel15)
        Me.panInvolved.Controls.Add(Me.Panel16)
        Me.panInvolved.Location = New System.Drawing.Point(168, 32)
        Me.panInvolved.Name = "panInvolved"
        Me.panInvolved.Size = New System.Drawing.Size(688, 408)
        Me.panInvolved.TabIndex = 3
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.CheckBox45)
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
        Me.Panel15.Size = New System.Drawing.Size(672, 144)
        Me.Panel15.TabIndex = 2
        '
        'CheckBox45
        '
        Me.CheckBox45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox45.Location = New System.Drawing.Point(648, 64)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox45.TabIndex = 26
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
        Me.txtMusicianName.Size = New System.Drawing.Size(344, 20)
        Me.txtMusicianName.TabIndex = 22
        Me.txtMusicianName.Text = ""
        '
        'btnRemoveMusician
        '
        Me.btnRemoveMusician.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveMusician.Location = New System.Drawing.Point(512, 32)
        Me.btnRemoveMusician.Name = "btnRemoveMusician"
        Me.btnRemoveMusician.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveMusician.TabIndex = 24
        Me.btnRemoveMusician.Text = "Remove musician"
        '
        'btnAddMusician
        '
        Me.btnAddMusician.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddMusician.Location = New System.Drawing.Point(512, 8)
        Me.btnAddMusician.Name = "btnAddMusician"
        Me.btnAddMusician.Size = New System.Drawing.Size(152, 20)
        Me.btnAddMusician.TabIndex = 23
        Me.btnAddMusician.Text = "Add musician"
        '
        'lblMusicianName
        '
        Me.lblMusicianName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMusicianName.Location = New System.Drawing.Point(8, 32)
        Me.lblMusicianName.Name = "lblMusicianName"
        Me.lblMusicianName.Size = New System.Drawing.Size(128, 16)
        Me.lblMusicianName.TabIndex = 21
        Me.lblMusicianName.Text = "Musician name:"
        '
        'lblMusicianInst
        '
        Me.lblMusicianInst.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMusicianInst.Location = New System.Drawing.Point(8, 8)
        Me.lblMusicianInst.Name = "lblMusicianInst"
        Me.lblMusicianInst.Size = New System.Drawing.Size(128, 16)
        Me.lblMusicianInst.TabIndex = 19
        Me.lblMusicianInst.Text = "Musician instrument:"
        '
        'txtMusicianInst
        '
        Me.txtMusicianInst.Location = New System.Drawing.Point(160, 6)
        Me.txtMusicianInst.Name = "txtMusicianInst"
        Me.txtMusicianInst.Size = New System.Drawing.Size(344, 20)
        Me.txtMusicianInst.TabIndex = 20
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
        Me.TMCLList.TabIndex = 25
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
        Me.ColumnHeader16.Width = 247
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.CheckBox44)
        Me.Panel16.Controls.Add(Me.txtInvPerson)
        Me.Panel16.Controls.Add(Me.btnRemoveInv)
        Me.Panel16.Controls.Add(Me.btnAddInv)
        Me.Panel16.Controls.Add(Me.lblInvPerson)
        Me.Panel16.Controls.Add(Me.lblInvFunction)
        Me.Panel16.Controls.Add(Me.txtInvFunction)
        Me.Panel16.Controls.Add(Me.TIPLList)
        Me.Panel16.Location = New System.Drawing.Point(8, 8)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(672, 144)
        Me.Panel16.TabIndex = 1
        '
        'CheckBox44
        '
        Me.CheckBox44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox44.Location = New System.Drawing.Point(648, 64)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox44.TabIndex = 19
        '
        'txtInvPerson
        '
        Me.txtInvPerson.Location = New System.Drawing.Point(160, 30)
        Me.txtInvPerson.Name = "txtInvPerson"
        Me.txtInvPerson.Size = New System.Drawing.Size(344, 20)
        Me.txtInvPerson.TabIndex = 15
        Me.txtInvPerson.Text = ""
        '
        'btnRemoveInv
        '
        Me.btnRemoveInv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveInv.Location = New System.Drawing.Point(512, 32)
        Me.btnRemoveInv.Name = "btnRemoveInv"
        Me.btnRemoveInv.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveInv.TabIndex = 17
        Me.btnRemoveInv.Text = "Remove involved person"
        '
        'btnAddInv
        '
        Me.btnAddInv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddInv.Location = New System.Drawing.Point(512, 8)
        Me.btnAddInv.Name = "btnAddInv"
        Me.btnAddInv.Size = New System.Drawing.Size(152, 20)
        Me.btnAddInv.TabIndex = 16
        Me.btnAddInv.Text = "Add involved person"
        '
        'lblInvPerson
        '
        Me.lblInvPerson.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInvPerson.Location = New System.Drawing.Point(8, 32)
        Me.lblInvPerson.Name = "lblInvPerson"
        Me.lblInvPerson.Size = New System.Drawing.Size(144, 16)
        Me.lblInvPerson.TabIndex = 14
        Me.lblInvPerson.Text = "Involved person name:"
        '
        'lblInvFunction
        '
        Me.lblInvFunction.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInvFunction.Location = New System.Drawing.Point(8, 8)
        Me.lblInvFunction.Name = "lblInvFunction"
        Me.lblInvFunction.Size = New System.Drawing.Size(144, 16)
        Me.lblInvFunction.TabIndex = 12
        Me.lblInvFunction.Text = "Involved person function:"
        '
        'txtInvFunction
        '
        Me.txtInvFunction.Location = New System.Drawing.Point(160, 6)
        Me.txtInvFunction.Name = "txtInvFunction"
        Me.txtInvFunction.Size = New System.Drawing.Size(344, 20)
        Me.txtInvFunction.TabIndex = 13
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
        Me.TIPLList.TabIndex = 18
        Me.TIPLList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Function"
        Me.ColumnHeader17.Width = 176
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Name"
        Me.ColumnHeader18.Width = 272
        '
        'panPic
        '
        Me.panPic.Controls.Add(Me.Panel7)
        Me.panPic.Location = New System.Drawing.Point(168, 24)
        Me.panPic.Name = "panPic"
        Me.panPic.Size = New System.Drawing.Size(688, 328)
        Me.panPic.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.chkPicRelativPath)
        Me.Panel7.Controls.Add(Me.CheckBox34)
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
        Me.Panel7.Size = New System.Drawing.Size(672, 304)
        Me.Panel7.TabIndex = 0
        '
        'chkPicRelativPath
        '
        Me.chkPicRelativPath.Location = New System.Drawing.Point(8, 112)
        Me.chkPicRelativPath.Name = "chkPicRelativPath"
        Me.chkPicRelativPath.Size = New System.Drawing.Size(472, 16)
        Me.chkPicRelativPath.TabIndex = 9
        Me.chkPicRelativPath.Text = "Use relativ path if picture is not included"
        '
        'CheckBox34
        '
        Me.CheckBox34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox34.Location = New System.Drawing.Point(8, 280)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(656, 16)
        Me.CheckBox34.TabIndex = 14
        Me.CheckBox34.Text = "Remove all existing pictures first"
        '
        'btnRemovePicture
        '
        Me.btnRemovePicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemovePicture.Location = New System.Drawing.Point(168, 160)
        Me.btnRemovePicture.Name = "btnRemovePicture"
        Me.btnRemovePicture.Size = New System.Drawing.Size(152, 24)
        Me.btnRemovePicture.TabIndex = 11
        Me.btnRemovePicture.Text = "Remove Picture"
        '
        'btnAddPicture
        '
        Me.btnAddPicture.Enabled = False
        Me.btnAddPicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddPicture.Location = New System.Drawing.Point(8, 160)
        Me.btnAddPicture.Name = "btnAddPicture"
        Me.btnAddPicture.Size = New System.Drawing.Size(152, 24)
        Me.btnAddPicture.TabIndex = 10
        Me.btnAddPicture.Text = "Add Picture"
        '
        'btnGetPic
        '
        Me.btnGetPic.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnGetPic.Location = New System.Drawing.Point(328, 160)
        Me.btnGetPic.Name = "btnGetPic"
        Me.btnGetPic.Size = New System.Drawing.Size(152, 24)
        Me.btnGetPic.TabIndex = 12
        Me.btnGetPic.Text = "Get new picture"
        '
        'chkPicInclude
        '
        Me.chkPicInclude.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkPicInclude.Location = New System.Drawing.Point(8, 88)
        Me.chkPicInclude.Name = "chkPicInclude"
        Me.chkPicInclude.Size = New System.Drawing.Size(472, 16)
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
        Me.txtPicPath.Size = New System.Drawing.Size(328, 20)
        Me.txtPicPath.TabIndex = 7
        Me.txtPicPath.Text = ""
        '
        'PicList
        '
        Me.PicList.CheckBoxes = True
        Me.PicList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.PicList.FullRowSelect = True
        Me.PicList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.PicList.Location = New System.Drawing.Point(8, 192)
        Me.PicList.MultiSelect = False
        Me.PicList.Name = "PicList"
        Me.PicList.Size = New System.Drawing.Size(656, 80)
        Me.PicList.TabIndex = 13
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
        Me.ColumnHeader5.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Path"
        Me.ColumnHeader6.Width = 160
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
        Me.cmbPicType.Size = New System.Drawing.Size(328, 21)
        Me.cmbPicType.TabIndex = 5
        '
        'txtPDescriptor
        '
        Me.txtPDescriptor.Location = New System.Drawing.Point(152, 6)
        Me.txtPDescriptor.Name = "txtPDescriptor"
        Me.txtPDescriptor.Size = New System.Drawing.Size(328, 20)
        Me.txtPDescriptor.TabIndex = 3
        Me.txtPDescriptor.Text = ""
        '
        'APICView
        '
        Me.APICView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.APICView.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.APICView.Location = New System.Drawing.Point(488, 8)
        Me.APICView.Name = "APICView"
        Me.APICView.Size = New System.Drawing.Size(176, 176)
        Me.APICView.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.APICView.TabIndex = 1
        Me.APICView.TabStop = False
        '
        'panLyrics
        '
        Me.panLyrics.Controls.Add(Me.Panel8)
        Me.panLyrics.Location = New System.Drawing.Point(168, 24)
        Me.panLyrics.Name = "panLyrics"
        Me.panLyrics.Size = New System.Drawing.Size(688, 456)
        Me.panLyrics.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.txtLyrics)
        Me.Panel8.Controls.Add(Me.btnLyricsFile)
        Me.Panel8.Controls.Add(Me.CheckBox35)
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
        Me.Panel8.Size = New System.Drawing.Size(672, 440)
        Me.Panel8.TabIndex = 1
        '
        'txtLyrics
        '
        Me.txtLyrics.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLyrics.Location = New System.Drawing.Point(136, 56)
        Me.txtLyrics.Name = "txtLyrics"
        Me.txtLyrics.Size = New System.Drawing.Size(528, 184)
        Me.txtLyrics.TabIndex = 17
        Me.txtLyrics.Text = ""
        '
        'btnLyricsFile
        '
        Me.btnLyricsFile.Location = New System.Drawing.Point(136, 248)
        Me.btnLyricsFile.Name = "btnLyricsFile"
        Me.btnLyricsFile.Size = New System.Drawing.Size(528, 24)
        Me.btnLyricsFile.TabIndex = 18
        Me.btnLyricsFile.Text = "Get lyrics from text file"
        '
        'CheckBox35
        '
        Me.CheckBox35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox35.Location = New System.Drawing.Point(8, 416)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(656, 16)
        Me.CheckBox35.TabIndex = 23
        Me.CheckBox35.Text = "Remove all existing lyrics first"
        '
        'btnMoveLyrics
        '
        Me.btnMoveLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMoveLyrics.Location = New System.Drawing.Point(496, 280)
        Me.btnMoveLyrics.Name = "btnMoveLyrics"
        Me.btnMoveLyrics.Size = New System.Drawing.Size(168, 24)
        Me.btnMoveLyrics.TabIndex = 21
        Me.btnMoveLyrics.Text = "Move Lyrics to top"
        '
        'btnRemoveLyrics
        '
        Me.btnRemoveLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveLyrics.Location = New System.Drawing.Point(312, 280)
        Me.btnRemoveLyrics.Name = "btnRemoveLyrics"
        Me.btnRemoveLyrics.Size = New System.Drawing.Size(176, 24)
        Me.btnRemoveLyrics.TabIndex = 20
        Me.btnRemoveLyrics.Text = "Remove Lyrics"
        '
        'btnAddLyrics
        '
        Me.btnAddLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddLyrics.Location = New System.Drawing.Point(136, 280)
        Me.btnAddLyrics.Name = "btnAddLyrics"
        Me.btnAddLyrics.Size = New System.Drawing.Size(168, 24)
        Me.btnAddLyrics.TabIndex = 19
        Me.btnAddLyrics.Text = "Add Lyrics"
        '
        'lblLyrics
        '
        Me.lblLyrics.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyrics.Location = New System.Drawing.Point(8, 56)
        Me.lblLyrics.Name = "lblLyrics"
        Me.lblLyrics.Size = New System.Drawing.Size(128, 16)
        Me.lblLyrics.TabIndex = 16
        Me.lblLyrics.Text = "&Lyrics Text:"
        '
        'lblLyLan
        '
        Me.lblLyLan.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyLan.Location = New System.Drawing.Point(8, 32)
        Me.lblLyLan.Name = "lblLyLan"
        Me.lblLyLan.Size = New System.Drawing.Size(128, 16)
        Me.lblLyLan.TabIndex = 14
        Me.lblLyLan.Text = "Lyrics &Language:"
        '
        'lblLyDesc
        '
        Me.lblLyDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLyDesc.Location = New System.Drawing.Point(8, 8)
        Me.lblLyDesc.Name = "lblLyDesc"
        Me.lblLyDesc.Size = New System.Drawing.Size(128, 16)
        Me.lblLyDesc.TabIndex = 12
        Me.lblLyDesc.Text = "Lyrics &Descriptor:"
        '
        'cmbLLanguage
        '
        Me.cmbLLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLLanguage.ItemHeight = 13
        Me.cmbLLanguage.Location = New System.Drawing.Point(136, 30)
        Me.cmbLLanguage.Name = "cmbLLanguage"
        Me.cmbLLanguage.Size = New System.Drawing.Size(208, 21)
        Me.cmbLLanguage.TabIndex = 15
        '
        'txtLDescriptor
        '
        Me.txtLDescriptor.Location = New System.Drawing.Point(136, 6)
        Me.txtLDescriptor.Name = "txtLDescriptor"
        Me.txtLDescriptor.Size = New System.Drawing.Size(208, 20)
        Me.txtLDescriptor.TabIndex = 13
        Me.txtLDescriptor.Text = ""
        '
        'LyricsList
        '
        Me.LyricsList.CheckBoxes = True
        Me.LyricsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LyricsList.FullRowSelect = True
        Me.LyricsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LyricsList.Location = New System.Drawing.Point(8, 312)
        Me.LyricsList.MultiSelect = False
        Me.LyricsList.Name = "LyricsList"
        Me.LyricsList.Size = New System.Drawing.Size(656, 96)
        Me.LyricsList.TabIndex = 22
        Me.LyricsList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Descriptor"
        Me.ColumnHeader1.Width = 139
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Text"
        Me.ColumnHeader2.Width = 386
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Language"
        Me.ColumnHeader3.Width = 88
        '
        'panUser
        '
        Me.panUser.Controls.Add(Me.Panel12)
        Me.panUser.Controls.Add(Me.Panel13)
        Me.panUser.Location = New System.Drawing.Point(168, 24)
        Me.panUser.Name = "panUser"
        Me.panUser.Size = New System.Drawing.Size(688, 456)
        Me.panUser.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.CheckBox36)
        Me.Panel12.Controls.Add(Me.txtTXXXContent)
        Me.Panel12.Controls.Add(Me.btnRemoveTXXX)
        Me.Panel12.Controls.Add(Me.btnAddTXXX)
        Me.Panel12.Controls.Add(Me.lblTXXXContent)
        Me.Panel12.Controls.Add(Me.lblTXXXDesc)
        Me.Panel12.Controls.Add(Me.txtTXXXDesc)
        Me.Panel12.Controls.Add(Me.TXXXList)
        Me.Panel12.Location = New System.Drawing.Point(8, 8)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(672, 216)
        Me.Panel12.TabIndex = 0
        '
        'CheckBox36
        '
        Me.CheckBox36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox36.Location = New System.Drawing.Point(136, 192)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(520, 16)
        Me.CheckBox36.TabIndex = 9
        Me.CheckBox36.Text = "Remove all existing user text frames first"
        '
        'txtTXXXContent
        '
        Me.txtTXXXContent.Location = New System.Drawing.Point(136, 30)
        Me.txtTXXXContent.Name = "txtTXXXContent"
        Me.txtTXXXContent.Size = New System.Drawing.Size(368, 20)
        Me.txtTXXXContent.TabIndex = 5
        Me.txtTXXXContent.Text = ""
        '
        'btnRemoveTXXX
        '
        Me.btnRemoveTXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemoveTXXX.Location = New System.Drawing.Point(512, 30)
        Me.btnRemoveTXXX.Name = "btnRemoveTXXX"
        Me.btnRemoveTXXX.Size = New System.Drawing.Size(152, 20)
        Me.btnRemoveTXXX.TabIndex = 7
        Me.btnRemoveTXXX.Text = "Remove user text frame"
        '
        'btnAddTXXX
        '
        Me.btnAddTXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAddTXXX.Location = New System.Drawing.Point(512, 6)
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
        Me.txtTXXXDesc.Size = New System.Drawing.Size(368, 20)
        Me.txtTXXXDesc.TabIndex = 3
        Me.txtTXXXDesc.Text = ""
        '
        'TXXXList
        '
        Me.TXXXList.CheckBoxes = True
        Me.TXXXList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12})
        Me.TXXXList.FullRowSelect = True
        Me.TXXXList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.TXXXList.Location = New System.Drawing.Point(136, 56)
        Me.TXXXList.MultiSelect = False
        Me.TXXXList.Name = "TXXXList"
        Me.TXXXList.Size = New System.Drawing.Size(528, 128)
        Me.TXXXList.TabIndex = 8
        Me.TXXXList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Descriptor"
        Me.ColumnHeader11.Width = 180
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Content"
        Me.ColumnHeader12.Width = 321
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.CheckBox37)
        Me.Panel13.Controls.Add(Me.txtWXXXContent)
        Me.Panel13.Controls.Add(Me.btnRemoveWXXX)
        Me.Panel13.Controls.Add(Me.btnAddWXXX)
        Me.Panel13.Controls.Add(Me.lblWXXXContent)
        Me.Panel13.Controls.Add(Me.lblWXXXDesc)
        Me.Panel13.Controls.Add(Me.txtWXXXDesc)
        Me.Panel13.Controls.Add(Me.WXXXList)
        Me.Panel13.Location = New System.Drawing.Point(8, 232)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(672, 216)
        Me.Panel13.TabIndex = 1
        '
        'CheckBox37
        '
        Me.CheckBox37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox37.Location = New System.Drawing.Point(136, 192)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(512, 16)
        Me.CheckBox37.TabIndex = 17
    End Sub

End Class
