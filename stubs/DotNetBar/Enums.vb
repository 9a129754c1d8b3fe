' Stand-in for the DevComponents DotNetBar control library (not served by any registry): only what this program's dialogs call.
Namespace DevComponents.DotNetBar

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        ExplorerBarBackground
        ExplorerBarBackground2
        PanelBorder
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum eHotTrackingStyle
        None
        Color
        ImageAndText
    End Enum

    Public Enum eExplorerBarStockStyle
        None
        Custom
        ListItems
    End Enum

    Public Enum ePopupAnimation
        None
    End Enum

    ''' <summary>
    ''' Each value is its key combination, so a pressed key compares directly.
    ''' </summary>
    Public Enum eShortcut
        None = 0
        CtrlB = Keys.Control Or Keys.B
        CtrlN = Keys.Control Or Keys.N
    End Enum

End Namespace
