' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' The side bar: its visible Groups one under another, each a header over its items. While on
    ''' a form it raises a ButtonItem's Click when one of the item's Shortcuts is pressed there,
    ''' whichever control has the focus. BackgroundStyle, StockStyle and the image lists are kept.
    ''' </summary>
    Public Class ExplorerBar
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private bInit As Boolean
        Private frmHooked As Form

        Public ReadOnly Groups As SubItemsCollection
        Public ReadOnly BackgroundStyle As New ItemStyle
        Public Property AllowUserCustomize As Boolean
        Public Property AntiAlias As Boolean
        Public Property GroupImages As ImageList
        Public Property Images As ImageList
        Public Property StockStyle As eExplorerBarStockStyle
        Public Property ThemeAware As Boolean

        Public Sub New()
            Groups = New SubItemsCollection(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            bInit = True
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            bInit = False
            Rebuild()
        End Sub

        Friend Sub Rebuild()
            If bInit Then Return
            SuspendLayout()
            Controls.Clear()
            Dim y As Integer = 8
            For Each grp As ExplorerBarGroupItem In Groups
                If grp.Visible Then
                    Dim vw As GroupView = CType(grp.View, GroupView)
                    vw.Arrange(ClientSize.Width - 16)
                    vw.Location = New Point(8, y)
                    Controls.Add(vw)
                    y += vw.Height + 8
                End If
            Next
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Rebuild()
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim frm As Form = FindForm()
            If frm Is frmHooked Then Return
            If frmHooked IsNot Nothing Then RemoveHandler frmHooked.KeyDown, AddressOf Form_KeyDown
            frmHooked = frm
            If frm IsNot Nothing Then
                frm.KeyPreview = True
                AddHandler frm.KeyDown, AddressOf Form_KeyDown
            End If
        End Sub

        Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            For Each grp As BaseItem In Groups
                For Each item As BaseItem In grp.SubItems
                    If TypeOf item Is ButtonItem AndAlso item.Visible AndAlso CType(item, ButtonItem).Shortcuts.Contains(CType(e.KeyData, eShortcut)) Then
                        e.Handled = True
                        e.SuppressKeyPress = True
                        CType(item, ButtonItem).RaiseClick()
                        Return
                    End If
                Next
            Next
        End Sub
    End Class

End Namespace
