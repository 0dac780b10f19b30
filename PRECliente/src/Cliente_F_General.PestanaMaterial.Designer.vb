Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cliente_F_General))
        '
        'BtnBuscarMaterial
        '
        Me.BtnBuscarMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.TabIndex = 10198
        Me.BtnBuscarMaterial.Tag = "MatCli"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarMaterial, "Buscar Material")
        Me.BtnBuscarMaterial.Values.Text = ""
        '
        'BtnBuscarCntFacturable
        '
        Me.BtnBuscarCntFacturable.Location = New System.Drawing.Point(115, 29)
        Me.BtnBuscarCntFacturable.Name = "BtnBuscarCntFacturable"
        Me.BtnBuscarCntFacturable.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCntFacturable.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCntFacturable.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCntFacturable.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCntFacturable.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCntFacturable.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCntFacturable.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCntFacturable.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCntFacturable.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCntFacturable.TabIndex = 423451
        Me.BtnBuscarCntFacturable.Tag = "CntCli"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCntFacturable, "Buscar Conceptos Facturables")
        Me.BtnBuscarCntFacturable.Values.Text = ""
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(371, 132)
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
        Me.BtnBuscarProveedor.TabIndex = 10312
        Me.BtnBuscarProveedor.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor, "Buscar Proveedor")
        Me.BtnBuscarProveedor.Values.Text = ""
        Me.BtnBuscarProveedor.Visible = False
        '
        'BtnBuscarIdiomaFactura
        '
        Me.BtnBuscarIdiomaFactura.Location = New System.Drawing.Point(406, 37)
        Me.BtnBuscarIdiomaFactura.Name = "BtnBuscarIdiomaFactura"
        Me.BtnBuscarIdiomaFactura.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarIdiomaFactura.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaFactura.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarIdiomaFactura.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaFactura.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarIdiomaFactura.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaFactura.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaFactura.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaFactura.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaFactura.TabIndex = 10203
        Me.BtnBuscarIdiomaFactura.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarIdiomaFactura, "Buscar Idioma Factura")
        Me.BtnBuscarIdiomaFactura.Values.Text = ""
        '
        'BtnBuscarIdiomaAlbaran
        '
        Me.BtnBuscarIdiomaAlbaran.Location = New System.Drawing.Point(406, 75)
        Me.BtnBuscarIdiomaAlbaran.Name = "BtnBuscarIdiomaAlbaran"
        Me.BtnBuscarIdiomaAlbaran.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarIdiomaAlbaran.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaAlbaran.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaAlbaran.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaAlbaran.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaAlbaran.TabIndex = 10199
        Me.BtnBuscarIdiomaAlbaran.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarIdiomaAlbaran, "Buscar Idioma de Albarán")
        Me.BtnBuscarIdiomaAlbaran.Values.Text = ""
        '
        'BtnBuscarIdiomaPedido
        '
        Me.BtnBuscarIdiomaPedido.Location = New System.Drawing.Point(12, 75)
        Me.BtnBuscarIdiomaPedido.Name = "BtnBuscarIdiomaPedido"
        Me.BtnBuscarIdiomaPedido.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarIdiomaPedido.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPedido.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarIdiomaPedido.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPedido.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarIdiomaPedido.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPedido.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPedido.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaPedido.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPedido.TabIndex = 10195
        Me.BtnBuscarIdiomaPedido.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarIdiomaPedido, "Buscar Idioma del Pedido")
        Me.BtnBuscarIdiomaPedido.Values.Text = ""
        '
        'BtnBuscarIdiomaPresupuesto
        '
        Me.BtnBuscarIdiomaPresupuesto.Location = New System.Drawing.Point(13, 39)
        Me.BtnBuscarIdiomaPresupuesto.Name = "BtnBuscarIdiomaPresupuesto"
        Me.BtnBuscarIdiomaPresupuesto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarIdiomaPresupuesto.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPresupuesto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarIdiomaPresupuesto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarIdiomaPresupuesto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarIdiomaPresupuesto.TabIndex = 10207
        Me.BtnBuscarIdiomaPresupuesto.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarIdiomaPresupuesto, "Buscar Idioma Presupuesto")
        Me.BtnBuscarIdiomaPresupuesto.Values.Text = ""
        '
        'text_3
        '
        Me.text_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipcliente"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.String
        Me.text_3.ContextMenuStrip = Me.CMCombo
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(679, 17)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(210, 21)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
        '
        'UiTabPage13
        '
        Me.UiTabPage13.Key = "cliencsatis"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage13.TabIndex = 18
        Me.UiTabPage13.Tag = "-1"
        '
        'UiTabPage14
        '
        Me.UiTabPage14.Key = "cliagendacomericial"
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage14.TabIndex = 19
        Me.UiTabPage14.Tag = "-1"
        '
        'UiTabPage15
        '
        Me.UiTabPage15.Key = "clitarifaemitida"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage15.TabIndex = 20
        Me.UiTabPage15.Tag = "-1"
        '
        'UiTabPage16
        '
        Me.UiTabPage16.Key = "clipedidodemitido"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "-1"
        '
        'UiTabPage17
        '
        Me.UiTabPage17.Controls.Add(Me.material_1)
        Me.UiTabPage17.Controls.Add(Me.proveedor_1)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_10)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_13)
        Me.UiTabPage17.Controls.Add(Me.LabelEx44)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_8)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_12)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_11)
        Me.UiTabPage17.Controls.Add(Me.GroupBox1)
        Me.UiTabPage17.Controls.Add(Me.BtnBuscarProveedor)
        Me.UiTabPage17.Controls.Add(Me.lbldescsigno)
        Me.UiTabPage17.Controls.Add(Me.lbldesc)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_9)
        Me.UiTabPage17.Controls.Add(Me.lblProveedor)
        Me.UiTabPage17.Controls.Add(Me.LabelEx17)
        Me.UiTabPage17.Controls.Add(Me.LabelEx26)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_5)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_7)
        Me.UiTabPage17.Controls.Add(Me.LabelEx22)
        Me.UiTabPage17.Controls.Add(Me.LabelEx96)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_2)
        Me.UiTabPage17.Controls.Add(Me.BtnBuscarMaterial)
        Me.UiTabPage17.Controls.Add(Me.LabelEx93)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_4)
        Me.UiTabPage17.Controls.Add(Me.LabelEx95)
        Me.UiTabPage17.Controls.Add(Me.LabelEx91)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_6)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_3)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_1)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_0)
        Me.UiTabPage17.Key = "rlmatcli"
        Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage17.Name = "UiTabPage17"
        Me.UiTabPage17.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage17.TabIndex = 22
        Me.UiTabPage17.Tag = "300"
        Me.UiTabPage17.Text = "Material"
        '
        'material_1
        '
        Me.material_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.material_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.material_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.material_1.CbBuscarEntidad = "MatCli"
        Me.material_1.CbBuscarPosicion = 2
        Me.material_1.CbDecimals = CType(2, Byte)
        Me.material_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.material_1.CbEsRequerido = False
        Me.material_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.material_1.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.material_1.CbUserValues = Nothing
        Me.material_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.material_1.ForeColor = System.Drawing.Color.Red
        Me.material_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.material_1.Location = New System.Drawing.Point(49, 56)
        Me.material_1.Name = "material_1"
        Me.material_1.ReadOnly = True
        Me.material_1.Size = New System.Drawing.Size(416, 20)
        Me.material_1.TabIndex = 10323
        Me.material_1.Tag = "14"
        '
        'proveedor_1
        '
        Me.proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_1.CbBuscarEntidad = "RLMatPro"
        Me.proveedor_1.CbBuscarPosicion = 2
        Me.proveedor_1.CbDecimals = CType(2, Byte)
        Me.proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_1.CbEsRequerido = False
        Me.proveedor_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.proveedor_1.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.proveedor_1.CbUserValues = Nothing
        Me.proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_1.Location = New System.Drawing.Point(401, 132)
        Me.proveedor_1.Name = "proveedor_1"
        Me.proveedor_1.ReadOnly = True
        Me.proveedor_1.Size = New System.Drawing.Size(285, 20)
        Me.proveedor_1.TabIndex = 10315
        Me.proveedor_1.Tag = "15"
        Me.proveedor_1.Visible = False
        '
        'txtrlmatcli_10
        '
        Me.txtrlmatcli_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_10.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_10.CbBuscarPosicion = 0
        Me.txtrlmatcli_10.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_10.CbEsRequerido = False
        Me.txtrlmatcli_10.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtrlmatcli_10.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtrlmatcli_10.CbUserValues = Nothing
        Me.txtrlmatcli_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_10.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_10.Location = New System.Drawing.Point(492, 132)
        Me.txtrlmatcli_10.Name = "txtrlmatcli_10"
        Me.txtrlmatcli_10.ReadOnly = True
        Me.txtrlmatcli_10.Size = New System.Drawing.Size(19, 20)
        Me.txtrlmatcli_10.TabIndex = 10318
        Me.txtrlmatcli_10.Tag = "10"
        Me.txtrlmatcli_10.Text = "RBTNGENERICO"
        Me.txtrlmatcli_10.Visible = False
        '
        'txtrlmatcli_13
        '
        Me.txtrlmatcli_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_13.CbBuscarEntidad = "RLMatPro"
        Me.txtrlmatcli_13.CbBuscarPosicion = 4
        Me.txtrlmatcli_13.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_13.CbEsRequerido = False
        Me.txtrlmatcli_13.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtrlmatcli_13.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtrlmatcli_13.CbUserValues = Nothing
        Me.txtrlmatcli_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_13.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_13.Location = New System.Drawing.Point(718, 132)
        Me.txtrlmatcli_13.MaxLength = 5
        Me.txtrlmatcli_13.Name = "txtrlmatcli_13"
        Me.txtrlmatcli_13.ReadOnly = True
        Me.txtrlmatcli_13.Size = New System.Drawing.Size(59, 20)
        Me.txtrlmatcli_13.TabIndex = 10310
        Me.txtrlmatcli_13.Tag = "13"
        Me.txtrlmatcli_13.Text = "0"
        Me.txtrlmatcli_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtrlmatcli_13.Visible = False
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(6, 14)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(131, 13)
        Me.LabelEx44.TabIndex = 10322
        Me.LabelEx44.Text = "Última Actualización : "
        '
        'txtrlmatcli_8
        '
        Me.txtrlmatcli_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtrlmatcli_8.Location = New System.Drawing.Point(138, 10)
        Me.txtrlmatcli_8.Name = "txtrlmatcli_8"
        Me.txtrlmatcli_8.Size = New System.Drawing.Size(96, 20)
        Me.txtrlmatcli_8.TabIndex = 0
        Me.txtrlmatcli_8.Tag = "8"
        '
        'txtrlmatcli_12
        '
        Me.txtrlmatcli_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_12.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_12.CbBuscarPosicion = 0
        Me.txtrlmatcli_12.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_12.CbEsRequerido = False
        Me.txtrlmatcli_12.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtrlmatcli_12.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtrlmatcli_12.CbUserValues = Nothing
        Me.txtrlmatcli_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_12.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_12.Location = New System.Drawing.Point(537, 132)
        Me.txtrlmatcli_12.Name = "txtrlmatcli_12"
        Me.txtrlmatcli_12.ReadOnly = True
        Me.txtrlmatcli_12.Size = New System.Drawing.Size(19, 20)
        Me.txtrlmatcli_12.TabIndex = 10320
        Me.txtrlmatcli_12.Tag = "12"
        Me.txtrlmatcli_12.Visible = False
        '
        'txtrlmatcli_11
        '
        Me.txtrlmatcli_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_11.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_11.CbBuscarPosicion = 0
        Me.txtrlmatcli_11.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_11.CbEsRequerido = False
        Me.txtrlmatcli_11.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtrlmatcli_11.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtrlmatcli_11.CbUserValues = Nothing
        Me.txtrlmatcli_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_11.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_11.Location = New System.Drawing.Point(517, 132)
        Me.txtrlmatcli_11.Name = "txtrlmatcli_11"
        Me.txtrlmatcli_11.ReadOnly = True
        Me.txtrlmatcli_11.Size = New System.Drawing.Size(19, 20)
        Me.txtrlmatcli_11.TabIndex = 10319
        Me.txtrlmatcli_11.Tag = "11"
        Me.txtrlmatcli_11.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtTotalVenta)
        Me.GroupBox1.Controls.Add(Me.txtPrecioVenta)
        Me.GroupBox1.Controls.Add(Me.txtTotalGenerico)
        Me.GroupBox1.Controls.Add(Me.txtPrecioGenerico)
        Me.GroupBox1.Controls.Add(Me.txtTotalProveedor)
        Me.GroupBox1.Controls.Add(Me.txtPrecioProveedor)
        Me.GroupBox1.Controls.Add(Me.RbtnVenta)
        Me.GroupBox1.Controls.Add(Me.RbtnProveedor)
        Me.GroupBox1.Controls.Add(Me.LabelEx43)
        Me.GroupBox1.Controls.Add(Me.LabelEx55)
        Me.GroupBox1.Controls.Add(Me.tIncProveedor)
        Me.GroupBox1.Controls.Add(Me.tIncVenta)
        Me.GroupBox1.Controls.Add(Me.RbtnGenerico)
        Me.GroupBox1.Controls.Add(Me.tIncGenerico)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 91)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 87)
        Me.GroupBox1.TabIndex = 10316
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo                          Precio"
        '
        'txtTotalVenta
        '
        Me.txtTotalVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalVenta.CbBuscarEntidad = "Proveedor"
        Me.txtTotalVenta.CbBuscarPosicion = 2
        Me.txtTotalVenta.CbDecimals = CType(2, Byte)
        Me.txtTotalVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalVenta.CbEsRequerido = False
        Me.txtTotalVenta.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtTotalVenta.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtTotalVenta.CbUserValues = Nothing
        Me.txtTotalVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVenta.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVenta.Location = New System.Drawing.Point(280, 61)
        Me.txtTotalVenta.MaxLength = 8
        Me.txtTotalVenta.Name = "txtTotalVenta"
        Me.txtTotalVenta.ReadOnly = True
        Me.txtTotalVenta.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalVenta.TabIndex = 10311
        Me.txtTotalVenta.Tag = "3"
        Me.txtTotalVenta.Text = "0"
        Me.txtTotalVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalVenta.Visible = False
        '
        'txtPrecioVenta
        '
        Me.txtPrecioVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioVenta.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioVenta.CbBuscarPosicion = 2
        Me.txtPrecioVenta.CbDecimals = CType(2, Byte)
        Me.txtPrecioVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioVenta.CbEsRequerido = False
        Me.txtPrecioVenta.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtPrecioVenta.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtPrecioVenta.CbUserValues = Nothing
        Me.txtPrecioVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioVenta.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioVenta.Location = New System.Drawing.Point(107, 61)
        Me.txtPrecioVenta.MaxLength = 8
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.ReadOnly = True
        Me.txtPrecioVenta.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioVenta.TabIndex = 10311
        Me.txtPrecioVenta.Tag = "3"
        Me.txtPrecioVenta.Text = "0"
        Me.txtPrecioVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioVenta.Visible = False
        '
        'txtTotalGenerico
        '
        Me.txtTotalGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalGenerico.CbBuscarEntidad = "Proveedor"
        Me.txtTotalGenerico.CbBuscarPosicion = 2
        Me.txtTotalGenerico.CbDecimals = CType(2, Byte)
        Me.txtTotalGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalGenerico.CbEsRequerido = False
        Me.txtTotalGenerico.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtTotalGenerico.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtTotalGenerico.CbUserValues = Nothing
        Me.txtTotalGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtTotalGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalGenerico.Location = New System.Drawing.Point(280, 15)
        Me.txtTotalGenerico.MaxLength = 8
        Me.txtTotalGenerico.Name = "txtTotalGenerico"
        Me.txtTotalGenerico.ReadOnly = True
        Me.txtTotalGenerico.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalGenerico.TabIndex = 10309
        Me.txtTotalGenerico.Tag = "1"
        Me.txtTotalGenerico.Text = "0"
        Me.txtTotalGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecioGenerico
        '
        Me.txtPrecioGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioGenerico.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioGenerico.CbBuscarPosicion = 2
        Me.txtPrecioGenerico.CbDecimals = CType(2, Byte)
        Me.txtPrecioGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioGenerico.CbEsRequerido = False
        Me.txtPrecioGenerico.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtPrecioGenerico.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtPrecioGenerico.CbUserValues = Nothing
        Me.txtPrecioGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioGenerico.Location = New System.Drawing.Point(107, 15)
        Me.txtPrecioGenerico.MaxLength = 8
        Me.txtPrecioGenerico.Name = "txtPrecioGenerico"
        Me.txtPrecioGenerico.ReadOnly = True
        Me.txtPrecioGenerico.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioGenerico.TabIndex = 10309
        Me.txtPrecioGenerico.Tag = "1"
        Me.txtPrecioGenerico.Text = "0"
        Me.txtPrecioGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalProveedor
        '
        Me.txtTotalProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalProveedor.CbBuscarEntidad = "RLMatPro"
        Me.txtTotalProveedor.CbBuscarPosicion = 4
        Me.txtTotalProveedor.CbDecimals = CType(2, Byte)
        Me.txtTotalProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalProveedor.CbEsRequerido = False
        Me.txtTotalProveedor.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtTotalProveedor.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtTotalProveedor.CbUserValues = Nothing
        Me.txtTotalProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtTotalProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalProveedor.Location = New System.Drawing.Point(280, 38)
        Me.txtTotalProveedor.MaxLength = 8
        Me.txtTotalProveedor.Name = "txtTotalProveedor"
        Me.txtTotalProveedor.ReadOnly = True
        Me.txtTotalProveedor.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalProveedor.TabIndex = 10310
        Me.txtTotalProveedor.Tag = "2"
        Me.txtTotalProveedor.Text = "0"
        Me.txtTotalProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalProveedor.Visible = False
        '
        'txtPrecioProveedor
        '
        Me.txtPrecioProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioProveedor.CbBuscarEntidad = "RLMatPro"
        Me.txtPrecioProveedor.CbBuscarPosicion = 4
        Me.txtPrecioProveedor.CbDecimals = CType(2, Byte)
        Me.txtPrecioProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioProveedor.CbEsRequerido = False
        Me.txtPrecioProveedor.CbFormat = CLPTextBox.tbFormats.Numero_con_decimales
        Me.txtPrecioProveedor.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtPrecioProveedor.CbUserValues = Nothing
        Me.txtPrecioProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioProveedor.Location = New System.Drawing.Point(107, 38)
        Me.txtPrecioProveedor.MaxLength = 8
        Me.txtPrecioProveedor.Name = "txtPrecioProveedor"
        Me.txtPrecioProveedor.ReadOnly = True
        Me.txtPrecioProveedor.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioProveedor.TabIndex = 10310
        Me.txtPrecioProveedor.Tag = "2"
        Me.txtPrecioProveedor.Text = "0"
        Me.txtPrecioProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioProveedor.Visible = False
        '
        'RbtnVenta
        '
        Me.RbtnVenta.AutoSize = True
        Me.RbtnVenta.Location = New System.Drawing.Point(8, 62)
        Me.RbtnVenta.Name = "RbtnVenta"
        Me.RbtnVenta.Size = New System.Drawing.Size(14, 13)
        Me.RbtnVenta.TabIndex = 4
    End Sub

End Class
