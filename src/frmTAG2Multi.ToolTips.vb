#Region "Option Statements"
Option Explicit On
#End Region

Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports AMS.TextBox
Imports System
Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

#Region "Methods & Functions - Misc"

#Region "Add ToolTips (Private Sub AddToolTips())"
  ''' <summary>
  ''' Gives each control listed below a localized hint for the multi-file tag editor. A control not
  ''' listed here gets no hint, so a control added in the designer needs its own line. The method
  ''' reads the designer's control fields, so it has to run after InitializeComponent has created
  ''' them.
  ''' </summary>
  Private Sub AddToolTips()
    ' The section key is the literal "frmTAG2Multi", not taken from the form's Name. Renaming the
    ' class or the form leaves every lookup here under the old key, so these strings and the
    ' resource entries have to change together.
    ToolTip.SetToolTip(cmbCDescriptor, objResources.GetToolTip("frmTAG2Multi", cmbCDescriptor))
    ' ToolTip.SetToolTip keeps one caption per control, and a later call replaces the earlier one.
    ' Running this method again, for example after the resources change, refreshes the hints
    ' instead of stacking them. A control listed twice would show only the text from its last
    ' line.
    ToolTip.SetToolTip(CheckBox38, objResources.GetToolTip("frmTAG2Multi", CheckBox38))
    ' When the looked-up text is empty or Nothing, SetToolTip drops the hint for that control. A
    ' missing resource entry then shows no popup at all rather than a blank one.
    ToolTip.SetToolTip(CheckBox10, objResources.GetToolTip("frmTAG2Multi", CheckBox10))
    ' The comment buttons each get their own hint, separate from the comment text field. WinForms
    ' shows no ToolTip popup over a disabled control, because a disabled control gets no mouse
    ' messages. So whenever one of these buttons is disabled, hovering over it shows nothing, even
    ' though its hint is already set.
    ToolTip.SetToolTip(btnMoveComment, objResources.GetToolTip("frmTAG2Multi", btnMoveComment))
    ToolTip.SetToolTip(btnRemoveComment, objResources.GetToolTip("frmTAG2Multi", btnRemoveComment))
    ToolTip.SetToolTip(btnAddComment, objResources.GetToolTip("frmTAG2Multi", btnAddComment))
    ' cmbCLanguage here and cmbLLanguage further down are separate controls with separate lookups.
    ' If both should show the same wording, two resource entries have to be kept in step by hand.
    ToolTip.SetToolTip(cmbCLanguage, objResources.GetToolTip("frmTAG2Multi", cmbCLanguage))
    ToolTip.SetToolTip(txtComment, objResources.GetToolTip("frmTAG2Multi", txtComment))
    ' Each call touches only its own control, so the order of these lines has no effect and they
    ' can be regrouped freely.
    ToolTip.SetToolTip(cmbGenre, objResources.GetToolTip("frmTAG2Multi", cmbGenre))
    ' The checkbox numbers do not follow the order of the lines in this method. Even so, each of
    ' CheckBox1 through CheckBox45 is set exactly once across the method, so no checkbox has its
    ' text overwritten by a later line. A checkbox added under a new number needs a line of its
    ' own.
    ToolTip.SetToolTip(CheckBox9, objResources.GetToolTip("frmTAG2Multi", CheckBox9))
    ToolTip.SetToolTip(btnMoveGenre, objResources.GetToolTip("frmTAG2Multi", btnMoveGenre))
    ToolTip.SetToolTip(btnRemoveGenre, objResources.GetToolTip("frmTAG2Multi", btnRemoveGenre))
    ToolTip.SetToolTip(btnAddGenre, objResources.GetToolTip("frmTAG2Multi", btnAddGenre))
    ' The list control gets one hint for the whole list, not one per entry.
    ToolTip.SetToolTip(GenreList, objResources.GetToolTip("frmTAG2Multi", GenreList))
    ToolTip.SetToolTip(chkTLEN, objResources.GetToolTip("frmTAG2Multi", chkTLEN))
    ' Paired fields such as txtPOS1 and txtPOS2, or txtTrack1 and txtTrack2, are separate controls
    ' with separate lookups. If one half of a pair has no resource entry, only that half goes
    ' without a hint, and its partner still shows one.
    ToolTip.SetToolTip(txtPOS2, objResources.GetToolTip("frmTAG2Multi", txtPOS2))
    ToolTip.SetToolTip(txtPOS1, objResources.GetToolTip("frmTAG2Multi", txtPOS1))
    ToolTip.SetToolTip(txtTrack2, objResources.GetToolTip("frmTAG2Multi", txtTrack2))
    ToolTip.SetToolTip(txtTrack1, objResources.GetToolTip("frmTAG2Multi", txtTrack1))
    ToolTip.SetToolTip(txtYear, objResources.GetToolTip("frmTAG2Multi", txtYear))
    ToolTip.SetToolTip(txtBPM, objResources.GetToolTip("frmTAG2Multi", txtBPM))
    ' Each hint is fixed when this line runs and does not follow what the control holds. Typing
    ' into a field, picking another entry or loading other files leaves the popup text as it was.
    ' It changes only when this method, or another SetToolTip call for the same control, runs
    ' again.
    ToolTip.SetToolTip(cmbArtist, objResources.GetToolTip("frmTAG2Multi", cmbArtist))
    ToolTip.SetToolTip(CheckBox8, objResources.GetToolTip("frmTAG2Multi", CheckBox8))
    ToolTip.SetToolTip(CheckBox7, objResources.GetToolTip("frmTAG2Multi", CheckBox7))
    ToolTip.SetToolTip(CheckBox6, objResources.GetToolTip("frmTAG2Multi", CheckBox6))
    ToolTip.SetToolTip(CheckBox5, objResources.GetToolTip("frmTAG2Multi", CheckBox5))
    ToolTip.SetToolTip(CheckBox4, objResources.GetToolTip("frmTAG2Multi", CheckBox4))
    ToolTip.SetToolTip(CheckBox3, objResources.GetToolTip("frmTAG2Multi", CheckBox3))
    ToolTip.SetToolTip(CheckBox2, objResources.GetToolTip("frmTAG2Multi", CheckBox2))
    ToolTip.SetToolTip(CheckBox1, objResources.GetToolTip("frmTAG2Multi", CheckBox1))
    ' Masked and combo controls such as YearFormat and cmbMedia go through the same two calls as
    ' plain text boxes. The hint is bound to the whole control, not to any single entry or mask
    ' position inside it.
    ToolTip.SetToolTip(YearFormat, objResources.GetToolTip("frmTAG2Multi", YearFormat))
    ToolTip.SetToolTip(cmbMedia, objResources.GetToolTip("frmTAG2Multi", cmbMedia))
    ToolTip.SetToolTip(txtAlbum, objResources.GetToolTip("frmTAG2Multi", txtAlbum))
    ToolTip.SetToolTip(txtTitle, objResources.GetToolTip("frmTAG2Multi", txtTitle))
    ToolTip.SetToolTip(CheckBox41, objResources.GetToolTip("frmTAG2Multi", CheckBox41))
    ToolTip.SetToolTip(CheckBox42, objResources.GetToolTip("frmTAG2Multi", CheckBox42))
    ToolTip.SetToolTip(CheckBox43, objResources.GetToolTip("frmTAG2Multi", CheckBox43))
    ' Many of these controls may sit on pages that are not showing when this method runs.
    ' SetToolTip still accepts them, because the ToolTip keeps the text for the control and
    ' attaches it once the control's window exists. Such a control shows its hint when it later
    ' becomes visible, with no second call.
    ToolTip.SetToolTip(txtSortArtist, objResources.GetToolTip("frmTAG2Multi", txtSortArtist))
    ToolTip.SetToolTip(txtSortTitle, objResources.GetToolTip("frmTAG2Multi", txtSortTitle))
    ToolTip.SetToolTip(txtSortAlbum, objResources.GetToolTip("frmTAG2Multi", txtSortAlbum))
    ToolTip.SetToolTip(txtTORY, objResources.GetToolTip("frmTAG2Multi", txtTORY))
    ToolTip.SetToolTip(CheckBox39, objResources.GetToolTip("frmTAG2Multi", CheckBox39))
    ToolTip.SetToolTip(CheckBox24, objResources.GetToolTip("frmTAG2Multi", CheckBox24))
    ToolTip.SetToolTip(CheckBox23, objResources.GetToolTip("frmTAG2Multi", CheckBox23))
    ToolTip.SetToolTip(CheckBox22, objResources.GetToolTip("frmTAG2Multi", CheckBox22))
    ToolTip.SetToolTip(CheckBox21, objResources.GetToolTip("frmTAG2Multi", CheckBox21))
    ToolTip.SetToolTip(CheckBox20, objResources.GetToolTip("frmTAG2Multi", CheckBox20))
    ' The txtO fields follow the same one-line pattern as the rest of the method. Adding a field
    ' here needs no other change in this method, only a resource entry that GetToolTip can find
    ' for the new control.
    ToolTip.SetToolTip(txtOOwner, objResources.GetToolTip("frmTAG2Multi", txtOOwner))
    ToolTip.SetToolTip(txtOArtist, objResources.GetToolTip("frmTAG2Multi", txtOArtist))
    ToolTip.SetToolTip(txtOAlbum, objResources.GetToolTip("frmTAG2Multi", txtOAlbum))
    ToolTip.SetToolTip(txtOLyWriter, objResources.GetToolTip("frmTAG2Multi", txtOLyWriter))
    ToolTip.SetToolTip(txtOFilename, objResources.GetToolTip("frmTAG2Multi", txtOFilename))
    ToolTip.SetToolTip(CheckBox16, objResources.GetToolTip("frmTAG2Multi", CheckBox16))
    ToolTip.SetToolTip(CheckBox15, objResources.GetToolTip("frmTAG2Multi", CheckBox15))
    ToolTip.SetToolTip(txtContent, objResources.GetToolTip("frmTAG2Multi", txtContent))
    ToolTip.SetToolTip(txtSubTitle, objResources.GetToolTip("frmTAG2Multi", txtSubTitle))
    ToolTip.SetToolTip(CheckBox14, objResources.GetToolTip("frmTAG2Multi", CheckBox14))
    ToolTip.SetToolTip(CheckBox13, objResources.GetToolTip("frmTAG2Multi", CheckBox13))
    ToolTip.SetToolTip(CheckBox12, objResources.GetToolTip("frmTAG2Multi", CheckBox12))
    ToolTip.SetToolTip(CheckBox11, objResources.GetToolTip("frmTAG2Multi", CheckBox11))
    ToolTip.SetToolTip(txtComposer, objResources.GetToolTip("frmTAG2Multi", txtComposer))
    ToolTip.SetToolTip(txtBand, objResources.GetToolTip("frmTAG2Multi", txtBand))
    ' Every hint in this method goes to the single component named ToolTip. Its delay, duration
    ' and display settings therefore apply to all of these controls alike. A control that needs
    ' different timing would need a second ToolTip component, not another line here.
    ToolTip.SetToolTip(txtModified, objResources.GetToolTip("frmTAG2Multi", txtModified))
    ToolTip.SetToolTip(txtConductor, objResources.GetToolTip("frmTAG2Multi", txtConductor))
    ToolTip.SetToolTip(CheckBox40, objResources.GetToolTip("frmTAG2Multi", CheckBox40))
    ToolTip.SetToolTip(txtCopyright, objResources.GetToolTip("frmTAG2Multi", txtCopyright))
    ToolTip.SetToolTip(CheckBox19, objResources.GetToolTip("frmTAG2Multi", CheckBox19))
    ToolTip.SetToolTip(CheckBox18, objResources.GetToolTip("frmTAG2Multi", CheckBox18))
    ToolTip.SetToolTip(CheckBox17, objResources.GetToolTip("frmTAG2Multi", CheckBox17))
    ToolTip.SetToolTip(txtLyWriter, objResources.GetToolTip("frmTAG2Multi", txtLyWriter))
    ToolTip.SetToolTip(txtEncoded, objResources.GetToolTip("frmTAG2Multi", txtEncoded))
    ToolTip.SetToolTip(txtPublisher, objResources.GetToolTip("frmTAG2Multi", txtPublisher))
    ' In each line, GetToolTip is evaluated before SetToolTip is called. If one lookup throws, the
    ' method stops at that line. Every control listed after it keeps whatever hint it had before,
    ' or none on a first run.
    ToolTip.SetToolTip(CheckBox45, objResources.GetToolTip("frmTAG2Multi", CheckBox45))
    ToolTip.SetToolTip(txtMusicianName, objResources.GetToolTip("frmTAG2Multi", txtMusicianName))
    ToolTip.SetToolTip(btnRemoveMusician, objResources.GetToolTip("frmTAG2Multi", btnRemoveMusician))
    ToolTip.SetToolTip(btnAddMusician, objResources.GetToolTip("frmTAG2Multi", btnAddMusician))
    ToolTip.SetToolTip(txtMusicianInst, objResources.GetToolTip("frmTAG2Multi", txtMusicianInst))
    ToolTip.SetToolTip(CheckBox44, objResources.GetToolTip("frmTAG2Multi", CheckBox44))
    ToolTip.SetToolTip(txtInvPerson, objResources.GetToolTip("frmTAG2Multi", txtInvPerson))
    ToolTip.SetToolTip(btnRemoveInv, objResources.GetToolTip("frmTAG2Multi", btnRemoveInv))
    ToolTip.SetToolTip(btnAddInv, objResources.GetToolTip("frmTAG2Multi", btnAddInv))
    ToolTip.SetToolTip(txtInvFunction, objResources.GetToolTip("frmTAG2Multi", txtInvFunction))
    ToolTip.SetToolTip(CheckBox34, objResources.GetToolTip("frmTAG2Multi", CheckBox34))
    ' The picture controls each get one fixed hint. That includes txtPicPath, whose hint stays the
    ' looked-up text rather than the path typed into it; showing the path would take a separate
    ' SetToolTip call elsewhere.
    ToolTip.SetToolTip(btnRemovePicture, objResources.GetToolTip("frmTAG2Multi", btnRemovePicture))
    ToolTip.SetToolTip(btnAddPicture, objResources.GetToolTip("frmTAG2Multi", btnAddPicture))
    ToolTip.SetToolTip(btnGetPic, objResources.GetToolTip("frmTAG2Multi", btnGetPic))
    ToolTip.SetToolTip(chkPicInclude, objResources.GetToolTip("frmTAG2Multi", chkPicInclude))
    ToolTip.SetToolTip(txtPicPath, objResources.GetToolTip("frmTAG2Multi", txtPicPath))
    ToolTip.SetToolTip(cmbPicType, objResources.GetToolTip("frmTAG2Multi", cmbPicType))
    ToolTip.SetToolTip(txtPDescriptor, objResources.GetToolTip("frmTAG2Multi", txtPDescriptor))
    ToolTip.SetToolTip(CheckBox35, objResources.GetToolTip("frmTAG2Multi", CheckBox35))
    ToolTip.SetToolTip(cmbLLanguage, objResources.GetToolTip("frmTAG2Multi", cmbLLanguage))
    ToolTip.SetToolTip(txtLDescriptor, objResources.GetToolTip("frmTAG2Multi", txtLDescriptor))
    ToolTip.SetToolTip(CheckBox33, objResources.GetToolTip("frmTAG2Multi", CheckBox33))
    ' The rating controls follow the same move, remove and add button shape as the comment and
    ' genre blocks above. A similar new block means one line per button and field, each with a
    ' matching resource entry.
    ToolTip.SetToolTip(btnMoveRating, objResources.GetToolTip("frmTAG2Multi", btnMoveRating))
    ToolTip.SetToolTip(btnRemoveRating, objResources.GetToolTip("frmTAG2Multi", btnRemoveRating))
    ToolTip.SetToolTip(btnAddRating, objResources.GetToolTip("frmTAG2Multi", btnAddRating))
    ToolTip.SetToolTip(txtRatingCounter, objResources.GetToolTip("frmTAG2Multi", txtRatingCounter))
    ToolTip.SetToolTip(txtRatingRating, objResources.GetToolTip("frmTAG2Multi", txtRatingRating))
    ToolTip.SetToolTip(txtRatingUser, objResources.GetToolTip("frmTAG2Multi", txtRatingUser))
    ToolTip.SetToolTip(CheckBox32, objResources.GetToolTip("frmTAG2Multi", CheckBox32))
    ToolTip.SetToolTip(CheckBox31, objResources.GetToolTip("frmTAG2Multi", CheckBox31))
    ToolTip.SetToolTip(CheckBox30, objResources.GetToolTip("frmTAG2Multi", CheckBox30))
    ToolTip.SetToolTip(CheckBox29, objResources.GetToolTip("frmTAG2Multi", CheckBox29))
    ToolTip.SetToolTip(CheckBox28, objResources.GetToolTip("frmTAG2Multi", CheckBox28))
    ToolTip.SetToolTip(CheckBox27, objResources.GetToolTip("frmTAG2Multi", CheckBox27))
    ToolTip.SetToolTip(CheckBox26, objResources.GetToolTip("frmTAG2Multi", CheckBox26))
    ToolTip.SetToolTip(CheckBox25, objResources.GetToolTip("frmTAG2Multi", CheckBox25))
    ' The URL fields each show their hint whether they are empty or filled, since the text comes
    ' from the lookup and not from the field's contents. Changing what a field holds never changes
    ' its popup.
    ToolTip.SetToolTip(txtCOMMInfURL, objResources.GetToolTip("frmTAG2Multi", txtCOMMInfURL))
    ToolTip.SetToolTip(txtPubURL, objResources.GetToolTip("frmTAG2Multi", txtPubURL))
    ToolTip.SetToolTip(txtPayURL, objResources.GetToolTip("frmTAG2Multi", txtPayURL))
    ToolTip.SetToolTip(txtINetRadioURL, objResources.GetToolTip("frmTAG2Multi", txtINetRadioURL))
    ToolTip.SetToolTip(txtAudioSRCURL, objResources.GetToolTip("frmTAG2Multi", txtAudioSRCURL))
    ToolTip.SetToolTip(txtCopyInfURL, objResources.GetToolTip("frmTAG2Multi", txtCopyInfURL))
    ToolTip.SetToolTip(txtArtistURL, objResources.GetToolTip("frmTAG2Multi", txtArtistURL))
    ToolTip.SetToolTip(txtAudioFileURL, objResources.GetToolTip("frmTAG2Multi", txtAudioFileURL))
    ToolTip.SetToolTip(CheckBox37, objResources.GetToolTip("frmTAG2Multi", CheckBox37))
    ' The WXXX and TXXX blocks each have the same four controls: a content field, remove and add
    ' buttons, and a description field. Copying that block for a new frame type means four new
    ' lines and four resource entries.
    ToolTip.SetToolTip(txtWXXXContent, objResources.GetToolTip("frmTAG2Multi", txtWXXXContent))
    ToolTip.SetToolTip(btnRemoveWXXX, objResources.GetToolTip("frmTAG2Multi", btnRemoveWXXX))
    ToolTip.SetToolTip(btnAddWXXX, objResources.GetToolTip("frmTAG2Multi", btnAddWXXX))
    ToolTip.SetToolTip(txtWXXXDesc, objResources.GetToolTip("frmTAG2Multi", txtWXXXDesc))
    ToolTip.SetToolTip(CheckBox36, objResources.GetToolTip("frmTAG2Multi", CheckBox36))
    ToolTip.SetToolTip(txtTXXXContent, objResources.GetToolTip("frmTAG2Multi", txtTXXXContent))
    ToolTip.SetToolTip(btnRemoveTXXX, objResources.GetToolTip("frmTAG2Multi", btnRemoveTXXX))
    ToolTip.SetToolTip(btnAddTXXX, objResources.GetToolTip("frmTAG2Multi", btnAddTXXX))
    ToolTip.SetToolTip(txtTXXXDesc, objResources.GetToolTip("frmTAG2Multi", txtTXXXDesc))
    ' The lookup receives the control object itself rather than a text key. The same call pattern
    ' therefore works for plain, masked and combo fields alike.
    ToolTip.SetToolTip(txtDigits, objResources.GetToolTip("frmTAG2Multi", txtDigits))
    ' chkRemoveAllNOT is the last of the 128 SetToolTip calls in this method, so it gets its hint
    ' only after every earlier lookup has succeeded. If any line above throws, this control is
    ' left without a hint.
    ToolTip.SetToolTip(chkRemoveAllNOT, objResources.GetToolTip("frmTAG2Multi", chkRemoveAllNOT))
  End Sub
#End Region

#End Region

End Class
