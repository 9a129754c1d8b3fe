#Region "Imports"
Imports ID3_TagIT.Utility
#End Region

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCopyright As System.Windows.Forms.TextBox
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents txtSortArtist As System.Windows.Forms.TextBox
    Friend WithEvents txtSortTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtSortAlbum As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The txtTrack and txtPOS inputs come as pairs of IntegerTextBox boxes from the AMS.TextBox
    ''' library rather than plain TextBox fields, so code that reads or sets them works through that
    ''' type.
    ''' </summary>
    Friend WithEvents txtPOS2 As AMS.TextBox.IntegerTextBox
    Friend WithEvents txtPOS1 As AMS.TextBox.IntegerTextBox
    Friend WithEvents txtTrack2 As AMS.TextBox.IntegerTextBox
    Friend WithEvents txtTrack1 As AMS.TextBox.IntegerTextBox
    ''' <summary>
    ''' txtYear and txtTORY use masked boxes, while txtBPM uses a numeric box, each a different
    ''' AMS.TextBox type from the integer boxes above.
    ''' </summary>
    Friend WithEvents txtYear As AMS.TextBox.MaskedTextBox
    Friend WithEvents txtBPM As AMS.TextBox.NumericTextBox
    Friend WithEvents txtTORY As AMS.TextBox.MaskedTextBox
    Friend WithEvents lblTLEN As System.Windows.Forms.Label
    Friend WithEvents chkTLEN As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCDescriptor As ComboBoxAutoComplete
    Friend WithEvents lblGenreInfo As System.Windows.Forms.Label
    Friend WithEvents lblCommDescInfo As System.Windows.Forms.Label
    Friend WithEvents lblAlbumSort As System.Windows.Forms.Label
    Friend WithEvents lblTitleSort As System.Windows.Forms.Label
    Friend WithEvents lblArtistSort As System.Windows.Forms.Label
    Friend WithEvents lblOYearInfo As System.Windows.Forms.Label
    Friend WithEvents lblOYear As System.Windows.Forms.Label
    Friend WithEvents lblMusicianInfo As System.Windows.Forms.Label
    Friend WithEvents lblInfoStar As System.Windows.Forms.Label
    ''' <summary>
    ''' The group items and button items of the SelectionBar sidebar are declared as separate
    ''' fields, so each button can be tied to its own handler through Handles.
    ''' </summary>
    Friend WithEvents SelectionBar As DevComponents.DotNetBar.ExplorerBar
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
    Friend WithEvents btnImport As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnExport As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnGet As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TAGV2grpCommands As DevComponents.DotNetBar.ExplorerBarGroupItem
  Friend WithEvents btnSwapAT As DevComponents.DotNetBar.ButtonItem
  Friend WithEvents btnSwapAA As DevComponents.DotNetBar.ButtonItem
End Class
