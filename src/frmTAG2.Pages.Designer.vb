Imports DevComponents.DotNetBar
Partial Class frmTAG2
	Inherits System.Windows.Forms.Form
	
    Friend WithEvents btnPrev As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnNext As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnOK As System.Windows.Forms.Button
	Friend WithEvents lblDigits As System.Windows.Forms.Label
    Friend WithEvents TAGV2grpTAG As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents TAGV2ButtonItem1 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem2 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem3 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem4 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem5 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem6 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem7 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem8 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem9 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents TAGV2ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TAGV2grpTransfer As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents TAGV2grpCommands As DevComponents.DotNetBar.ExplorerBarGroupItem
	Friend WithEvents btnSwapAT As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents btnSwapAA As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents btnSwapTA As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TopPanel As PanelEx
	Friend WithEvents panMain As System.Windows.Forms.Panel
	Friend WithEvents panDetail As System.Windows.Forms.Panel
	Friend WithEvents panOriginal As System.Windows.Forms.Panel
	Friend WithEvents panInvolved As System.Windows.Forms.Panel
	Friend WithEvents panPic As System.Windows.Forms.Panel
	Friend WithEvents panLyrics As System.Windows.Forms.Panel
	Friend WithEvents panWeb As System.Windows.Forms.Panel
	Friend WithEvents panRating As System.Windows.Forms.Panel
	Friend WithEvents panUser As System.Windows.Forms.Panel
	Friend WithEvents panNot As System.Windows.Forms.Panel
    Friend WithEvents ButtomPanel As PanelEx
	Friend WithEvents chkPicRelativPath As System.Windows.Forms.CheckBox
	Friend WithEvents btnLyricsFile As System.Windows.Forms.Button
	Friend WithEvents txtLyrics As System.Windows.Forms.RichTextBox
End Class
