<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFichaFinanciero
    Inherits PREFormFicha.FormFicha

    'Disposición propia de los documentos financieros, sobre la de FormFicha:
    'SplitContainer2 (Panel1 SplitContainer4, Panel2 SplitContainer3);
    'SplitContainer4 (Panel1 TDBGridBTN, Panel2 cajas de la cabecera);
    'SplitContainer3 (Panel1 TDBGrid1, Panel2 JTab y, a su derecha, Panel1 con los totales).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TBtnTrazabilidad = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.dtParametro = New System.Data.DataTable
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel2.Controls.Remove(Me.SplitContainer3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.SplitterDistance = 160
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Panel1.Controls.Remove(Me.SplitContainer4)
        Me.SplitContainer4.Panel2.Controls.Remove(Me.TDBGrid1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TDBGrid1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 573)
        Me.SplitContainer3.SplitterDistance = 220
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 160)
        Me.SplitContainer4.Panel2.AutoScroll = True
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(799, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(173, 349)
        Me.Panel1.TabIndex = 1
        Me.Panel1.SendToBack()
        '
        'TBtnTrazabilidad
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnTrazabilidad)
        Me.TBtnTrazabilidad.Location = New System.Drawing.Point(618, 3)
        Me.TBtnTrazabilidad.Name = "TBtnTrazabilidad"
        Me.TBtnTrazabilidad.Size = New System.Drawing.Size(85, 27)
        Me.TBtnTrazabilidad.Values.Text = "Trazabilidad"
        '
        'dtParametro
        '
        Me.dtParametro.TableName = "dtParametro"
        '
        'FormFichaFinanciero
        '
        Me.Name = "FormFichaFinanciero"
        Me.Text = "FormFichaFinanciero"
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents TBtnTrazabilidad As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents dtParametro As System.Data.DataTable
End Class
