' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A group of an ExplorerBar: a header with its text over its visible SubItems.
    ''' HeaderHotStyle, CanCustomize, StockStyle and ThemeAware are only kept.
    ''' </summary>
    Public Class ExplorerBarGroupItem
        Inherits BaseItem

        Public ReadOnly BackgroundStyle As New ItemStyle
        Public ReadOnly HeaderStyle As New ItemStyle
        Public ReadOnly HeaderHotStyle As New ItemStyle
        Public Property CanCustomize As Boolean
        Public Property StockStyle As eExplorerBarStockStyle
        Public Property ThemeAware As Boolean

        Protected Overrides Function CreateView() As Control
            Return New GroupView(Me)
        End Function
    End Class

    ''' <summary>
    ''' The on-screen part of a group: the header is painted, the items are child controls.
    ''' </summary>
    Friend Class GroupView
        Inherits Panel

        Private Const HeaderHeight As Integer = 24
        Private ReadOnly Group As ExplorerBarGroupItem

        Friend Sub New(ByVal group As ExplorerBarGroupItem)
            Me.Group = group
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>Puts the visible items one under another below the header.</summary>
        Friend Sub Arrange(ByVal intWidth As Integer)
            Controls.Clear()
            BackColor = Group.BackgroundStyle.BackColor1.Value(Color.FromArgb(214, 223, 247))
            Dim y As Integer = HeaderHeight + 2
            For Each item As BaseItem In Group.SubItems
                If item.Visible Then
                    item.View.SetBounds(6, y, intWidth - 12, item.View.Height)
                    Controls.Add(item.View)
                    y += item.View.Height
                End If
            Next
            Size = New Size(intWidth, y + 4)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim st As ItemStyle = Group.HeaderStyle
            Dim rct As New Rectangle(0, 0, Width, HeaderHeight)
            Using brs As New Drawing2D.LinearGradientBrush(rct, st.BackColor1.Value(Color.White), st.BackColor2.Value(BackColor), 0.0!)
                e.Graphics.FillRectangle(brs, rct)
            End Using
            TextRenderer.DrawText(e.Graphics, Group.Text, If(st.Font, Font), New Rectangle(8, 0, Width - 8, HeaderHeight), _
                st.ForeColor.Value(ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            If Group.BackgroundStyle.Border = eBorderType.SingleLine Then
                Using pen As New Pen(Group.BackgroundStyle.BorderColor.Value(Color.White))
                    e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

End Namespace
