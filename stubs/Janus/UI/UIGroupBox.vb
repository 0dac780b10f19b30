' Stand-in for the Janus toolbar/group container of the base forms (TlbTabla, mnuHerramientas, mnuImprimir):
' a WinForms Panel painted from its FormatStyle.
Namespace Janus.Windows.EditControls

    Public Class UIGroupBox
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Private ReadOnly mFormatStyle As Janus.Windows.UI.JanusFormatStyle

        Public Sub New()
            mFormatStyle = New Janus.Windows.UI.JanusFormatStyle(Me)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property FormatStyle As Janus.Windows.UI.JanusFormatStyle
            Get
                Return mFormatStyle
            End Get
        End Property

        ''' <summary>
        ''' Kept only: painting here ignores it, while Janus draws the box in the chosen visual
        ''' style.
        ''' </summary>
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            mFormatStyle.PintarFondo(e.Graphics, ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
