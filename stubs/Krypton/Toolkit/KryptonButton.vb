' Stand-in for ComponentFactory.Krypton.Toolkit.KryptonButton: a WinForms Button showing Values.Text and Values.Image.
Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonButton
        Inherits System.Windows.Forms.Button
        Implements ISupportInitialize

        Private ReadOnly mValues As KryptonButtonValues
        Private ReadOnly mStateCommon As PaletteTripleRedirect
        Private ReadOnly mStateNormal As PaletteTriple
        ''' <summary>
        ''' StateDisabled, StatePressed, StateTracking and both Override objects have no owner, so
        ''' nothing set on them reaches this button, whereas Krypton draws the disabled, pressed,
        ''' hot, default and focused looks from them.
        ''' </summary>
        Private ReadOnly mStateDisabled As New PaletteTriple()
        Private ReadOnly mStatePressed As New PaletteTriple()
        Private ReadOnly mStateTracking As New PaletteTriple()
        Private ReadOnly mOverrideDefault As New PaletteTripleRedirect()
        Private ReadOnly mOverrideFocus As New PaletteTripleRedirect()

        Public Sub New()
            mValues = New KryptonButtonValues(Me)
            ' StateCommon and StateNormal both write straight to BackColor, ForeColor and Font, so
            ' whichever was set last wins; in Krypton a value set in StateNormal takes precedence
            ' over the same value in StateCommon.
            mStateCommon = New PaletteTripleRedirect(Me)
            mStateNormal = New PaletteTriple(Me)
            ' The system palette's colour until a state sets one; not the parent's (WinForms' ambient) colour.
            BackColor = SystemColors.Control
        End Sub

        ''' <summary>
        ''' ButtonStyle and PaletteMode are only stored, while Krypton picks the button's look from
        ''' them.
        ''' </summary>
        Public Property ButtonStyle As ButtonStyle = ButtonStyle.Standalone
        Public Property PaletteMode As PaletteMode = PaletteMode.Global

        Public ReadOnly Property Values As KryptonButtonValues
            Get
                Return mValues
            End Get
        End Property

        Public ReadOnly Property StateCommon As PaletteTripleRedirect
            Get
                Return mStateCommon
            End Get
        End Property

        Public ReadOnly Property StateNormal As PaletteTriple
            Get
                Return mStateNormal
            End Get
        End Property

        Public ReadOnly Property StateDisabled As PaletteTriple
            Get
                Return mStateDisabled
            End Get
        End Property

        Public ReadOnly Property StatePressed As PaletteTriple
            Get
                Return mStatePressed
            End Get
        End Property

        Public ReadOnly Property StateTracking As PaletteTriple
            Get
                Return mStateTracking
            End Get
        End Property

        Public ReadOnly Property OverrideDefault As PaletteTripleRedirect
            Get
                Return mOverrideDefault
            End Get
        End Property

        Public ReadOnly Property OverrideFocus As PaletteTripleRedirect
            Get
                Return mOverrideFocus
            End Get
        End Property

        ' Mono's Button keeps 4 px each side for its text and leaves out (or cuts) a line taller than what is left: a
        ' button 21 px high shows no caption. The toolkit draws its text in the whole button: there Mono paints the
        ' border and the text is drawn here.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Text = "" OrElse Image IsNot Nothing OrElse ClientSize.Height - 8 >= TextRenderer.MeasureText(Text, Font).Height Then
                MyBase.OnPaint(e)
                Return
            End If
            Dim recorte As Region = e.Graphics.Clip
            e.Graphics.ExcludeClip(Rectangle.Inflate(ClientRectangle, -2, -2))
            MyBase.OnPaint(e)
            e.Graphics.Clip = recorte
            Dim horizontal As TextFormatFlags = TextFormatFlags.HorizontalCenter
            If (TextAlign And (ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft)) <> 0 Then horizontal = TextFormatFlags.Left
            If (TextAlign And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then horizontal = TextFormatFlags.Right
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  horizontal Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Values of a KryptonButton: its text and image are the button's own.</summary>
    Public Class KryptonButtonValues
        Private ReadOnly mOwner As ButtonBase
        Private ReadOnly mImageStates As New ButtonImageStates()

        Public Sub New(ByVal owner As ButtonBase)
            mOwner = owner
        End Sub

        Public Property Text As String
            Get
                Return mOwner.Text
            End Get
            Set(ByVal value As String)
                mOwner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return mOwner.Image
            End Get
            Set(ByVal value As Image)
                mOwner.Image = value
            End Set
        End Property

        ''' <summary>
        ''' ImageTransparentColor and ImageStates are only stored, so the button always shows Image,
        ''' whereas Krypton keys out that colour and shows the image of the current state.
        ''' </summary>
        Public Property ImageTransparentColor As Color = Color.Empty

        Public ReadOnly Property ImageStates As ButtonImageStates
            Get
                Return mImageStates
            End Get
        End Property
    End Class

    Public Class ButtonImageStates
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
        Public Property ImageDisabled As Image
        Public Property ImageNormal As Image
        Public Property ImagePressed As Image
        Public Property ImageTracking As Image
    End Class

End Namespace
