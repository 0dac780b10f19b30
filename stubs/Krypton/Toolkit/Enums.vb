' Stand-in for the enums of ComponentFactory.Krypton.Toolkit: the members the code names; values are kept, never drawn.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum ButtonOrientation
        Auto = 0
    End Enum

    Public Enum ButtonStyle
        Standalone = 0
        LowProfile = 1
        BreadCrumb = 2
        ListItem = 3
        Command = 4
        CalendarDay = 5
    End Enum

    Public Enum InheritBool
        Inherit = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum PaletteBackStyle
        ButtonCustom1 = 0
        ButtonCustom3 = 1
        ButtonStrip = 2
        ButtonToolbar = 3
        ControlClient = 4
        ControlPopupFormLow = 5
        ControlToolBar = 6
        ControlToolStrip = 7
        GridBackgroundList = 8
        GridBackgroundLowProfile = 9
        GridBackgroundSheet = 10
        PanelAlternate = 11
        PanelClient = 12
        PanelCommand = 13
        PanelCustom1 = 14
        PanelCustom2 = 15
        PanelCustom3 = 16
        PanelStandardContainer = 17
        SeparatorProfessional = 18
        TabHighProfile = 19
    End Enum

    Public Enum PaletteBorderStyle
        ButtonStandalone = 0
    End Enum

    Public Enum PaletteColorStyle
        Inherit = 0
        Solid = 1
        Dashed = 2
        Linear = 3
        Linear90 = 4
        LinearAlwaysHorizontal = 5
        LinearDiagonal = 6
        LinearDiagonal2 = 7
        LinearForward = 8
        LinearVertical = 9
        GlassBottom75 = 10
        GlassCheckedFull = 11
        GlassCheckedTrackingFull = 12
        GlassNormalFull = 13
        GlassTrackingFull = 14
        GlassVertical = 15
        OneNote = 16
        ProfessionalSystem = 17
        RadialCenter = 18
        RadialGradientCenter = 19
        RaisedInside = 20
        RibbonBackground = 21
        Rounded = 22
        RoundedCustom = 23
        RoundedGradient = 24
        RoundedHorizontal1 = 25
        RoundedRectangleVerticalLinearX0 = 26
        RoundedShadow = 27
        RoundedShallow = 28
        RoundedTopLight = 29
        RoundedVertical = 30
        Rounding4 = 31
        Rounding5 = 32
        SolidAlternate = 33
        SolidBorder = 34
        SolidColor1 = 35
        SolidDiagonalRightUp = 36
        SolidHorizontalMiddle = 37
        SolidRotatedAlternate90Degrees = 38
        SplitPanel2007 = 39
        Straight = 40
        TabHighProfile = 41
    End Enum

    Public Enum PaletteGraphicsHint
        Inherit = 0
    End Enum

    Public Enum PaletteImageStyle
        Inherit = 0
        [Default] = 1
        Normal = 2
        Center = 3
        CenterFixed = 4
        CenterLeft = 5
        CenterMiddle = 6
        CenterMiddleScale = 7
        CenterScale = 8
        Centered = 9
        FitFixedAspect = 10
        Fixed = 11
        LeftBottom = 12
        Linear = 13
        Stretch = 14
        StretchAbsolute = 15
        StretchFill = 16
        StretchMiddle = 17
        StretchProportional = 18
        StretchRectangle = 19
        StretchS = 20
        StretchV = 21
        StretchVertical = 22
        Stretched = 23
        StretchedFill = 24
        StretchedProportional = 25
        Tile = 26
        TileFlipXY = 27
        TileFlipY = 28
        TopLeft = 29
        TopMiddle = 30
        TopRight = 31
    End Enum

    Public Enum PaletteMode
        [Global] = 0
        ProfessionalSystem = 1
        ProfessionalOffice2003 = 2
        Office2007Blue = 3
        Inherit = 4
    End Enum

    Public Enum PaletteRectangleAlign
        Inherit = 0
        Local = 1
        Control = 2
        Form = 3
        Back = 4
        Center = 5
        CenterMiddle = 6
        Far = 7
        LeftTop = 8
        Near = 9
    End Enum

    Public Enum PaletteRelativeAlign
        Inherit = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum PaletteTextHint
        Inherit = 0
        None = 1
    End Enum

    Public Enum PaletteTextTrim
        Inherit = 0
    End Enum

    <Flags()>
    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        All = 15
    End Enum

End Namespace
