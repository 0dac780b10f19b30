Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly typed access to My/Resources/Resources.resx (the images the designer reads).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then resourceMan = New Global.System.Resources.ResourceManager("PREPrevIva.Resources", GetType(Resources).Assembly)
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Copia_de_check2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Copia_de_check2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Calc() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Calc"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
