' Stand-in for the Janus UI format styles (FormatStyle, TabStripFormatStyle, TabsStateStyles.*FormatStyle): values are kept;
' a container that owns one paints its back colour and gradient from it.
Namespace Janus.Windows.UI

    Public Class JanusFormatStyle
        Private ReadOnly mOwner As Control
        Private mBackColor As Color = Color.Empty
        Private mBackColorGradient As Color = Color.Empty
        Private mGradientMode As BackgroundGradientMode = BackgroundGradientMode.Solid

        Public Sub New()
        End Sub

        ''' <param name="owner">Control painted with this style; Nothing when the style is only kept.</param>
        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                If mOwner IsNot Nothing AndAlso Not value.IsEmpty Then mOwner.BackColor = value
            End Set
        End Property

        Public Property BackColorGradient As Color
            Get
                Return mBackColorGradient
            End Get
            Set(ByVal value As Color)
                mBackColorGradient = value
                If mOwner IsNot Nothing Then mOwner.Invalidate()
            End Set
        End Property

        Public Property BackgroundGradientMode As BackgroundGradientMode
            Get
                Return mGradientMode
            End Get
            Set(ByVal value As BackgroundGradientMode)
                mGradientMode = value
                If mOwner IsNot Nothing Then mOwner.Invalidate()
            End Set
        End Property

        Public Property BackColorAlphaMode As AlphaMode = AlphaMode.Default
        Public Property Blend As Single
        Public Property BlendGradient As Single
        Public Property ForeColor As Color = Color.Empty

        ''' <summary>Fills the rectangle from BackColor to BackColorGradient (across for Horizontal, else down).</summary>
        Public Sub PintarFondo(ByVal g As Graphics, ByVal area As Rectangle)
            If mBackColor.IsEmpty OrElse mBackColorGradient.IsEmpty OrElse area.Width <= 0 OrElse area.Height <= 0 _
                OrElse mGradientMode = BackgroundGradientMode.Solid Then Return
            Dim modo As Drawing2D.LinearGradientMode = If(mGradientMode = BackgroundGradientMode.Horizontal,
                Drawing2D.LinearGradientMode.Horizontal, Drawing2D.LinearGradientMode.Vertical)
            Using pincel As New Drawing2D.LinearGradientBrush(area, mBackColor, mBackColorGradient, modo)
                g.FillRectangle(pincel, area)
            End Using
        End Sub
    End Class

End Namespace
