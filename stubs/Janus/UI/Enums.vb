' Stand-in for the enums of Janus.Windows.UI and Janus.Windows.UI.Tab: the members the code names; values are kept only.
Namespace Janus.Windows.UI

    Public Enum VisualStyle
        Office2003 = 0
        OfficeXP = 1
        VS2005 = 2
        Office2007 = 3
    End Enum

    Public Enum AlphaMode
        [Default] = 0
        Opaque = 1
        Transparent = 2
        Translucent = 3
        Alpha = 4
        Auto = 5
        ExplicitGradientAlpha = 6
        Fixed = 7
        [Global] = 8
        MinValue = 9
        NoTransparency = 10
        UseAlpha = 11
        UseAlphaLevel = 12
        UseBackColorAlpha = 13
    End Enum

    Public Enum BackgroundGradientMode
        Solid = 0
        Horizontal = 1
        Vertical = 2
        ForwardDiagonal = 3
        BackwardDiagonal = 4
        Backward = 5
        Diagonal = 6
        DiagonalForward = 7
        DiagonalLeft = 8
        [Global] = 9
        LeftToRight = 10
        RaisedVertical = 11
        Upward = 12
        Upwards = 13
        WindowsTabGradient = 14
        WindowsVista = 15
        WindowsXP = 16
    End Enum

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Enum PageBorder
        None = 0
    End Enum

    Public Enum TabDisplay
        Text = 0
    End Enum

    Public Enum TabVisualStyle
        Office2003 = 0
        VisualStudio2005 = 1
        Office2007 = 2
    End Enum

End Namespace
