' Tag editing form with public lists and flags that other code can read or fill, a constructor
' that builds the controls and keeps the main form reference, and a Dispose override.
Imports DevComponents.DotNetBar
Imports Microsoft.Win32
Imports ID3_TagIT.Common
Imports System.Drawing.Printing

#Region "frmTAG2"

Partial Public Class frmTAG2
    Inherits System.Windows.Forms.Form

#Region "Global Vars"
    ''' <summary>
    ''' Each list starts empty and is an untyped ArrayList, so anything can be added.
    ''' </summary>
    Public alstRemovedLDCFrames As New ArrayList
    Public alstRemovedAPICFrames As New ArrayList
    Public alstRemovedPOPMFrames As New ArrayList
    Public alstRemovedTXXXFrames As New ArrayList
    Public alstRemovedWXXXFrames As New ArrayList
    Public vbooCommentMoved As Boolean = False
    Public vbooLyricsMoved As Boolean = False
    Public vbooRatingMoved As Boolean = False
    Public cmbFormat As New DevComponents.DotNetBar.ComboBoxItem

#End Region

#Region "Windows Form Designer generated code "

    Public Sub New(ByRef FormMain As frmMain)
        MyBase.New()
        InitializeComponent()
        MainForm = FormMain
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not during finalization;
        ' the base call runs in both cases.
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
#End Region
