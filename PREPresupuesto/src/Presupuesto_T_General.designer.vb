Namespace PREPresupuesto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Presupuesto_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Presupuesto_T_General))
        Me.CMSMasUtilidades = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ICopiarPresupuesto = New System.Windows.Forms.ToolStripMenuItem
        Me.INuevaVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.IEnviarEmail = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnPresupuesto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSMasUtilidades.SuspendLayout()
        CType(Me.BtnPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TlbTabla.Controls.Add(Me.BtnPresupuesto)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.WindowsXP
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnPresupuesto, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnBusqueda, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnActualizar, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnAvisos, 0)
        '
        'CMSMasUtilidades
        '
        Me.CMSMasUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ICopiarPresupuesto, Me.INuevaVersion, Me.IEnviarEmail})
        Me.CMSMasUtilidades.Name = "CMPresupuesto"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(172, 92)
        '
        'ICopiarPresupuesto
        '
        Me.ICopiarPresupuesto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICopiarPresupuesto.Image = CType(resources.GetObject("ICopiarPresupuesto.Image"), System.Drawing.Image)
        Me.ICopiarPresupuesto.Name = "ICopiarPresupuesto"
        Me.ICopiarPresupuesto.Size = New System.Drawing.Size(171, 22)
        Me.ICopiarPresupuesto.Text = "Copiar Presupuesto"
        '
        'INuevaVersion
        '
        Me.INuevaVersion.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.INuevaVersion.Image = CType(resources.GetObject("INuevaVersion.Image"), System.Drawing.Image)
        Me.INuevaVersion.Name = "INuevaVersion"
        Me.INuevaVersion.Size = New System.Drawing.Size(171, 22)
        Me.INuevaVersion.Text = "Nueva Versión"
        '
        'IEnviarEmail
        '
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(171, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        '
        'BtnPresupuesto
        '
        Me.BtnPresupuesto.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnPresupuesto.ContextMenuStrip = Me.CMSMasUtilidades
        Me.BtnPresupuesto.Location = New System.Drawing.Point(514, 0)
        Me.BtnPresupuesto.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnPresupuesto.Name = "BtnPresupuesto"
        Me.BtnPresupuesto.OverrideDefault.Back.Color1 = System.Drawing.Color.Azure
        Me.BtnPresupuesto.OverrideDefault.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.BtnPresupuesto.OverrideFocus.Back.Color1 = System.Drawing.Color.Azure
        Me.BtnPresupuesto.OverrideFocus.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.BtnPresupuesto.Size = New System.Drawing.Size(88, 24)
        Me.BtnPresupuesto.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnPresupuesto.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnPresupuesto.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.BtnPresupuesto.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.BtnPresupuesto.StateCommon.Back.Image = CType(resources.GetObject("BtnPresupuesto.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.BtnPresupuesto.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnPresupuesto.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnPresupuesto.StateCommon.Content.ShortText.ColorAngle = 0.0!
        Me.BtnPresupuesto.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.BtnPresupuesto.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BtnPresupuesto.StateCommon.Content.ShortText.Hint = ComponentFactory.Krypton.Toolkit.PaletteTextHint.None
        Me.BtnPresupuesto.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnPresupuesto.TabIndex = 34
        Me.BtnPresupuesto.Values.Text = "+ Utilidades"
        '
        'Presupuesto_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Name = "Presupuesto_T_General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Presupuesto_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSMasUtilidades.ResumeLayout(False)
        CType(Me.BtnPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ICopiarPresupuesto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INuevaVersion As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents BtnPresupuesto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
