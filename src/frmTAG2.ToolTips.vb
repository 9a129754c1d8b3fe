' Gives each listed control on frmTAG2 its hover text, fetched from objResources by form name and
' control. AddToolTips is the only routine here. It passes each lookup result straight to the
' form's ToolTip component, so the text shown is whatever the lookup returns. It depends on the
' named controls already existing, and it does not rely on any other state of the form.
Option Explicit On
Imports ID3_TagIT.Declarations

Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#Region " Assisting Routines "
    ''' <summary>
    ''' Makes one flat pass with no branching. Each line asks objResources.GetToolTip for a
    ''' control's text and hands it to ToolTip.SetToolTip for that same control. No line depends on
    ''' another, so their order can change freely. Every control field must already hold a created
    ''' control, because SetToolTip throws when handed Nothing. Calling the routine a second time
    ''' just replaces each caption, since SetToolTip keeps one caption per control.
    ''' </summary>
    Private Sub AddToolTips()
        ' The form name is a literal string, not read from the type. If the form is renamed, the
        ' first argument of every call here must still be edited to match.
        ToolTip.SetToolTip(txtSelected, objResources.GetToolTip("frmTAG2", txtSelected))
        ToolTip.SetToolTip(cmbCDescriptor, objResources.GetToolTip("frmTAG2", cmbCDescriptor))
        ' The btnV1 buttons, here and in the later group, get their text the same way as the other
        ' controls. Nothing in this routine treats them differently.
        ToolTip.SetToolTip(btnV1Comment, objResources.GetToolTip("frmTAG2", btnV1Comment))
        ToolTip.SetToolTip(btnMoveComment, objResources.GetToolTip("frmTAG2", btnMoveComment))
        ToolTip.SetToolTip(btnRemoveComment, objResources.GetToolTip("frmTAG2", btnRemoveComment))
        ToolTip.SetToolTip(btnAddComment, objResources.GetToolTip("frmTAG2", btnAddComment))
        ToolTip.SetToolTip(cmbCLanguage, objResources.GetToolTip("frmTAG2", cmbCLanguage))
        ToolTip.SetToolTip(txtComment, objResources.GetToolTip("frmTAG2", txtComment))
        ' The genre controls follow the same pattern as the comment controls above them: the entry
        ' control, then the V1, move, remove and add buttons, then the list.
        ToolTip.SetToolTip(cmbGenre, objResources.GetToolTip("frmTAG2", cmbGenre))
        ToolTip.SetToolTip(btnV1Genre, objResources.GetToolTip("frmTAG2", btnV1Genre))
        ToolTip.SetToolTip(btnMoveGenre, objResources.GetToolTip("frmTAG2", btnMoveGenre))
        ToolTip.SetToolTip(btnRemoveGenre, objResources.GetToolTip("frmTAG2", btnRemoveGenre))
        ToolTip.SetToolTip(btnAddGenre, objResources.GetToolTip("frmTAG2", btnAddGenre))
        ToolTip.SetToolTip(GenreList, objResources.GetToolTip("frmTAG2", GenreList))
        ' txtTLEN and its button are separate controls. Each needs its own call, because a tooltip
        ' is attached to one control only and is not inherited from a neighbouring or parent
        ' control.
        ToolTip.SetToolTip(btnTLEN, objResources.GetToolTip("frmTAG2", btnTLEN))
        ToolTip.SetToolTip(txtTLEN, objResources.GetToolTip("frmTAG2", txtTLEN))
        ' Paired boxes such as txtPOS1/txtPOS2 and txtTrack1/txtTrack2 are looked up separately.
        ' They can therefore show different text even though they sit side by side.
        ToolTip.SetToolTip(txtPOS2, objResources.GetToolTip("frmTAG2", txtPOS2))
        ToolTip.SetToolTip(txtPOS1, objResources.GetToolTip("frmTAG2", txtPOS1))
        ToolTip.SetToolTip(txtTrack2, objResources.GetToolTip("frmTAG2", txtTrack2))
        ToolTip.SetToolTip(txtTrack1, objResources.GetToolTip("frmTAG2", txtTrack1))
        ToolTip.SetToolTip(txtYear, objResources.GetToolTip("frmTAG2", txtYear))
        ToolTip.SetToolTip(txtBPM, objResources.GetToolTip("frmTAG2", txtBPM))
        ToolTip.SetToolTip(cmbArtist, objResources.GetToolTip("frmTAG2", cmbArtist))
        ' These btnV1 buttons are listed together here, apart from btnV1Comment and btnV1Genre
        ' above. The grouping has no effect, because each call is independent.
        ToolTip.SetToolTip(btnV1Title, objResources.GetToolTip("frmTAG2", btnV1Title))
        ToolTip.SetToolTip(btnV1Album, objResources.GetToolTip("frmTAG2", btnV1Album))
        ToolTip.SetToolTip(btnV1Track, objResources.GetToolTip("frmTAG2", btnV1Track))
        ToolTip.SetToolTip(btnV1Year, objResources.GetToolTip("frmTAG2", btnV1Year))
        ToolTip.SetToolTip(btnV1Artist, objResources.GetToolTip("frmTAG2", btnV1Artist))
        ToolTip.SetToolTip(cmbMedia, objResources.GetToolTip("frmTAG2", cmbMedia))
        ToolTip.SetToolTip(txtAlbum, objResources.GetToolTip("frmTAG2", txtAlbum))
        ToolTip.SetToolTip(txtTitle, objResources.GetToolTip("frmTAG2", txtTitle))
        ToolTip.SetToolTip(txtSortArtist, objResources.GetToolTip("frmTAG2", txtSortArtist))
        ToolTip.SetToolTip(txtSortTitle, objResources.GetToolTip("frmTAG2", txtSortTitle))
        ToolTip.SetToolTip(txtSortAlbum, objResources.GetToolTip("frmTAG2", txtSortAlbum))
        ' The txtO controls are covered one by one with the same lookup. A control left out of
        ' this list simply keeps whatever tooltip it had before, if any.
        ToolTip.SetToolTip(txtTORY, objResources.GetToolTip("frmTAG2", txtTORY))
        ToolTip.SetToolTip(txtOOwner, objResources.GetToolTip("frmTAG2", txtOOwner))
        ToolTip.SetToolTip(txtOArtist, objResources.GetToolTip("frmTAG2", txtOArtist))
        ToolTip.SetToolTip(txtOAlbum, objResources.GetToolTip("frmTAG2", txtOAlbum))
        ToolTip.SetToolTip(txtOLyWriter, objResources.GetToolTip("frmTAG2", txtOLyWriter))
        ToolTip.SetToolTip(txtOFilename, objResources.GetToolTip("frmTAG2", txtOFilename))
        ToolTip.SetToolTip(txtContent, objResources.GetToolTip("frmTAG2", txtContent))
        ToolTip.SetToolTip(txtSubTitle, objResources.GetToolTip("frmTAG2", txtSubTitle))
        ToolTip.SetToolTip(txtComposer, objResources.GetToolTip("frmTAG2", txtComposer))
        ToolTip.SetToolTip(txtBand, objResources.GetToolTip("frmTAG2", txtBand))
        ToolTip.SetToolTip(txtModified, objResources.GetToolTip("frmTAG2", txtModified))
        ToolTip.SetToolTip(txtConductor, objResources.GetToolTip("frmTAG2", txtConductor))
        ' The musician entry boxes and their add and remove buttons each get a call. Button and
        ' text box are treated alike, because SetToolTip accepts any Control.
        ToolTip.SetToolTip(txtMusicianName, objResources.GetToolTip("frmTAG2", txtMusicianName))
        ToolTip.SetToolTip(btnRemoveMusician, objResources.GetToolTip("frmTAG2", btnRemoveMusician))
        ToolTip.SetToolTip(btnAddMusician, objResources.GetToolTip("frmTAG2", btnAddMusician))
        ToolTip.SetToolTip(txtMusicianInst, objResources.GetToolTip("frmTAG2", txtMusicianInst))
        ' The involved-person controls mirror the musician group directly above: two text boxes
        ' plus an add and a remove button, each looked up by its own control.
        ToolTip.SetToolTip(txtInvPerson, objResources.GetToolTip("frmTAG2", txtInvPerson))
        ToolTip.SetToolTip(btnRemoveInv, objResources.GetToolTip("frmTAG2", btnRemoveInv))
        ToolTip.SetToolTip(btnAddInv, objResources.GetToolTip("frmTAG2", btnAddInv))
        ToolTip.SetToolTip(txtInvFunction, objResources.GetToolTip("frmTAG2", txtInvFunction))
        ToolTip.SetToolTip(txtCopyright, objResources.GetToolTip("frmTAG2", txtCopyright))
        ToolTip.SetToolTip(txtLyWriter, objResources.GetToolTip("frmTAG2", txtLyWriter))
        ToolTip.SetToolTip(txtEncoded, objResources.GetToolTip("frmTAG2", txtEncoded))
        ToolTip.SetToolTip(txtPublisher, objResources.GetToolTip("frmTAG2", txtPublisher))
        ' The picture controls include APICView and cmbPicType. As with every other line, the
        ' result of the lookup is used as it is, with no check or fallback in this routine.
        ToolTip.SetToolTip(btnRemovePicture, objResources.GetToolTip("frmTAG2", btnRemovePicture))
        ToolTip.SetToolTip(btnAddPicture, objResources.GetToolTip("frmTAG2", btnAddPicture))
        ToolTip.SetToolTip(btnGetPic, objResources.GetToolTip("frmTAG2", btnGetPic))
        ToolTip.SetToolTip(txtPicPath, objResources.GetToolTip("frmTAG2", txtPicPath))
        ToolTip.SetToolTip(cmbPicType, objResources.GetToolTip("frmTAG2", cmbPicType))
        ToolTip.SetToolTip(txtPDescriptor, objResources.GetToolTip("frmTAG2", txtPDescriptor))
        ToolTip.SetToolTip(APICView, objResources.GetToolTip("frmTAG2", APICView))
        ' The cmbLLanguage and txtLDescriptor pair is set here, separately from cmbCLanguage and
        ' cmbCDescriptor earlier. The lookups for the two pairs are distinct.
        ToolTip.SetToolTip(cmbLLanguage, objResources.GetToolTip("frmTAG2", cmbLLanguage))
        ToolTip.SetToolTip(txtLDescriptor, objResources.GetToolTip("frmTAG2", txtLDescriptor))
        ' The rating buttons and the three rating text boxes follow. Their order here has no
        ' bearing on tab order or layout; it only decides which call runs first.
        ToolTip.SetToolTip(btnMoveRating, objResources.GetToolTip("frmTAG2", btnMoveRating))
        ToolTip.SetToolTip(btnRemoveRating, objResources.GetToolTip("frmTAG2", btnRemoveRating))
        ToolTip.SetToolTip(btnAddRating, objResources.GetToolTip("frmTAG2", btnAddRating))
        ToolTip.SetToolTip(txtRatingCounter, objResources.GetToolTip("frmTAG2", txtRatingCounter))
        ToolTip.SetToolTip(txtRatingRating, objResources.GetToolTip("frmTAG2", txtRatingRating))
        ToolTip.SetToolTip(txtRatingUser, objResources.GetToolTip("frmTAG2", txtRatingUser))
        ' The URL text boxes each get a single call with no shared text. Changing one control's
        ' tooltip does not touch the others.
        ToolTip.SetToolTip(txtCOMMInfURL, objResources.GetToolTip("frmTAG2", txtCOMMInfURL))
        ToolTip.SetToolTip(txtPubURL, objResources.GetToolTip("frmTAG2", txtPubURL))
        ToolTip.SetToolTip(txtPayURL, objResources.GetToolTip("frmTAG2", txtPayURL))
        ToolTip.SetToolTip(txtINetRadioURL, objResources.GetToolTip("frmTAG2", txtINetRadioURL))
        ToolTip.SetToolTip(txtAudioSRCURL, objResources.GetToolTip("frmTAG2", txtAudioSRCURL))
        ToolTip.SetToolTip(txtCopyInfURL, objResources.GetToolTip("frmTAG2", txtCopyInfURL))
        ToolTip.SetToolTip(txtArtistURL, objResources.GetToolTip("frmTAG2", txtArtistURL))
        ToolTip.SetToolTip(txtAudioFileURL, objResources.GetToolTip("frmTAG2", txtAudioFileURL))
        ' The WXXX and TXXX groups each pair a description box and a content box with add and
        ' remove buttons, following the same per-control pattern.
        ToolTip.SetToolTip(txtWXXXContent, objResources.GetToolTip("frmTAG2", txtWXXXContent))
        ToolTip.SetToolTip(btnRemoveWXXX, objResources.GetToolTip("frmTAG2", btnRemoveWXXX))
        ToolTip.SetToolTip(btnAddWXXX, objResources.GetToolTip("frmTAG2", btnAddWXXX))
        ToolTip.SetToolTip(txtWXXXDesc, objResources.GetToolTip("frmTAG2", txtWXXXDesc))
        ToolTip.SetToolTip(txtTXXXContent, objResources.GetToolTip("frmTAG2", txtTXXXContent))
        ToolTip.SetToolTip(btnRemoveTXXX, objResources.GetToolTip("frmTAG2", btnRemoveTXXX))
        ToolTip.SetToolTip(btnAddTXXX, objResources.GetToolTip("frmTAG2", btnAddTXXX))
        ToolTip.SetToolTip(txtTXXXDesc, objResources.GetToolTip("frmTAG2", txtTXXXDesc))
        ' btnExPic is the last call. A control added to the form later gets no tooltip from this
        ' routine unless a matching line is added here.
        ToolTip.SetToolTip(btnExPic, objResources.GetToolTip("frmTAG2", btnExPic))
    End Sub
#End Region
#End Region

End Class
