<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMessagePersonal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PicIcono = New System.Windows.Forms.PictureBox
        Me.LbMensaje = New System.Windows.Forms.Label
        Me.txtValor = New System.Windows.Forms.TextBox
        Me.rbOpcion1 = New System.Windows.Forms.RadioButton
        Me.rbOpcion2 = New System.Windows.Forms.RadioButton
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        CType(Me.PicIcono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicIcono
        '
        Me.PicIcono.Image = System.Drawing.SystemIcons.Question.ToBitmap
        Me.PicIcono.Location = New System.Drawing.Point(12, 12)
        Me.PicIcono.Name = "PicIcono"
        Me.PicIcono.Size = New System.Drawing.Size(32, 32)
        Me.PicIcono.TabStop = False
        '
        'LbMensaje
        '
        Me.LbMensaje.Location = New System.Drawing.Point(52, 12)
        Me.LbMensaje.Name = "LbMensaje"
        Me.LbMensaje.Size = New System.Drawing.Size(320, 44)
        '
        'txtValor
        '
        Me.txtValor.Location = New System.Drawing.Point(52, 62)
        Me.txtValor.Name = "txtValor"
        Me.txtValor.Size = New System.Drawing.Size(320, 20)
        Me.txtValor.TabIndex = 0
        '
        'rbOpcion1
        '
        Me.rbOpcion1.AutoSize = True
        Me.rbOpcion1.Location = New System.Drawing.Point(52, 62)
        Me.rbOpcion1.Name = "rbOpcion1"
        Me.rbOpcion1.TabIndex = 0
        '
        'rbOpcion2
        '
        Me.rbOpcion2.AutoSize = True
        Me.rbOpcion2.Location = New System.Drawing.Point(52, 84)
        Me.rbOpcion2.Name = "rbOpcion2"
        Me.rbOpcion2.TabIndex = 1
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(206, 112)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(80, 25)
        Me.btnAceptar.TabIndex = 2
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(292, 112)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(80, 25)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "Cancelar"
        '
        'FrmMessagePersonal
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(384, 146)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.rbOpcion2)
        Me.Controls.Add(Me.rbOpcion1)
        Me.Controls.Add(Me.txtValor)
        Me.Controls.Add(Me.LbMensaje)
        Me.Controls.Add(Me.PicIcono)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMessagePersonal"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PicIcono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicIcono As System.Windows.Forms.PictureBox
    Friend WithEvents LbMensaje As System.Windows.Forms.Label
    Friend WithEvents txtValor As System.Windows.Forms.TextBox
    Friend WithEvents rbOpcion1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOpcion2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
