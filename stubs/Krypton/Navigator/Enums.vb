' Stand-in for the enums of ComponentFactory.Krypton.Navigator: the members the code names; values are kept only.
Namespace ComponentFactory.Krypton.Navigator

    Public Enum ButtonDisplay
        Logic = 0
        Hide = 1
    End Enum

    Public Enum ButtonDisplayLogic
        None = 0
        Context = 1
    End Enum

    Public Enum CloseButtonAction
        None = 0
    End Enum

    Public Enum NavigatorMode
        BarTabGroup = 0
        BarRibbonTabGroup = 1
    End Enum

End Namespace
