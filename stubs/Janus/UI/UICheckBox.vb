' Stand-in for Janus.Windows.EditControls.UICheckBox (Janus UI v3): a plain WinForms CheckBox with the Janus visual style value kept.
Namespace Janus.Windows.EditControls

    Public Class UICheckBox
        Inherits System.Windows.Forms.CheckBox

        Private mVisualStyle As Janus.Windows.UI.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
            Get
                Return mVisualStyle
            End Get
            Set(value As Janus.Windows.UI.VisualStyle)
                mVisualStyle = value
            End Set
        End Property

    End Class

End Namespace
