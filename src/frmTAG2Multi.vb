' Declares, as Friend WithEvents fields, the check boxes, text boxes, labels, panels, list views,
' buttons, scroll bar, tool tip and custom combo boxes of a Windows Forms form class. Each field
' only holds a reference, and it stays Nothing until a control is assigned to it. Because every
' field is WithEvents, any method in the class that names a field in a Handles clause is wired to
' that field's events, and the wiring follows whatever instance the field holds.
Option Explicit On
Imports ID3_TagIT.Code
Imports VB = Microsoft.VisualBasic

Partial Public Class frmTAG2Multi
    Inherits System.Windows.Forms.Form

#Region "MP3 Controls"
    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches handlers from the previous control
    ''' and attaches them to the new one, so replacing these controls at run time keeps their events
    ''' handled.
    ''' </summary>
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbArtist As ID3_TagIT.ComboBoxAutoComplete
    Friend WithEvents cmbGenre As ID3_TagIT.ComboBoxAutoComplete
    ''' <summary>
    ''' As an HScrollBar, TORYFormat yields an Integer; users can drag only up to Maximum minus
    ''' LargeChange plus one, e.g. Maximum 10 with LargeChange 3 reaches 8, while code can still set
    ''' Value up to Maximum.
    ''' </summary>
    Friend WithEvents TORYFormat As System.Windows.Forms.HScrollBar
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents chkRemoveAllNOT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents txtMusicianName As System.Windows.Forms.TextBox
    Friend WithEvents btnRemoveMusician As System.Windows.Forms.Button
    Friend WithEvents btnAddMusician As System.Windows.Forms.Button
    Friend WithEvents lblMusicianName As System.Windows.Forms.Label
    Friend WithEvents lblMusicianInst As System.Windows.Forms.Label
    Friend WithEvents txtMusicianInst As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ListView shows column headers such as those declared beside it only when its View is
    ''' Details; in other views each item's subitems stay hidden.
    ''' </summary>
    Friend WithEvents TMCLList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents txtInvPerson As System.Windows.Forms.TextBox
    Friend WithEvents btnRemoveInv As System.Windows.Forms.Button
    Friend WithEvents btnAddInv As System.Windows.Forms.Button
    Friend WithEvents lblInvPerson As System.Windows.Forms.Label
    Friend WithEvents lblInvFunction As System.Windows.Forms.Label
    Friend WithEvents txtInvFunction As System.Windows.Forms.TextBox
    Friend WithEvents TIPLList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Declaration order does not set layout or tab order; those come from Location, TabIndex and
    ''' the order controls are added to a container.
    ''' </summary>
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents txtLyWriter As System.Windows.Forms.TextBox
    Friend WithEvents txtEncoded As System.Windows.Forms.TextBox
    Friend WithEvents txtPublisher As System.Windows.Forms.TextBox
    Friend WithEvents lblPublisher As System.Windows.Forms.Label
    Friend WithEvents lblEncoded As System.Windows.Forms.Label
    Friend WithEvents lblLyWriter As System.Windows.Forms.Label
#End Region
End Class
