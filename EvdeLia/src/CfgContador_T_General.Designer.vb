<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CfgContador_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "CfgContador_T_General"
        Me.Name = "CfgContador_T_General"
    End Sub

End Class
