' Stand-in for the Krypton Toolkit palette objects (State*/Override* of KryptonButton and KryptonPanel): values are kept;
' the ones with a plain WinForms twin (back colour/image, text colour/font/alignment) are passed to the owning control.
Namespace ComponentFactory.Krypton.Toolkit

    Public Class PaletteBack
        Private ReadOnly mOwner As Control
        Private mColor1 As Color = Color.Empty
        Private mImage As Image
        Private mImageStyle As PaletteImageStyle = PaletteImageStyle.Inherit

        Public Sub New()
        End Sub

        ''' <param name="owner">Control that shows this state; Nothing when the state is only kept.</param>
        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return mColor1
            End Get
            Set(ByVal value As Color)
                mColor1 = value
                ' An empty colour leaves the control's BackColor as it was instead of restoring
                ' the inherited one; Color2, ColorStyle and Draw are only stored, so no gradient
                ' is drawn and Draw False hides nothing.
                If mOwner IsNot Nothing AndAlso Not value.IsEmpty Then mOwner.BackColor = value
            End Set
        End Property

        Public Property Color2 As Color = Color.Empty
        Public Property ColorAlign As PaletteRectangleAlign = PaletteRectangleAlign.Inherit
        Public Property ColorStyle As PaletteColorStyle = PaletteColorStyle.Inherit
        Public Property Draw As InheritBool = InheritBool.Inherit
        Public Property GraphicsHint As PaletteGraphicsHint = PaletteGraphicsHint.Inherit
        Public Property ImageAlign As PaletteRectangleAlign = PaletteRectangleAlign.Inherit

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(ByVal value As Image)
                mImage = value
                If mOwner IsNot Nothing Then mOwner.BackgroundImage = value
            End Set
        End Property

        Public Property ImageStyle As PaletteImageStyle
            Get
                Return mImageStyle
            End Get
            Set(ByVal value As PaletteImageStyle)
                mImageStyle = value
                If mOwner IsNot Nothing Then mOwner.BackgroundImageLayout = LayoutDe(value)
            End Set
        End Property

        Private Shared Function LayoutDe(ByVal estilo As PaletteImageStyle) As ImageLayout
            Dim nombre As String = estilo.ToString
            ' The layout comes from the name's prefix: TileFlipXY gives Tile, StretchS gives
            ' Stretch, CenterMiddle gives Center, and Inherit, Fixed or TopLeft give None.
            If nombre.StartsWith("Tile") Then Return ImageLayout.Tile
            If nombre.StartsWith("Stretch") Then Return ImageLayout.Stretch
            If nombre.StartsWith("Center") Then Return ImageLayout.Center
            Return ImageLayout.None
        End Function
    End Class

    ''' <summary>
    ''' No control receives these values, so the WinForms border stays, while Krypton draws the
    ''' border from them.
    ''' </summary>
    Public Class PaletteBorder
        Public Property Color1 As Color = Color.Empty
        Public Property Color2 As Color = Color.Empty
        Public Property ColorAngle As Single
        Public Property ColorStyle As PaletteColorStyle = PaletteColorStyle.Inherit
        Public Property Draw As InheritBool = InheritBool.Inherit
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.All
        Public Property GraphicsHint As PaletteGraphicsHint = PaletteGraphicsHint.Inherit
        Public Property Image As Image
        Public Property ImageStyle As PaletteImageStyle = PaletteImageStyle.Inherit
        Public Property Rounding As Integer
        Public Property Width As Integer
    End Class

    Public Class PaletteContentText
        Private ReadOnly mOwner As Control
        Private mColor1 As Color = Color.Empty
        Private mFont As Font
        Private mTextH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Private mTextV As PaletteRelativeAlign = PaletteRelativeAlign.Inherit

        Public Sub New()
        End Sub

        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return mColor1
            End Get
            Set(ByVal value As Color)
                mColor1 = value
                ' An empty colour or a null Font leaves the control's value in place rather than
                ' restoring the inherited one.
                If mOwner IsNot Nothing AndAlso Not value.IsEmpty Then mOwner.ForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(ByVal value As Font)
                mFont = value
                If mOwner IsNot Nothing AndAlso value IsNot Nothing Then mOwner.Font = value
            End Set
        End Property

        Public Property TextH As PaletteRelativeAlign
            Get
                Return mTextH
            End Get
            Set(ByVal value As PaletteRelativeAlign)
                mTextH = value
                AlinearTexto()
            End Set
        End Property

        Public Property TextV As PaletteRelativeAlign
            Get
                Return mTextV
            End Get
            Set(ByVal value As PaletteRelativeAlign)
                mTextV = value
                AlinearTexto()
            End Set
        End Property

        Public Property Color2 As Color = Color.Empty
        Public Property ColorAngle As Single
        Public Property ColorStyle As PaletteColorStyle = PaletteColorStyle.Inherit
        Public Property Hint As PaletteTextHint = PaletteTextHint.Inherit
        Public Property Image As Image
        Public Property ImageStyle As PaletteImageStyle = PaletteImageStyle.Inherit
        Public Property MultiLine As InheritBool = InheritBool.Inherit
        Public Property MultiLineH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property Trim As PaletteTextTrim = PaletteTextTrim.Inherit

        ' Near/Center/Far across and down give the ContentAlignment of a WinForms button.
        Private Sub AlinearTexto()
            Dim boton As ButtonBase = TryCast(mOwner, ButtonBase)
            If boton Is Nothing Then Return
            ' Inherit counts as Center here, whereas Krypton takes it from the inherited palette.
            ' Far down and Near across give 1 << (2*4+0) = 256, BottomLeft; Center both ways gives
            ' 1 << 5 = 32, MiddleCenter.
            Dim fila As Integer = Posicion(mTextV)
            Dim columna As Integer = Posicion(mTextH)
            boton.TextAlign = CType(1 << (fila * 4 + columna), ContentAlignment)
        End Sub

        Private Shared Function Posicion(ByVal alineacion As PaletteRelativeAlign) As Integer
            Select Case alineacion
                Case PaletteRelativeAlign.Near : Return 0
                Case PaletteRelativeAlign.Far : Return 2
                Case Else : Return 1
            End Select
        End Function
    End Class

    Public Class PaletteContent
        Private ReadOnly mShortText As PaletteContentText
        ''' <summary>
        ''' LongText has no owner, so its values never reach the control.
        ''' </summary>
        Private ReadOnly mLongText As New PaletteContentText()

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(ByVal owner As Control)
            mShortText = New PaletteContentText(owner)
        End Sub

        Public ReadOnly Property ShortText As PaletteContentText
            Get
                Return mShortText
            End Get
        End Property

        Public ReadOnly Property LongText As PaletteContentText
            Get
                Return mLongText
            End Get
        End Property
    End Class

    Public Class PaletteTriple
        Private ReadOnly mBack As PaletteBack
        Private ReadOnly mBorder As New PaletteBorder()
        Private ReadOnly mContent As PaletteContent

        Public Sub New()
            Me.New(Nothing)
        End Sub

        ''' <param name="owner">Control that shows this state; Nothing when the state is only kept.</param>
        Public Sub New(ByVal owner As Control)
            mBack = New PaletteBack(owner)
            mContent = New PaletteContent(owner)
        End Sub

        Public ReadOnly Property Back As PaletteBack
            Get
                Return mBack
            End Get
        End Property

        Public ReadOnly Property Border As PaletteBorder
            Get
                Return mBorder
            End Get
        End Property

        Public ReadOnly Property Content As PaletteContent
            Get
                Return mContent
            End Get
        End Property
    End Class

    Public Class PaletteTripleRedirect
        Inherits PaletteTriple

        Public Sub New()
            MyBase.New(Nothing)
        End Sub

        Public Sub New(ByVal owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

End Namespace
