<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEjecutarAccion

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TDBGrid = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GC
        '
        Me.GC.Visible = False
        '
        'TDBGrid
        '
        Me.TDBGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGrid.Location = New System.Drawing.Point(0, 248)
        Me.TDBGrid.Name = "TDBGrid"
        Me.TDBGrid.Size = New System.Drawing.Size(933, 429)
        Me.TDBGrid.TabIndex = 3
        '
        'frmEjecutarAccion
        '
        Me.Controls.Add(Me.TDBGrid)
        Me.Controls.SetChildIndex(Me.TDBGrid, 0)
        Me.Name = "frmEjecutarAccion"
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents TDBGrid As C1.Win.C1TrueDBGrid.C1TrueDBGrid
End Class
