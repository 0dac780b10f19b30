<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Material_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_T_General))
        Me.btnCopMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnGenerarMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CmBtnHerraMat = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMGenerarMat = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMCopiarMat = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMGenKitVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMFabKitVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMGenPartida = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMMatNSerie = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnHerrMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCopMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGenerarMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CmBtnHerraMat.SuspendLayout()
        CType(Me.BtnHerrMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TlbTabla.Controls.Add(Me.BtnHerrMaterial)
        Me.TlbTabla.Controls.Add(Me.BtnGenerarMaterial)
        Me.TlbTabla.Controls.Add(Me.btnCopMaterial)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Upwards
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnCopMaterial, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnGenerarMaterial, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnHerrMaterial, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnBusqueda, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnActualizar, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnAvisos, 0)
        '
        'btnCopMaterial
        '
        Me.btnCopMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnCopMaterial.Location = New System.Drawing.Point(639, 1)
        Me.btnCopMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCopMaterial.Name = "btnCopMaterial"
        Me.btnCopMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnCopMaterial.Size = New System.Drawing.Size(105, 21)
        Me.btnCopMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCopMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopMaterial.StateCommon.Back.Image = CType(resources.GetObject("btnCopMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnCopMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCopMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.btnCopMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCopMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnCopMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCopMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopMaterial.StateNormal.Back.Image = CType(resources.GetObject("btnCopMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnCopMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCopMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.btnCopMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.btnCopMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCopMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCopMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopMaterial.StatePressed.Back.Image = CType(resources.GetObject("btnCopMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnCopMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCopMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.btnCopMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCopMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.btnCopMaterial.TabIndex = 1000033
        Me.btnCopMaterial.Values.Text = "Copiar Material"
        Me.btnCopMaterial.Visible = False
        '
        'BtnGenerarMaterial
        '
        Me.BtnGenerarMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnGenerarMaterial.Location = New System.Drawing.Point(521, 1)
        Me.BtnGenerarMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnGenerarMaterial.Name = "BtnGenerarMaterial"
        Me.BtnGenerarMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnGenerarMaterial.Size = New System.Drawing.Size(113, 21)
        Me.BtnGenerarMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnGenerarMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnGenerarMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnGenerarMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnGenerarMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnGenerarMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnGenerarMaterial.TabIndex = 1000033
        Me.BtnGenerarMaterial.Values.Text = "Generar Material"
        Me.BtnGenerarMaterial.Visible = False
        '
        'CmBtnHerraMat
        '
        Me.CmBtnHerraMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CmBtnHerraMat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMGenerarMat, Me.TSMCopiarMat, Me.TSMGenKitVenta, Me.TSMFabKitVenta, Me.TSMGenPartida, Me.TSMMatNSerie})
        Me.CmBtnHerraMat.Name = "CmBtnHerraMat"
        Me.CmBtnHerraMat.Size = New System.Drawing.Size(178, 114)
        '
        'TSMGenerarMat
        '
        Me.TSMGenerarMat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSMGenerarMat.Image = CType(resources.GetObject("TSMGenerarMat.Image"), System.Drawing.Image)
        Me.TSMGenerarMat.Name = "TSMGenerarMat"
        Me.TSMGenerarMat.Size = New System.Drawing.Size(177, 22)
        Me.TSMGenerarMat.Text = "Generar Material"
        '
        'TSMCopiarMat
        '
        Me.TSMCopiarMat.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMCopiarMat.Image = CType(resources.GetObject("TSMCopiarMat.Image"), System.Drawing.Image)
        Me.TSMCopiarMat.Name = "TSMCopiarMat"
        Me.TSMCopiarMat.Size = New System.Drawing.Size(177, 22)
        Me.TSMCopiarMat.Text = "Copiar Material"
        '
        'TSMGenKitVenta
        '
        Me.TSMGenKitVenta.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMGenKitVenta.Image = CType(resources.GetObject("TSMGenKitVenta.Image"), System.Drawing.Image)
        Me.TSMGenKitVenta.Name = "TSMGenKitVenta"
        Me.TSMGenKitVenta.Size = New System.Drawing.Size(177, 22)
        Me.TSMGenKitVenta.Text = "Generar Kit de Venta"
        '
        'TSMFabKitVenta
        '
        Me.TSMFabKitVenta.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMFabKitVenta.Image = CType(resources.GetObject("TSMFabKitVenta.Image"), System.Drawing.Image)
        Me.TSMFabKitVenta.Name = "TSMFabKitVenta"
        Me.TSMFabKitVenta.Size = New System.Drawing.Size(177, 22)
        Me.TSMFabKitVenta.Text = "Fabricar Kits de Venta"
        '
        'TSMGenPartida
        '
        Me.TSMGenPartida.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMGenPartida.Image = CType(resources.GetObject("TSMGenPartida.Image"), System.Drawing.Image)
        Me.TSMGenPartida.Name = "TSMGenPartida"
        Me.TSMGenPartida.Size = New System.Drawing.Size(177, 22)
        Me.TSMGenPartida.Text = "Generar Partida"
        '
        'TSMMatNSerie
        '
        Me.TSMMatNSerie.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMMatNSerie.Image = CType(resources.GetObject("TSMMatNSerie.Image"), System.Drawing.Image)
        Me.TSMMatNSerie.Name = "TSMMatNSerie"
        Me.TSMMatNSerie.Size = New System.Drawing.Size(177, 22)
        Me.TSMMatNSerie.Text = "Ver NSeries"
        '
        'BtnHerrMaterial
        '
        Me.BtnHerrMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnHerrMaterial.ContextMenuStrip = Me.CmBtnHerraMat
        Me.BtnHerrMaterial.Location = New System.Drawing.Point(521, 1)
        Me.BtnHerrMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnHerrMaterial.Name = "BtnHerrMaterial"
        Me.BtnHerrMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnHerrMaterial.Size = New System.Drawing.Size(144, 21)
        Me.BtnHerrMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnHerrMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnHerrMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnHerrMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnHerrMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnHerrMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnHerrMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnHerrMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnHerrMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnHerrMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnHerrMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnHerrMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnHerrMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnHerrMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnHerrMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnHerrMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnHerrMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnHerrMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnHerrMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnHerrMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnHerrMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnHerrMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnHerrMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnHerrMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnHerrMaterial.TabIndex = 1000033
        Me.BtnHerrMaterial.Values.Text = "   Herramientas Material"
        '
        'Material_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Name = "Material_T_General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Material_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCopMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnGenerarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmBtnHerraMat.ResumeLayout(False)
        CType(Me.BtnHerrMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents btnCopMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents BtnGenerarMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmBtnHerraMat As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMGenerarMat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMCopiarMat As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents BtnHerrMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TSMGenKitVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMFabKitVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMGenPartida As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMMatNSerie As System.Windows.Forms.ToolStripMenuItem
End Class
