<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaVenta_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaVenta_T_General))
        Me.BtnMasUtilidades = New System.Windows.Forms.Button
        Me.CMSMasUtilidades = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IEnviarEmail = New System.Windows.Forms.ToolStripMenuItem
        Me.ICopiarFactura = New System.Windows.Forms.ToolStripMenuItem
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
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnBusqueda, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnActualizar, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnAvisos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnMasUtilidades, 0)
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
        Me.BtnMasUtilidades.Image = CType(resources.GetObject("BtnMasUtilidades.Image"), System.Drawing.Image)
        Me.BtnMasUtilidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMasUtilidades.Location = New System.Drawing.Point(512, -1)
        Me.BtnMasUtilidades.Name = "BtnMasUtilidades"
        Me.BtnMasUtilidades.Size = New System.Drawing.Size(102, 23)
        Me.BtnMasUtilidades.TabIndex = 7
        Me.BtnMasUtilidades.Text = "+ Utilidades"
        Me.BtnMasUtilidades.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMasUtilidades.UseVisualStyleBackColor = False
        '
        'CMSMasUtilidades
        '
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IEnviarEmail, Me.ICopiarFactura})
        Me.CMSMasUtilidades.Name = "CMSMasUtilidades"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(157, 48)
        '
        'IEnviarEmail
        '
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(156, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        '
        'ICopiarFactura
        '
        Me.ICopiarFactura.Image = CType(resources.GetObject("ICopiarFactura.Image"), System.Drawing.Image)
        Me.ICopiarFactura.Name = "ICopiarFactura"
        Me.ICopiarFactura.Size = New System.Drawing.Size(156, 22)
        Me.ICopiarFactura.Text = "Copiar Factura"
        '
        'FaVenta_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Name = "FaVenta_T_General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaVenta_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSMasUtilidades.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnMasUtilidades As System.Windows.Forms.Button
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ICopiarFactura As System.Windows.Forms.ToolStripMenuItem
End Class
