' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A panel that draws its Text in Style's font and colour, inside Style's margins. Its
    ''' background is Style.BackColor1 where set, and the controls on it take that colour too.
    ''' </summary>
    Public Class PanelEx
        Inherits Panel

        Public ReadOnly Style As New ItemStyle
        Public Property AntiAlias As Boolean

        Public Overrides Property BackColor As Color
            Get
                Return Style.BackColor1.Value(MyBase.BackColor)
            End Get
            Set(ByVal value As Color)
                MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim rct As New Rectangle(Style.MarginLeft, Style.MarginTop, Width - Style.MarginLeft - Style.MarginRight, _
                Height - Style.MarginTop - Style.MarginBottom)
            Using brs As New SolidBrush(Style.ForeColor.Value(ForeColor)), fmt As New StringFormat
                fmt.LineAlignment = Style.LineAlignment
                e.Graphics.DrawString(Text, If(Style.Font, Font), brs, rct, fmt)
            End Using
        End Sub
    End Class

End Namespace
