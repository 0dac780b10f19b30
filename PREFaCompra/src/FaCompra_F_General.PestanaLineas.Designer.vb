Partial Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaCompra_F_General))
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(96, 19)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 3
        Me.BtnBusquedaEspecial.Tag = "material"
        Me.ToolTip1.SetToolTip(Me.BtnBusquedaEspecial, "Buscar Materiales o Conceptos Facturables dependiendo de la opción escogida")
        Me.BtnBusquedaEspecial.Values.Text = ""
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(11, 48)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 4324281
        Me.BtnBuscarProveedor.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor, "Buscar Proveedor")
        Me.BtnBuscarProveedor.Values.Text = ""
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(11, 11)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324297
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar Contador")
        Me.BtnBuscarCfgContador.Values.Text = ""
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(164, 85)
        Me.BtnCnPago.Name = "BtnCnPago"
        Me.BtnCnPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnCnPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnCnPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StateNormal.Back.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCnPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCnPago.StateNormal.Border.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.TabIndex = 4324300
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición de Pago")
        Me.BtnCnPago.Values.Text = ""
        '
        'BtnDiaPago
        '
        Me.BtnDiaPago.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnDiaPago.Location = New System.Drawing.Point(347, 85)
        Me.BtnDiaPago.Name = "BtnDiaPago"
        Me.BtnDiaPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnDiaPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnDiaPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StateNormal.Back.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnDiaPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnDiaPago.StateNormal.Border.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Back.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Back.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.TabIndex = 4324303
        Me.BtnDiaPago.Tag = "tipdiapago"
        Me.ToolTip1.SetToolTip(Me.BtnDiaPago, "Buscar Día de Pago")
        Me.BtnDiaPago.Values.Text = ""
        '
        'CMTHerramientaBuscar
        '
        Me.CMTHerramientaBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTHerramientaBuscar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMTNuevo})
        Me.CMTHerramientaBuscar.Name = "CMTHerramientaBuscar"
        Me.CMTHerramientaBuscar.Size = New System.Drawing.Size(164, 26)
        '
        'CMTNuevo
        '
        Me.CMTNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMTNuevo.Image = CType(resources.GetObject("CMTNuevo.Image"), System.Drawing.Image)
        Me.CMTNuevo.Name = "CMTNuevo"
        Me.CMTNuevo.Size = New System.Drawing.Size(163, 22)
        Me.CMTNuevo.Text = "Configurar Lista"
        '
        'BtnAsignarProyecto
        '
        Me.BtnAsignarProyecto.Location = New System.Drawing.Point(487, 167)
        Me.BtnAsignarProyecto.Name = "BtnAsignarProyecto"
        Me.BtnAsignarProyecto.Size = New System.Drawing.Size(26, 24)
        Me.BtnAsignarProyecto.StateCommon.Back.Image = CType(resources.GetObject("BtnAsignarProyecto.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnAsignarProyecto.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAsignarProyecto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAsignarProyecto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnAsignarProyecto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAsignarProyecto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAsignarProyecto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAsignarProyecto.TabIndex = 14
        Me.BtnAsignarProyecto.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnAsignarProyecto, "Asignar Proyecto")
        Me.BtnAsignarProyecto.Values.Text = ""
        '
        'BtnFactor
        '
        Me.BtnFactor.Location = New System.Drawing.Point(522, 41)
        Me.BtnFactor.Name = "BtnFactor"
        Me.BtnFactor.Size = New System.Drawing.Size(46, 24)
        Me.BtnFactor.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnFactor.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnFactor.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFactor.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnFactor.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.BtnFactor, "Visualizamos el factor entre las unidades interna y de venta")
        Me.BtnFactor.Values.Text = "Factor"
        '
        'BtnVerContador
        '
        Me.BtnVerContador.Location = New System.Drawing.Point(102, 0)
        Me.BtnVerContador.Name = "BtnVerContador"
        Me.BtnVerContador.OverrideDefault.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideDefault.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.OverrideFocus.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideFocus.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.Size = New System.Drawing.Size(12, 12)
        Me.BtnVerContador.StateCommon.Back.Color1 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.StateCommon.Back.Color2 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.TabIndex = 4324357
        Me.BtnVerContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnVerContador, "Buscar Un Nuevo Contador")
        Me.BtnVerContador.Values.Text = ""
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(154, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "facompraseguimiento"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "-1"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.BtnFactor)
        Me.UiTabPage2.Controls.Add(Me.LabelEx91)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_21)
        Me.UiTabPage2.Controls.Add(Me.LabelEx68)
        Me.UiTabPage2.Controls.Add(Me.LabelEx66)
        Me.UiTabPage2.Controls.Add(Me.cmbfacompralin_19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx82)
        Me.UiTabPage2.Controls.Add(Me.Talla_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx83)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_20)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarTalla)
        Me.UiTabPage2.Controls.Add(Me.LabelEx32)
        Me.UiTabPage2.Controls.Add(Me.cmbfacompralin_11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx65)
        Me.UiTabPage2.Controls.Add(Me.BtnAsignarProyecto)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx53)
        Me.UiTabPage2.Controls.Add(Me.LabelEx47)
        Me.UiTabPage2.Controls.Add(Me.LabelEx48)
        Me.UiTabPage2.Controls.Add(Me.LabelEx50)
        Me.UiTabPage2.Controls.Add(Me.LabelEx51)
        Me.UiTabPage2.Controls.Add(Me.LabelEx49)
        Me.UiTabPage2.Controls.Add(Me.LabelEx52)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_17)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_18)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_5)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_7)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_13)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_8)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_6)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_10)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_9)
        Me.UiTabPage2.Controls.Add(Me.LabelEx22)
        Me.UiTabPage2.Controls.Add(Me.cmbfacompralin_16)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarAlCompra)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_15)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_4)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_12)
        Me.UiTabPage2.Controls.Add(Me.LabelEx14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx20)
        Me.UiTabPage2.Controls.Add(Me.LabelEx21)
        Me.UiTabPage2.Controls.Add(Me.LabelEx30)
        Me.UiTabPage2.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage2.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage2.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage2.Controls.Add(Me.LabelEx33)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx34)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx36)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_1)
        Me.UiTabPage2.Controls.Add(Me.txtfacompralin_0)
        Me.UiTabPage2.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage2.Controls.Add(Me.GBFactor)
        Me.UiTabPage2.Key = "facompralin"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "170"
        Me.UiTabPage2.Text = "Líneas"
        '
        'LabelEx91
        '
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(691, 34)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx91.TabIndex = 4324368
        Me.LabelEx91.Text = "U"
        Me.LabelEx91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx91.Visible = False
        '
        'txtfacompralin_21
        '
        Me.txtfacompralin_21.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_21.CbBuscarEntidad = Nothing
        Me.txtfacompralin_21.CbBuscarPosicion = 0
        Me.txtfacompralin_21.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_21.CbEsRequerido = False
        Me.txtfacompralin_21.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtfacompralin_21.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfacompralin_21.CbUserValues = Nothing
        Me.txtfacompralin_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_21.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_21.Location = New System.Drawing.Point(607, 31)
        Me.txtfacompralin_21.MaxLength = 50
        Me.txtfacompralin_21.Name = "txtfacompralin_21"
        Me.txtfacompralin_21.Size = New System.Drawing.Size(81, 20)
        Me.txtfacompralin_21.TabIndex = 5
        Me.txtfacompralin_21.Tag = "21"
        Me.txtfacompralin_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx68
        '
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(520, 35)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx68.TabIndex = 4324367
        Me.LabelEx68.Text = "C.P.I.:"
        Me.LabelEx68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx66
        '
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(524, 15)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx66.TabIndex = 4324365
        Me.LabelEx66.Text = "Cantidad:"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbfacompralin_19
        '
        Me.cmbfacompralin_19.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfacompralin_19.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfacompralin_19.BackColor = System.Drawing.Color.White
        Me.cmbfacompralin_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfacompralin_19.CbBuscarEntidad = "tipcolor"
        Me.cmbfacompralin_19.CbBuscarPosicion = 0
        Me.cmbfacompralin_19.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbfacompralin_19.ContextMenuStrip = Me.CMCombo
        Me.cmbfacompralin_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfacompralin_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfacompralin_19.ForeColor = System.Drawing.Color.Black
        Me.cmbfacompralin_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfacompralin_19.FormattingEnabled = True
        Me.cmbfacompralin_19.Location = New System.Drawing.Point(368, 108)
        Me.cmbfacompralin_19.Name = "cmbfacompralin_19"
        Me.cmbfacompralin_19.Size = New System.Drawing.Size(145, 21)
        Me.cmbfacompralin_19.TabIndex = 11
        Me.cmbfacompralin_19.Tag = "19"
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx82.Location = New System.Drawing.Point(332, 111)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx82.TabIndex = 4324354
        Me.LabelEx82.Text = "Tono"
        '
        'Talla_3
        '
        Me.Talla_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Talla_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Talla_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Talla_3.CbBuscarEntidad = "mtrtalla"
        Me.Talla_3.CbBuscarPosicion = 3
        Me.Talla_3.CbDecimals = CType(2, Byte)
        Me.Talla_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Talla_3.CbEsRequerido = False
        Me.Talla_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.Talla_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.Talla_3.CbUserValues = Nothing
        Me.Talla_3.ContextMenuStrip = Me.CMTalla
        Me.Talla_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Talla_3.ForeColor = System.Drawing.Color.Red
        Me.Talla_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.Talla_3.Location = New System.Drawing.Point(395, 133)
        Me.Talla_3.Name = "Talla_3"
        Me.Talla_3.ReadOnly = True
        Me.Talla_3.Size = New System.Drawing.Size(118, 20)
        Me.Talla_3.TabIndex = 4324353
        Me.Talla_3.Tag = "26"
        '
        'CMTalla
        '
        Me.CMTalla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTalla.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddCalibreItem})
        Me.CMTalla.Name = "CMTalla"
        Me.CMTalla.Size = New System.Drawing.Size(177, 26)
        '
        'AddCalibreItem
        '
        Me.AddCalibreItem.Image = CType(resources.GetObject("AddCalibreItem.Image"), System.Drawing.Image)
        Me.AddCalibreItem.Name = "AddCalibreItem"
        Me.AddCalibreItem.Size = New System.Drawing.Size(176, 22)
        Me.AddCalibreItem.Text = "Añadir Calibre / Talla"
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(323, 136)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx83.TabIndex = 4324355
        Me.LabelEx83.Text = "Calibre"
        '
        'txtfacompralin_20
        '
        Me.txtfacompralin_20.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_20.CbBuscarEntidad = "mtrtalla"
        Me.txtfacompralin_20.CbBuscarPosicion = 0
        Me.txtfacompralin_20.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_20.CbEsRequerido = False
        Me.txtfacompralin_20.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtfacompralin_20.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfacompralin_20.CbUserValues = Nothing
        Me.txtfacompralin_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_20.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_20.Location = New System.Drawing.Point(403, 133)
        Me.txtfacompralin_20.Name = "txtfacompralin_20"
        Me.txtfacompralin_20.Size = New System.Drawing.Size(25, 20)
        Me.txtfacompralin_20.TabIndex = 4324357
        Me.txtfacompralin_20.Tag = "20"
        Me.txtfacompralin_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnBuscarTalla
        '
        Me.BtnBuscarTalla.Location = New System.Drawing.Point(368, 132)
        Me.BtnBuscarTalla.Name = "BtnBuscarTalla"
        Me.BtnBuscarTalla.Size = New System.Drawing.Size(26, 22)
        Me.BtnBuscarTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarTalla.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.TabIndex = 12
        Me.BtnBuscarTalla.Values.Text = ""
        '
        'LabelEx32
        '
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(689, 146)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx32.TabIndex = 74783
        Me.LabelEx32.Text = "€"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbfacompralin_11
        '
        Me.cmbfacompralin_11.BackColor = System.Drawing.Color.White
        Me.cmbfacompralin_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfacompralin_11.CbBuscarEntidad = "tipiva"
        Me.cmbfacompralin_11.CbBuscarPosicion = 0
        Me.cmbfacompralin_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbfacompralin_11.ContextMenuStrip = Me.CMCombo
        Me.cmbfacompralin_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfacompralin_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfacompralin_11.ForeColor = System.Drawing.Color.Black
        Me.cmbfacompralin_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfacompralin_11.FormattingEnabled = True
        Me.cmbfacompralin_11.Location = New System.Drawing.Point(546, 143)
        Me.cmbfacompralin_11.Name = "cmbfacompralin_11"
        Me.cmbfacompralin_11.Size = New System.Drawing.Size(56, 21)
        Me.cmbfacompralin_11.TabIndex = 10
        Me.cmbfacompralin_11.Tag = "11"
        '
        'LabelEx65
        '
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(519, 147)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(70, 18)
        Me.LabelEx65.TabIndex = 10293
        Me.LabelEx65.Text = "Iva"
        '
        'txtfacompralin_14
        '
        Me.txtfacompralin_14.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_14.CbBuscarEntidad = Nothing
        Me.txtfacompralin_14.CbBuscarPosicion = 0
        Me.txtfacompralin_14.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_14.CbEsRequerido = False
        Me.txtfacompralin_14.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtfacompralin_14.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfacompralin_14.CbUserValues = Nothing
        Me.txtfacompralin_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_14.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_14.Location = New System.Drawing.Point(9, 108)
        Me.txtfacompralin_14.Multiline = True
        Me.txtfacompralin_14.Name = "txtfacompralin_14"
        Me.txtfacompralin_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtfacompralin_14.Size = New System.Drawing.Size(313, 41)
        Me.txtfacompralin_14.TabIndex = 13
        Me.txtfacompralin_14.Tag = "14"
        '
        'LabelEx53
        '
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(691, 56)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx53.TabIndex = 74784
        Me.LabelEx53.Text = "U"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx53.Visible = False
        '
        'LabelEx47
        '
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(689, 125)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx47.TabIndex = 74783
        Me.LabelEx47.Text = "€"
        Me.LabelEx47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx48
        '
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(689, 171)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx48.TabIndex = 74782
        Me.LabelEx48.Text = "€"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx50
        '
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(689, 79)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx50.TabIndex = 74781
        Me.LabelEx50.Text = "€"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx51
        '
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(689, 103)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx51.TabIndex = 74780
        Me.LabelEx51.Text = "€"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(12, 153)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx49.TabIndex = 74778
        Me.LabelEx49.Text = "Seguimiento Precio"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(207, 132)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74777
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtfacompralin_17
        '
        Me.txtfacompralin_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_17.CbBuscarEntidad = Nothing
        Me.txtfacompralin_17.CbBuscarPosicion = 0
        Me.txtfacompralin_17.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_17.CbEsRequerido = False
        Me.txtfacompralin_17.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtfacompralin_17.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompralin_17.CbUserValues = Nothing
        Me.txtfacompralin_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_17.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_17.Location = New System.Drawing.Point(249, 126)
        Me.txtfacompralin_17.MaxLength = 50
        Me.txtfacompralin_17.Name = "txtfacompralin_17"
        Me.txtfacompralin_17.ReadOnly = True
        Me.txtfacompralin_17.Size = New System.Drawing.Size(46, 20)
        Me.txtfacompralin_17.TabIndex = 74776
        Me.txtfacompralin_17.Tag = "17"
        '
        'txtfacompralin_18
        '
        Me.txtfacompralin_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_18.CbBuscarEntidad = Nothing
        Me.txtfacompralin_18.CbBuscarPosicion = 0
        Me.txtfacompralin_18.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_18.CbEsRequerido = False
        Me.txtfacompralin_18.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtfacompralin_18.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompralin_18.CbUserValues = Nothing
        Me.txtfacompralin_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_18.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_18.ForeColorDisabled = System.Drawing.Color.Red
    End Sub

End Class
