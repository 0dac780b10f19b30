' Stand-in for DevExpress.Utils appearance objects (v9.1): colours and fonts a control reads when it paints.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    ''' <summary>Which of an appearance's values are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    ''' <summary>
    ''' Colours and font of one part of a control. Setting a value marks it used, as the
    ''' designers also do explicitly through Options.
    ''' </summary>
    Public Class AppearanceObject
        Private _backColor As Color = Color.Empty
        Private _backColor2 As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font
        Private ReadOnly _options As New AppearanceOptions

        ''' <summary>Raised when a value changes, so the owner can repaint.</summary>
        Public Event Changed As EventHandler

        Public Property BackColor() As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                _options.UseBackColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property BackColor2() As Color
            Get
                Return _backColor2
            End Get
            Set(ByVal value As Color)
                _backColor2 = value
                OnChanged()
            End Set
        End Property

        Public Property BorderColor() As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value
                _options.UseBorderColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                Return _foreColor
            End Get
            Set(ByVal value As Color)
                _foreColor = value
                _options.UseForeColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                _options.UseFont = value IsNot Nothing
                OnChanged()
            End Set
        End Property

        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Horizontal

        Public ReadOnly Property Options() As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        ''' <summary>The back colour when it is set and in use, else Color.Empty.</summary>
        Public Function UsedBackColor() As Color
            If _options.UseBackColor AndAlso Not _backColor.IsEmpty AndAlso _backColor <> Color.Transparent Then Return _backColor
            Return Color.Empty
        End Function

        ''' <summary>The fore colour when it is set and in use, else Color.Empty.</summary>
        Public Function UsedForeColor() As Color
            If _options.UseForeColor AndAlso Not _foreColor.IsEmpty AndAlso _foreColor <> Color.Transparent Then Return _foreColor
            Return Color.Empty
        End Function

        ''' <summary>The font when it is set and in use, else Nothing.</summary>
        Public Function UsedFont() As Font
            If _options.UseFont Then Return _font
            Return Nothing
        End Function

        Protected Overridable Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>How a display format reads its FormatString.</summary>
    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    ''' <summary>Display format of a value: a .NET format string ("n2", "{0:dd/MM/yyyy}").</summary>
    Public Class FormatInfo
        Private _formatString As String = ""
        Private _formatType As FormatType = FormatType.None

        Public Event Changed As EventHandler

        Public Property FormatString() As String
            Get
                Return _formatString
            End Get
            Set(ByVal value As String)
                _formatString = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatType() As FormatType
            Get
                Return _formatType
            End Get
            Set(ByVal value As FormatType)
                _formatType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The format string as DataGridView and String.Format take it ("{0:n2}" gives "n2").</summary>
        Public Function NetFormat() As String
            If _formatType = FormatType.None OrElse _formatString = "" Then Return ""
            Dim f As String = _formatString
            If f.StartsWith("{0:") AndAlso f.EndsWith("}") Then f = f.Substring(3, f.Length - 4)
            If f.StartsWith("{0}") Then Return ""
            Return f
        End Function

        ''' <summary>The value as text in this format.</summary>
        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim f As String = NetFormat()
            If f <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Return CType(value, IFormattable).ToString(f, Globalization.CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function
    End Class

    ''' <summary>Which parts of a layout a restore applies.</summary>
    Public Class OptionsLayoutBase
        Private Shared ReadOnly _full As New OptionsLayoutBase

        Public Shared ReadOnly Property FullLayout() As OptionsLayoutBase
            Get
                Return _full
            End Get
        End Property
    End Class

    ''' <summary>Thrown to leave a grid operation quietly (caught by callers like any exception).</summary>
    Public Class HideException
        Inherits Exception

        Public Sub New()
            MyBase.New("")
        End Sub

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    ''' <summary>Skin settings of a control; kept, the stand-ins paint with plain WinForms.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = "Caramel"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
    End Class

End Namespace
