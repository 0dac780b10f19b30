' Stand-in for ComponentFactory.Krypton.Toolkit.KryptonPanel: a WinForms Panel; StateCommon/StateNormal colours become its BackColor.
Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonPanel
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Private ReadOnly mStateCommon As PaletteBack
        Private ReadOnly mStateNormal As PaletteBack
        ''' <summary>
        ''' StateDisabled has no owner, so a disabled panel keeps its colour; Krypton paints
        ''' StateDisabled then.
        ''' </summary>
        Private ReadOnly mStateDisabled As New PaletteBack()

        Public Sub New()
            mStateCommon = New PaletteBack(Me)
            mStateNormal = New PaletteBack(Me)
        End Sub

        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Property PanelBackStyle As PaletteBackStyle = PaletteBackStyle.PanelClient

        Public ReadOnly Property StateCommon As PaletteBack
            Get
                Return mStateCommon
            End Get
        End Property

        Public ReadOnly Property StateNormal As PaletteBack
            Get
                Return mStateNormal
            End Get
        End Property

        Public ReadOnly Property StateDisabled As PaletteBack
            Get
                Return mStateDisabled
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
