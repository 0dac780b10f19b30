' Stand-in for Janus.Windows.UI.Tab.UITabPage: a WinForms TabPage with a Key, whose tab can be hidden (TabVisible).
Namespace Janus.Windows.UI.Tab

    Public Class UITabPage
        Inherits System.Windows.Forms.TabPage

        Private mTabVisible As Boolean = True
        Private mKey As String = ""

        Friend Propietario As UITab

        Public Property Key As String
            Get
                Return mKey
            End Get
            Set(ByVal value As String)
                mKey = If(value, "")
            End Set
        End Property

        ''' <summary>False takes the tab out of its UITab; True puts it back in its place.</summary>
        Public Property TabVisible As Boolean
            Get
                Return mTabVisible
            End Get
            Set(ByVal value As Boolean)
                mTabVisible = value
                If Propietario IsNot Nothing Then Propietario.MostrarPagina(Me, value)
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return Propietario IsNot Nothing AndAlso Propietario.SelectedTab Is Me
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Propietario IsNot Nothing Then Propietario.SelectedTab = Me
            End Set
        End Property
    End Class

End Namespace
