' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A clickable line of a group: its icon (where set) and text. Click is raised when the line
    ''' is clicked or one of Shortcuts is pressed in the bar's form.
    ''' </summary>
    Public Class ButtonItem
        Inherits BaseItem

        Public Event Click As EventHandler

        Public Property ButtonStyle As eButtonStyle
        Public Property Cursor As Cursor = Cursors.Default
        Public Property ForeColor As Color
        Public Property HotFontUnderline As Boolean
        Public Property HotForeColor As Color
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property Icon As Icon
        Public Property PopupAnimation As ePopupAnimation
        Public ReadOnly Shortcuts As New List(Of eShortcut)

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function CreateView() As Control
            Return New ItemLink(Me)
        End Function
    End Class

    ''' <summary>
    ''' The on-screen line of a ButtonItem. Under the mouse it takes HotForeColor and, if
    ''' HotFontUnderline, an underlined font.
    ''' </summary>
    Friend Class ItemLink
        Inherits Control

        Private ReadOnly Item As ButtonItem
        Private bHot As Boolean

        Friend Sub New(ByVal item As ButtonItem)
            Me.Item = item
            Height = 20
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim x As Integer = 2
            If Item.Icon IsNot Nothing Then
                e.Graphics.DrawIcon(Item.Icon, New Rectangle(2, (Height - 16) \ 2, 16, 16))
                x = 22
            End If
            Dim clr As Color = If(Item.ForeColor.IsEmpty, ForeColor, Item.ForeColor)
            If bHot AndAlso Not Item.HotForeColor.IsEmpty Then clr = Item.HotForeColor
            Using fnt As New Font(Font, If(bHot And Item.HotFontUnderline, Font.Style Or FontStyle.Underline, Font.Style))
                TextRenderer.DrawText(e.Graphics, Item.Text, fnt, New Rectangle(x, 0, Width - x, Height), clr, _
                    TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            End Using
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            bHot = True
            Cursor = Item.Cursor
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            bHot = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Item.RaiseClick()
        End Sub
    End Class

End Namespace
