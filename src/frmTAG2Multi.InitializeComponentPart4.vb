Imports System.Xml.XPath, System.Xml, System.IO
Imports System.Globalization, System.Text
Imports VB = Microsoft.VisualBasic

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTAG2Multi))
        '
        'CheckBox37
        '
        CheckBox37.Text = "Remove all existing user web frames first"
        '
        'txtWXXXContent
        '
        txtWXXXContent.Location = New System.Drawing.Point(136, 30)
        txtWXXXContent.Name = "txtWXXXContent"
        txtWXXXContent.Size = New System.Drawing.Size(368, 20)
        txtWXXXContent.TabIndex = 13
        txtWXXXContent.Text = ""
        '
        'btnRemoveWXXX
        '
        btnRemoveWXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        btnRemoveWXXX.Location = New System.Drawing.Point(512, 30)
        btnRemoveWXXX.Name = "btnRemoveWXXX"
        btnRemoveWXXX.Size = New System.Drawing.Size(152, 20)
        btnRemoveWXXX.TabIndex = 15
        btnRemoveWXXX.Text = "Remove user web frame"
        '
        'btnAddWXXX
        '
        btnAddWXXX.ImeMode = System.Windows.Forms.ImeMode.NoControl
        btnAddWXXX.Location = New System.Drawing.Point(512, 6)
        btnAddWXXX.Name = "btnAddWXXX"
        btnAddWXXX.Size = New System.Drawing.Size(152, 20)
        btnAddWXXX.TabIndex = 14
        btnAddWXXX.Text = "Add user web frame"
        '
        'lblWXXXContent
        '
        lblWXXXContent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        lblWXXXContent.Location = New System.Drawing.Point(8, 32)
        lblWXXXContent.Name = "lblWXXXContent"
        lblWXXXContent.Size = New System.Drawing.Size(128, 16)
        lblWXXXContent.TabIndex = 12
        lblWXXXContent.Text = "Web frame &Content:"
        '
        'lblWXXXDesc
        '
        lblWXXXDesc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        lblWXXXDesc.Location = New System.Drawing.Point(8, 8)
        lblWXXXDesc.Name = "lblWXXXDesc"
        lblWXXXDesc.Size = New System.Drawing.Size(128, 16)
        lblWXXXDesc.TabIndex = 10
        lblWXXXDesc.Text = "Web frame &Descriptor:"
        '
        'txtWXXXDesc
        '
        txtWXXXDesc.Location = New System.Drawing.Point(136, 6)
        txtWXXXDesc.Name = "txtWXXXDesc"
        txtWXXXDesc.Size = New System.Drawing.Size(368, 20)
        txtWXXXDesc.TabIndex = 11
        txtWXXXDesc.Text = ""
        '
        'WXXXList
        '
        WXXXList.CheckBoxes = True
        WXXXList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader13, ColumnHeader14})
        WXXXList.FullRowSelect = True
        WXXXList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        WXXXList.Location = New System.Drawing.Point(136, 56)
        WXXXList.MultiSelect = False
        WXXXList.Name = "WXXXList"
        WXXXList.Size = New System.Drawing.Size(528, 128)
        WXXXList.TabIndex = 16
        WXXXList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        ColumnHeader13.Text = "Descriptor"
        ColumnHeader13.Width = 177
        '
        'ColumnHeader14
        '
        ColumnHeader14.Text = "Content"
        ColumnHeader14.Width = 322
        '
        'lblDigits
        '
        lblDigits.BackColor = System.Drawing.Color.White
        lblDigits.ForeColor = System.Drawing.Color.Black
        lblDigits.ImeMode = System.Windows.Forms.ImeMode.NoControl
        lblDigits.Location = New System.Drawing.Point(8, 68)
        lblDigits.Name = "lblDigits"
        lblDigits.Size = New System.Drawing.Size(184, 16)
        lblDigits.TabIndex = 102
        lblDigits.Text = "Number of digits of track numbers:"
        '
        'txtDigits
        '
        txtDigits.Location = New System.Drawing.Point(192, 66)
        txtDigits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        txtDigits.Name = "txtDigits"
        txtDigits.Size = New System.Drawing.Size(48, 20)
        txtDigits.TabIndex = 103
        txtDigits.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'OpenFileDialog
        '
        OpenFileDialog.RestoreDirectory = True
        '
        'chkRemoveAllNOT
        '
        chkRemoveAllNOT.BackColor = System.Drawing.Color.White
        chkRemoveAllNOT.ForeColor = System.Drawing.Color.Black
        chkRemoveAllNOT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        chkRemoveAllNOT.Location = New System.Drawing.Point(248, 68)
        chkRemoveAllNOT.Name = "chkRemoveAllNOT"
        chkRemoveAllNOT.Size = New System.Drawing.Size(232, 16)
        chkRemoveAllNOT.TabIndex = 104
        chkRemoveAllNOT.Text = "Remove all NOT supported entries"
        '
        'lblInfoStar
        '
        lblInfoStar.BackColor = System.Drawing.Color.White
        lblInfoStar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblInfoStar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInfoStar.Location = New System.Drawing.Point(8, 8)
        lblInfoStar.Name = "lblInfoStar"
        lblInfoStar.Size = New System.Drawing.Size(672, 48)
        lblInfoStar.TabIndex = 101
        lblInfoStar.Text = "Placeholders"
        lblInfoStar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SelectionBar
        '
        SelectionBar.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        SelectionBar.AllowUserCustomize = False
        SelectionBar.AntiAlias = True
        SelectionBar.BackColor = System.Drawing.SystemColors.Control
        '
        'SelectionBar.BackgroundStyle
        '
        SelectionBar.BackgroundStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ExplorerBarBackground
        SelectionBar.BackgroundStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ExplorerBarBackground2
        SelectionBar.BackgroundStyle.GradientAngle = 90
        SelectionBar.Dock = System.Windows.Forms.DockStyle.Left
        SelectionBar.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        SelectionBar.GroupImages = Nothing
        SelectionBar.Groups.AddRange(New DevComponents.DotNetBar.BaseItem() {TAGV2grpTAG, TAGV2grpCommands})
        SelectionBar.Images = Nothing
        SelectionBar.Location = New System.Drawing.Point(0, 0)
        SelectionBar.Name = "SelectionBar"
        SelectionBar.Size = New System.Drawing.Size(168, 576)
        SelectionBar.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.Custom
        SelectionBar.TabIndex = 107
        SelectionBar.Text = "Select TAG section"
        SelectionBar.ThemeAware = True
        '
        'TAGV2grpTAG
        '
        '
        'TAGV2grpTAG.BackgroundStyle
        '
        TAGV2grpTAG.BackgroundStyle.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        TAGV2grpTAG.BackgroundStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        TAGV2grpTAG.BackgroundStyle.BorderColor.Color = System.Drawing.Color.White
        TAGV2grpTAG.CanCustomize = False
        '
        'TAGV2grpTAG.HeaderHotStyle
        '
        TAGV2grpTAG.HeaderHotStyle.BackColor1.Color = System.Drawing.Color.White
        TAGV2grpTAG.HeaderHotStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        TAGV2grpTAG.HeaderHotStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        TAGV2grpTAG.HeaderHotStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'TAGV2grpTAG.HeaderStyle
        '
        TAGV2grpTAG.HeaderStyle.BackColor1.Color = System.Drawing.Color.White
        TAGV2grpTAG.HeaderStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        TAGV2grpTAG.HeaderStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        TAGV2grpTAG.HeaderStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2grpTAG.Name = "TAGV2grpTAG"
        TAGV2grpTAG.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.Custom
        TAGV2grpTAG.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {TAGV2ButtonItem1, TAGV2ButtonItem2, TAGV2ButtonItem3, TAGV2ButtonItem4, TAGV2ButtonItem5, TAGV2ButtonItem6, TAGV2ButtonItem7, TAGV2ButtonItem8, TAGV2ButtonItem9})
        TAGV2grpTAG.Text = "TAG information"
        TAGV2grpTAG.ThemeAware = True
        '
        'TAGV2ButtonItem1
        '
        TAGV2ButtonItem1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem1.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem1.HotFontUnderline = True
        TAGV2ButtonItem1.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem1.Icon = CType(resources.GetObject("TAGV2ButtonItem1.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem1.Name = "TAGV2ButtonItem1"
        TAGV2ButtonItem1.Text = "Main Entries"
        '
        'TAGV2ButtonItem2
        '
        TAGV2ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem2.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem2.HotFontUnderline = True
        TAGV2ButtonItem2.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem2.Icon = CType(resources.GetObject("TAGV2ButtonItem2.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem2.Name = "TAGV2ButtonItem2"
        TAGV2ButtonItem2.Text = "Detailed information"
        '
        'TAGV2ButtonItem3
        '
        TAGV2ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem3.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem3.HotFontUnderline = True
        TAGV2ButtonItem3.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem3.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem3.Icon = CType(resources.GetObject("TAGV2ButtonItem3.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem3.Name = "TAGV2ButtonItem3"
        TAGV2ButtonItem3.Text = "Original information"
        '
        'TAGV2ButtonItem4
        '
        TAGV2ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem4.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem4.HotFontUnderline = True
        TAGV2ButtonItem4.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem4.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem4.Icon = CType(resources.GetObject("TAGV2ButtonItem4.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem4.Name = "TAGV2ButtonItem4"
        TAGV2ButtonItem4.Text = "Involved people"
        '
        'TAGV2ButtonItem5
        '
        TAGV2ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem5.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem5.HotFontUnderline = True
        TAGV2ButtonItem5.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem5.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem5.Icon = CType(resources.GetObject("TAGV2ButtonItem5.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem5.Name = "TAGV2ButtonItem5"
        TAGV2ButtonItem5.Text = "Web information"
        '
        'TAGV2ButtonItem6
        '
        TAGV2ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem6.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem6.HotFontUnderline = True
        TAGV2ButtonItem6.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem6.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem6.Icon = CType(resources.GetObject("TAGV2ButtonItem6.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem6.Name = "TAGV2ButtonItem6"
        TAGV2ButtonItem6.Text = "Pictures"
        '
        'TAGV2ButtonItem7
        '
        TAGV2ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem7.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem7.HotFontUnderline = True
        TAGV2ButtonItem7.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem7.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem7.Icon = CType(resources.GetObject("TAGV2ButtonItem7.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem7.Name = "TAGV2ButtonItem7"
        TAGV2ButtonItem7.Text = "Lyrics"
        '
        'TAGV2ButtonItem8
        '
        TAGV2ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem8.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem8.HotFontUnderline = True
        TAGV2ButtonItem8.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem8.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem8.Icon = CType(resources.GetObject("TAGV2ButtonItem8.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem8.Name = "TAGV2ButtonItem8"
        TAGV2ButtonItem8.Text = "Rating"
        '
        'TAGV2ButtonItem9
        '
        TAGV2ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        TAGV2ButtonItem9.Cursor = System.Windows.Forms.Cursors.Hand
        TAGV2ButtonItem9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2ButtonItem9.HotFontUnderline = True
        TAGV2ButtonItem9.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        TAGV2ButtonItem9.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        TAGV2ButtonItem9.Icon = CType(resources.GetObject("TAGV2ButtonItem9.Icon"), System.Drawing.Icon)
        TAGV2ButtonItem9.Name = "TAGV2ButtonItem9"
        TAGV2ButtonItem9.Text = "User defined information"
        '
        'TAGV2grpCommands
        '
        '
        'TAGV2grpCommands.BackgroundStyle
        '
        TAGV2grpCommands.BackgroundStyle.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        TAGV2grpCommands.BackgroundStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        TAGV2grpCommands.BackgroundStyle.BorderColor.Color = System.Drawing.Color.White
        TAGV2grpCommands.CanCustomize = False
        '
        'TAGV2grpCommands.HeaderHotStyle
        '
        TAGV2grpCommands.HeaderHotStyle.BackColor1.Color = System.Drawing.Color.White
        TAGV2grpCommands.HeaderHotStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        TAGV2grpCommands.HeaderHotStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        TAGV2grpCommands.HeaderHotStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'TAGV2grpCommands.HeaderStyle
        '
        TAGV2grpCommands.HeaderStyle.BackColor1.Color = System.Drawing.Color.White
        TAGV2grpCommands.HeaderStyle.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer))
        TAGV2grpCommands.HeaderStyle.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        TAGV2grpCommands.HeaderStyle.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        TAGV2grpCommands.Name = "TAGV2grpCommands"
        TAGV2grpCommands.StockStyle = DevComponents.DotNetBar.eExplorerBarStockStyle.Custom
        TAGV2grpCommands.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {btnSwapAT, btnSwapAA, btnSwapTA})
        TAGV2grpCommands.Text = "Commands"
        TAGV2grpCommands.ThemeAware = True
        '
        'btnSwapAT
        '
        btnSwapAT.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        btnSwapAT.Cursor = System.Windows.Forms.Cursors.Hand
        btnSwapAT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        btnSwapAT.HotFontUnderline = True
        btnSwapAT.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        btnSwapAT.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        btnSwapAT.Name = "btnSwapAT"
        btnSwapAT.Text = "Swap Artist-Title"
        '
        'btnSwapAA
        '
        btnSwapAA.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        btnSwapAA.Cursor = System.Windows.Forms.Cursors.Hand
        btnSwapAA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        btnSwapAA.HotFontUnderline = True
        btnSwapAA.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        btnSwapAA.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        btnSwapAA.Name = "btnSwapAA"
        btnSwapAA.Text = "Swap Artist-Album"
        '
        'btnSwapTA
        '
        btnSwapTA.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        btnSwapTA.Cursor = System.Windows.Forms.Cursors.Hand
        btnSwapTA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        btnSwapTA.HotFontUnderline = True
        btnSwapTA.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        btnSwapTA.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        btnSwapTA.Name = "btnSwapTA"
        btnSwapTA.Text = "Swap Title-Album"
        '
        'btnImport
        '
        btnImport.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        btnImport.Cursor = System.Windows.Forms.Cursors.Hand
        btnImport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        btnImport.HotFontUnderline = True
        btnImport.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        btnImport.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        btnImport.Name = "btnImport"
        btnImport.Text = "Transfer from Ver. 1"
        '
        'btnExport
        '
        btnExport.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        btnExport.Cursor = System.Windows.Forms.Cursors.Hand
        btnExport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        btnExport.HotFontUnderline = True
        btnExport.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        btnExport.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        btnExport.Name = "btnExport"
        btnExport.Text = "Transfer to Ver. 1"
        '
        'btnGet
        '
        btnGet.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        btnGet.Cursor = System.Windows.Forms.Cursors.Hand
        btnGet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        btnGet.HotFontUnderline = True
        btnGet.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        btnGet.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        btnGet.Name = "btnGet"
        btnGet.Text = "Get from filename"
        '
        'TopPanel
        '
        Me.TopPanel.AntiAlias = True
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(168, 0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(690, 24)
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
        Me.TopPanel.TabIndex = 108
        Me.TopPanel.Text = "TopPanel"
        '
        'btnOK
        '
        btnOK.BackColor = System.Drawing.SystemColors.Control
        btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        btnOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        btnOK.Location = New System.Drawing.Point(480, 64)
        btnOK.Name = "btnOK"
        btnOK.Size = New System.Drawing.Size(96, 24)
        btnOK.TabIndex = 105
        btnOK.Text = "&OK"
        '
        'btnCancel
        '
        btnCancel.BackColor = System.Drawing.SystemColors.Control
        btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        btnCancel.Location = New System.Drawing.Point(584, 64)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New System.Drawing.Size(96, 24)
        btnCancel.TabIndex = 106
        btnCancel.Text = "&Cancel"
        '
        'ButtomPanel
        '
        Me.ButtomPanel.AntiAlias = True
        Me.ButtomPanel.Controls.Add(chkRemoveAllNOT)
        Me.ButtomPanel.Controls.Add(txtDigits)
        Me.ButtomPanel.Controls.Add(btnCancel)
        Me.ButtomPanel.Controls.Add(btnOK)
        Me.ButtomPanel.Controls.Add(lblDigits)
        Me.ButtomPanel.Controls.Add(lblInfoStar)
        Me.ButtomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtomPanel.Location = New System.Drawing.Point(168, 480)
        Me.ButtomPanel.Name = "ButtomPanel"
        Me.ButtomPanel.Size = New System.Drawing.Size(690, 96)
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
        'Label
        '
        Label.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Label.Cursor = System.Windows.Forms.Cursors.Hand
        Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Label.HotFontUnderline = True
        Label.HotForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Label.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Color
        Label.Name = "Label"
        Label.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.None
        Label.Text = "New Button"
        '
        'frmTAG2Multi
        '
        Me.AcceptButton = btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = btnCancel
        Me.ClientSize = New System.Drawing.Size(858, 576)
        Me.ControlBox = False
        Me.Controls.Add(Me.panMain)
        Me.Controls.Add(Me.panLyrics)
        Me.Controls.Add(Me.panPic)
        Me.Controls.Add(Me.panRating)
        Me.Controls.Add(Me.panInvolved)
        Me.Controls.Add(Me.panWeb)
        Me.Controls.Add(Me.panUser)
        Me.Controls.Add(Me.panOriginal)
        Me.Controls.Add(Me.panDetail)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.ButtomPanel)
        Me.Controls.Add(Me.SelectionBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTAG2Multi"
        Me.ShowInTaskbar = False
        Me.Text = "Multiple Edit TAG Ver. 2"
        Me.panDetail.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.panOriginal.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.panMain.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.panWeb.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.panRating.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.txtRatingCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRatingRating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panInvolved.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.panPic.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.panLyrics.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.panUser.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        CType(Me.txtDigits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectionBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtomPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
