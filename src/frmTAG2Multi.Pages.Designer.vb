Partial Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnSwapTA As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TopPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ButtomPanel As DevComponents.DotNetBar.PanelEx
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Friend WithEvents panDetail As System.Windows.Forms.Panel
    Friend WithEvents panOriginal As System.Windows.Forms.Panel
    Friend WithEvents panInvolved As System.Windows.Forms.Panel
    Friend WithEvents panLyrics As System.Windows.Forms.Panel
    Friend WithEvents panPic As System.Windows.Forms.Panel
    Friend WithEvents panRating As System.Windows.Forms.Panel
    Friend WithEvents panWeb As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents panUser As System.Windows.Forms.Panel
    Friend WithEvents Label As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents chkPicRelativPath As System.Windows.Forms.CheckBox
    Friend WithEvents txtLyrics As System.Windows.Forms.RichTextBox
    Friend WithEvents btnLyricsFile As System.Windows.Forms.Button
End Class
