' Stand-in for the settings objects of the Krypton Navigator (Bar, Button, Group, Header, Panel, State*): values are kept only.
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Navigator

    Public Class NavigatorBar
        Public Property BarFirstItemInset As Integer
        Public Property BarMinimumHeight As Integer
        Public Property CheckButtonStyle As ButtonStyle = ButtonStyle.Standalone
        Public Property ItemMinimumSize As Size
        Public Property ItemOrientation As ButtonOrientation = ButtonOrientation.Auto
    End Class

    Public Class ButtonSpecNav
        Public Property UniqueName As String = Guid.NewGuid.ToString("N").ToUpper
    End Class

    Public Class NavigatorButton
        Public Property ButtonDisplayLogic As ButtonDisplayLogic = ButtonDisplayLogic.None
        ''' <summary>
        ''' Defaults to None here, a member of this stub's own enum. In Krypton the default is
        ''' RemovePageAndDispose, so the close button there removes and disposes the page unless
        ''' code changes it.
        ''' </summary>
        Public Property CloseButtonAction As CloseButtonAction = CloseButtonAction.None
        Public Property CloseButtonDisplay As ButtonDisplay = ButtonDisplay.Logic
        Public ReadOnly Property CloseButton As New ButtonSpecNav()
        Public ReadOnly Property ContextButton As New ButtonSpecNav()
        Public ReadOnly Property NextButton As New ButtonSpecNav()
        Public ReadOnly Property PreviousButton As New ButtonSpecNav()
    End Class

    Public Class NavigatorGroup
        Public Property GroupBackStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
        Public Property GroupBorderStyle As PaletteBorderStyle = PaletteBorderStyle.ButtonStandalone
    End Class

    Public Class NavigatorHeader
        Public Property HeaderVisiblePrimary As Boolean = True
    End Class

    Public Class NavigatorPanel
        Public Property PanelBackStyle As PaletteBackStyle = PaletteBackStyle.PanelClient
    End Class

    Public Class PaletteNavigator
        Public ReadOnly Property CheckButton As New PaletteTriple()
        Public ReadOnly Property Tab As New PaletteTriple()
        Public ReadOnly Property Page As New PaletteBack()
        Public ReadOnly Property Panel As New PaletteBack()
    End Class

End Namespace
