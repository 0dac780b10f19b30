Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly typed access to My/Resources/Resources.resx (the images the designer reads).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("PREGenerarPartida.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property check1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("check1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
