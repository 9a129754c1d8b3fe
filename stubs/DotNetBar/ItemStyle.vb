' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A colour set directly or named by a part of the colour scheme. Only a direct colour is
    ''' drawn; a scheme part is kept.
    ''' </summary>
    Public Class ColorEx
        Public Color As Color
        Public ColorSchemePart As eColorSchemePart

        Friend Function Value(ByVal fallback As Color) As Color
            If Color.IsEmpty Then Return fallback
            Return Color
        End Function
    End Class

    ''' <summary>
    ''' The look of a bar, a group header or a panel. The border, gradient, alignment and margin
    ''' values are kept for the callers; the drawing uses only what it needs.
    ''' </summary>
    Public Class ItemStyle
        Public ReadOnly BackColor1 As New ColorEx
        Public ReadOnly BackColor2 As New ColorEx
        Public ReadOnly ForeColor As New ColorEx
        Public ReadOnly BorderColor As New ColorEx
        Public Border As eBorderType
        Public BorderWidth As Integer
        Public Font As Font
        Public GradientAngle As Integer
        Public LineAlignment As StringAlignment
        Public MarginLeft, MarginTop, MarginRight, MarginBottom As Integer
    End Class

End Namespace
