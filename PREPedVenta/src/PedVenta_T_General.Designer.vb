<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PedVenta_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_T_General))
        Me.CMSMasUtilidades = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IDuplicarPedido = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnMasUtilidades = New System.Windows.Forms.Button
        Me.IEnviarEmail = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSMasUtilidades.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAvisos
        '
        Me.btnAvisos.FlatAppearance.BorderSize = 0
        Me.btnAvisos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnAvisos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnAvisos.Location = New System.Drawing.Point(433, -1)
        '
        'btnActualizar
        '
        Me.btnActualizar.FlatAppearance.BorderSize = 0
        Me.btnActualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnActualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnActualizar.Location = New System.Drawing.Point(334, -1)
        '
        'btnBusqueda
        '
        Me.btnBusqueda.FlatAppearance.BorderSize = 0
        Me.btnBusqueda.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnBusqueda.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnBusqueda.Location = New System.Drawing.Point(206, -1)
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnImprimir.Location = New System.Drawing.Point(11, -1)
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnHerramientas.Location = New System.Drawing.Point(95, -1)
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.BtnMasUtilidades)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnBusqueda, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnActualizar, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnAvisos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnMasUtilidades, 0)
        '
        'CMSMasUtilidades
        '
        Me.CMSMasUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IDuplicarPedido, Me.IEnviarEmail})
        Me.CMSMasUtilidades.Name = "CmBtnMasUtilidades"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(153, 70)
        '
        'IDuplicarPedido
        '
        Me.IDuplicarPedido.Image = CType(resources.GetObject("IDuplicarPedido.Image"), System.Drawing.Image)
        Me.IDuplicarPedido.Name = "IDuplicarPedido"
        Me.IDuplicarPedido.Size = New System.Drawing.Size(152, 22)
        Me.IDuplicarPedido.Text = "Copiar Pedido"
        '
        'BtnMasUtilidades
        '
        Me.BtnMasUtilidades.BackColor = System.Drawing.Color.Transparent
        Me.BtnMasUtilidades.ContextMenuStrip = Me.CMSMasUtilidades
        Me.BtnMasUtilidades.FlatAppearance.BorderSize = 0
        Me.BtnMasUtilidades.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.BtnMasUtilidades.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.BtnMasUtilidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMasUtilidades.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMasUtilidades.ForeColor = System.Drawing.Color.Black
        Me.BtnMasUtilidades.Image = CType(resources.GetObject("BtnMasUtilidades.Image"), System.Drawing.Image)
        Me.BtnMasUtilidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMasUtilidades.Location = New System.Drawing.Point(514, -1)
        Me.BtnMasUtilidades.Name = "BtnMasUtilidades"
        Me.BtnMasUtilidades.Size = New System.Drawing.Size(103, 23)
        Me.BtnMasUtilidades.TabIndex = 16
        Me.BtnMasUtilidades.Text = "+ Utilidades"
        Me.BtnMasUtilidades.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMasUtilidades.UseVisualStyleBackColor = True
        '
        'IEnviarEmail
        '
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(152, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        '
        'PedVenta_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Name = "PedVenta_T_General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PedVenta_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSMasUtilidades.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IDuplicarPedido As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnMasUtilidades As System.Windows.Forms.Button
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
End Class
