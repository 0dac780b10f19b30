' Stand-in for Microsoft.VisualBasic.PowerPacks Shape, RectangleShape and LineShape: shapes kept by a
' ShapeContainer and drawn on its surface with System.Drawing.
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits Component

        Private m_Visible As Boolean = True
        Private m_BorderColor As Color = SystemColors.WindowText
        Private m_BorderWidth As Integer = 1

        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        ''' <summary>
        ''' Name, Enabled and Cursor are only stored here: nothing shows the Cursor when the pointer
        ''' is over the shape, and no shape takes mouse input. In PowerPacks, a shape shows its
        ''' Cursor under the pointer and raises mouse events.
        ''' </summary>
        Public Property Cursor As Cursor = Cursors.Default
        Public Property Parent As ShapeContainer

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
                Redibujar()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return m_BorderColor
            End Get
            Set(ByVal value As Color)
                m_BorderColor = value
                Redibujar()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return m_BorderWidth
            End Get
            Set(ByVal value As Integer)
                m_BorderWidth = value
                Redibujar()
            End Set
        End Property

        Protected Sub Redibujar()
            If Parent IsNot Nothing Then Parent.Redibujar()
        End Sub

        Friend MustOverride Sub Dibujar(ByVal g As Graphics)

    End Class

    Public Class RectangleShape
        Inherits Shape

        Private m_Location As Point
        Private m_Size As New Size(75, 23)
        Private m_BackColor As Color = SystemColors.Control
        Private m_BackStyle As BackStyle = BackStyle.Transparent
        Private m_FillColor As Color = Color.Black
        Private m_FillGradientColor As Color = Color.White
        Private m_FillGradientStyle As FillGradientStyle = FillGradientStyle.None
        Private m_FillStyle As FillStyle = FillStyle.Transparent

        Public Property Location As Point
            Get
                Return m_Location
            End Get
            Set(ByVal value As Point)
                m_Location = value
                Redibujar()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return m_Size
            End Get
            Set(ByVal value As Size)
                m_Size = value
                Redibujar()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return m_BackColor
            End Get
            Set(ByVal value As Color)
                m_BackColor = value
                Redibujar()
            End Set
        End Property

        Public Property BackStyle As BackStyle
            Get
                Return m_BackStyle
            End Get
            Set(ByVal value As BackStyle)
                m_BackStyle = value
                Redibujar()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return m_FillColor
            End Get
            Set(ByVal value As Color)
                m_FillColor = value
                Redibujar()
            End Set
        End Property

        Public Property FillGradientColor As Color
            Get
                Return m_FillGradientColor
            End Get
            Set(ByVal value As Color)
                m_FillGradientColor = value
                Redibujar()
            End Set
        End Property

        Public Property FillGradientStyle As FillGradientStyle
            Get
                Return m_FillGradientStyle
            End Get
            Set(ByVal value As FillGradientStyle)
                m_FillGradientStyle = value
                Redibujar()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return m_FillStyle
            End Get
            Set(ByVal value As FillStyle)
                m_FillStyle = value
                Redibujar()
            End Set
        End Property

        Friend Overrides Sub Dibujar(ByVal g As Graphics)
            Dim r As New Rectangle(m_Location, m_Size)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            If m_BackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(m_BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            If m_FillGradientStyle <> FillGradientStyle.None AndAlso m_FillStyle = FillStyle.Solid Then
                Dim modo = If(m_FillGradientStyle = FillGradientStyle.Vertical, LinearGradientMode.Vertical, LinearGradientMode.Horizontal)
                Using b As New LinearGradientBrush(r, m_FillColor, m_FillGradientColor, modo)
                    g.FillRectangle(b, r)
                End Using
            ElseIf m_FillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(m_FillColor)
                    g.FillRectangle(b, r)
                End Using
            ElseIf m_FillStyle >= 0 AndAlso m_FillStyle <= HatchStyle.Max Then
                Using b As New HatchBrush(CType(m_FillStyle, HatchStyle), m_FillColor, Color.Transparent)
                    g.FillRectangle(b, r)
                End Using
            End If
            If BorderWidth > 0 Then
                Using p As New Pen(BorderColor, BorderWidth)
                    g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
            End If
        End Sub

    End Class

    Public Class LineShape
        Inherits Shape

        Private m_X1, m_Y1, m_X2, m_Y2 As Integer

        Public Property X1 As Integer
            Get
                Return m_X1
            End Get
            Set(ByVal value As Integer)
                m_X1 = value
                Redibujar()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return m_Y1
            End Get
            Set(ByVal value As Integer)
                m_Y1 = value
                Redibujar()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return m_X2
            End Get
            Set(ByVal value As Integer)
                m_X2 = value
                Redibujar()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return m_Y2
            End Get
            Set(ByVal value As Integer)
                m_Y2 = value
                Redibujar()
            End Set
        End Property

        Friend Overrides Sub Dibujar(ByVal g As Graphics)
            If BorderWidth <= 0 Then Return
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, m_X1, m_Y1, m_X2, m_Y2)
            End Using
        End Sub

    End Class

End Namespace
