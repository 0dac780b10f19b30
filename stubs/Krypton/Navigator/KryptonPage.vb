' Stand-in for ComponentFactory.Krypton.Navigator.KryptonPage: a WinForms TabPage of a KryptonNavigator.
Namespace ComponentFactory.Krypton.Navigator

    Public Class KryptonPage
        Inherits System.Windows.Forms.TabPage
        Implements ISupportInitialize

        ''' <summary>
        ''' ImageSmall is only stored here, while Krypton draws it on the page's tab.
        ''' </summary>
        Public Property ImageSmall As Image
        Public Property TextTitle As String = ""
        Public Property TextDescription As String = ""
        Public Property UniqueName As String = Guid.NewGuid.ToString("N").ToUpper
        Public ReadOnly Property StateNormal As New PaletteNavigator()

        ''' <summary>Opens this page in its navigator.</summary>
        Public Shadows Sub [Select]()
            Dim navegador As TabControl = TryCast(Parent, TabControl)
            If navegador IsNot Nothing Then navegador.SelectedTab = Me
            MyBase.Select()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
