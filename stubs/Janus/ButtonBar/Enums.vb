' Stand-in for the enums of Janus.Windows.ButtonBar: the members the code names; values are kept only.
Namespace Janus.Windows.ButtonBar

    Public Enum Alignment
        [Default] = 0
    End Enum

    Public Enum AlphaMode
        Opaque = 0
        Transparent = 1
        UseAlpha = 2
        Subpixel = 3
        [True] = 4
    End Enum

    Public Enum BackgroundGradientMode
        Solid = 0
        ForwardDiagonal = 3
    End Enum

    Public Enum ButtonBarView
        [Default] = 0
        LargeIcons = 1
        Text = 2
    End Enum

    Public Enum DragStyle
        None = 0
    End Enum

    Public Enum ScrollLocation
        [Default] = 0
    End Enum

    Public Enum SelectionArea
        Item = 0
    End Enum

    Public Enum TriState
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum VisualStyle
        [Default] = 0
        Office2003 = 1
        OfficeXP = 2
        VS2005 = 3
        Office2007 = 4
        Office12 = 5
    End Enum

End Namespace
