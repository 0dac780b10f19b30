' Stand-in for the enums of Microsoft.VisualBasic.PowerPacks: the members the code names. The designers
' write FillStyle -1 next to a FillColor (solid) and -2 where the fill must not show (transparent);
' values from 0 up are hatch patterns (System.Drawing.Drawing2D.HatchStyle).
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public Enum FillStyle
        Transparent = -2
        Solid = -1
    End Enum

    Public Enum FillGradientStyle
        None = 0
        Horizontal = 1
        Vertical = 2
    End Enum

End Namespace
