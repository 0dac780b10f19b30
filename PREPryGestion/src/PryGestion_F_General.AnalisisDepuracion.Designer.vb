Partial Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PryGestion_F_General))
        '
        'txtrlpryper_1
        '
        Me.txtrlpryper_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpryper_1.CbBuscarEntidad = Nothing
        Me.txtrlpryper_1.CbBuscarPosicion = 0
        Me.txtrlpryper_1.CbDecimals = CType(2, Byte)
        Me.txtrlpryper_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpryper_1.CbEsRequerido = False
        Me.txtrlpryper_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlpryper_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpryper_1.CbUserValues = Nothing
        Me.txtrlpryper_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpryper_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlpryper_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpryper_1.Location = New System.Drawing.Point(125, 46)
        Me.txtrlpryper_1.Name = "txtrlpryper_1"
        Me.txtrlpryper_1.ReadOnly = True
        Me.txtrlpryper_1.Size = New System.Drawing.Size(26, 20)
        Me.txtrlpryper_1.TabIndex = 10246
        Me.txtrlpryper_1.Tag = "1"
        '
        'txtrlpryper_2
        '
        Me.txtrlpryper_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpryper_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpryper_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpryper_2.CbBuscarEntidad = "Personal"
        Me.txtrlpryper_2.CbBuscarPosicion = 0
        Me.txtrlpryper_2.CbDecimals = CType(2, Byte)
        Me.txtrlpryper_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpryper_2.CbEsRequerido = False
        Me.txtrlpryper_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlpryper_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpryper_2.CbUserValues = Nothing
        Me.txtrlpryper_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpryper_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlpryper_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpryper_2.Location = New System.Drawing.Point(169, 46)
        Me.txtrlpryper_2.Name = "txtrlpryper_2"
        Me.txtrlpryper_2.ReadOnly = True
        Me.txtrlpryper_2.Size = New System.Drawing.Size(26, 20)
        Me.txtrlpryper_2.TabIndex = 10245
        Me.txtrlpryper_2.Tag = "2"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(58, 28)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx22.TabIndex = 10243
        Me.LabelEx22.Text = "Nombre Personal"
        '
        'UiTabPage13
        '
        Me.UiTabPage13.Controls.Add(Me.proveedor_1)
        Me.UiTabPage13.Controls.Add(Me.proveedor_2)
        Me.UiTabPage13.Controls.Add(Me.txtrlprypro_0)
        Me.UiTabPage13.Controls.Add(Me.txtrlprypro_1)
        Me.UiTabPage13.Controls.Add(Me.txtrlprypro_2)
        Me.UiTabPage13.Controls.Add(Me.BtnBuscarProveedor)
        Me.UiTabPage13.Controls.Add(Me.LabelEx54)
        Me.UiTabPage13.Key = "rlprypro"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage13.TabIndex = 18
        Me.UiTabPage13.Tag = "400"
        Me.UiTabPage13.Text = "Proveedor"
        '
        'proveedor_1
        '
        Me.proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_1.CbBuscarEntidad = "Proveedor"
        Me.proveedor_1.CbBuscarPosicion = 1
        Me.proveedor_1.CbDecimals = CType(2, Byte)
        Me.proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_1.CbEsRequerido = False
        Me.proveedor_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.proveedor_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor_1.CbUserValues = Nothing
        Me.proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_1.Location = New System.Drawing.Point(72, 46)
        Me.proveedor_1.Name = "proveedor_1"
        Me.proveedor_1.ReadOnly = True
        Me.proveedor_1.Size = New System.Drawing.Size(379, 20)
        Me.proveedor_1.TabIndex = 10242
        Me.proveedor_1.Tag = "3"
        '
        'proveedor_2
        '
        Me.proveedor_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_2.CbBuscarEntidad = "Proveedor"
        Me.proveedor_2.CbBuscarPosicion = 2
        Me.proveedor_2.CbDecimals = CType(2, Byte)
        Me.proveedor_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_2.CbEsRequerido = False
        Me.proveedor_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.proveedor_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor_2.CbUserValues = Nothing
        Me.proveedor_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_2.ForeColor = System.Drawing.Color.Red
        Me.proveedor_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_2.Location = New System.Drawing.Point(98, 46)
        Me.proveedor_2.Name = "proveedor_2"
        Me.proveedor_2.ReadOnly = True
        Me.proveedor_2.Size = New System.Drawing.Size(136, 20)
        Me.proveedor_2.TabIndex = 10242
        Me.proveedor_2.Tag = "4"
        '
        'txtrlprypro_0
        '
        Me.txtrlprypro_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprypro_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprypro_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlprypro_0.CbBuscarEntidad = Nothing
        Me.txtrlprypro_0.CbBuscarPosicion = 0
        Me.txtrlprypro_0.CbDecimals = CType(2, Byte)
        Me.txtrlprypro_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlprypro_0.CbEsRequerido = False
        Me.txtrlprypro_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlprypro_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlprypro_0.CbUserValues = Nothing
        Me.txtrlprypro_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlprypro_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlprypro_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlprypro_0.Location = New System.Drawing.Point(91, 46)
        Me.txtrlprypro_0.Name = "txtrlprypro_0"
        Me.txtrlprypro_0.ReadOnly = True
        Me.txtrlprypro_0.Size = New System.Drawing.Size(26, 20)
        Me.txtrlprypro_0.TabIndex = 10247
        Me.txtrlprypro_0.Tag = "0"
        '
        'txtrlprypro_1
        '
        Me.txtrlprypro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprypro_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprypro_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlprypro_1.CbBuscarEntidad = Nothing
        Me.txtrlprypro_1.CbBuscarPosicion = 0
        Me.txtrlprypro_1.CbDecimals = CType(2, Byte)
        Me.txtrlprypro_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlprypro_1.CbEsRequerido = False
        Me.txtrlprypro_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlprypro_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlprypro_1.CbUserValues = Nothing
        Me.txtrlprypro_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlprypro_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlprypro_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlprypro_1.Location = New System.Drawing.Point(136, 46)
        Me.txtrlprypro_1.Name = "txtrlprypro_1"
        Me.txtrlprypro_1.ReadOnly = True
        Me.txtrlprypro_1.Size = New System.Drawing.Size(26, 20)
        Me.txtrlprypro_1.TabIndex = 10246
        Me.txtrlprypro_1.Tag = "1"
        '
        'txtrlprypro_2
        '
        Me.txtrlprypro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprypro_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprypro_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlprypro_2.CbBuscarEntidad = "Proveedor"
        Me.txtrlprypro_2.CbBuscarPosicion = 0
        Me.txtrlprypro_2.CbDecimals = CType(2, Byte)
        Me.txtrlprypro_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlprypro_2.CbEsRequerido = False
        Me.txtrlprypro_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlprypro_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlprypro_2.CbUserValues = Nothing
        Me.txtrlprypro_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlprypro_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlprypro_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlprypro_2.Location = New System.Drawing.Point(180, 46)
        Me.txtrlprypro_2.Name = "txtrlprypro_2"
        Me.txtrlprypro_2.ReadOnly = True
        Me.txtrlprypro_2.Size = New System.Drawing.Size(26, 20)
        Me.txtrlprypro_2.TabIndex = 10245
        Me.txtrlprypro_2.Tag = "2"
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(69, 28)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx54.TabIndex = 10243
        Me.LabelEx54.Text = "Nombre Proveedor"
        '
        'UiTabPage14
        '
        Me.UiTabPage14.Enabled = False
        Me.UiTabPage14.Key = "pryeconomico"
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage14.TabIndex = 19
        Me.UiTabPage14.Tag = "-1"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(14, -2)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx4.TabIndex = 146
        Me.LabelEx4.Text = "Fecha"
        '
        'UiTabPage15
        '
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_2)
        Me.UiTabPage15.Controls.Add(Me.LabelEx33)
        Me.UiTabPage15.Controls.Add(Me.BtnCambiarRutaWord)
        Me.UiTabPage15.Controls.Add(Me.BtnBscCliente)
        Me.UiTabPage15.Controls.Add(Me.BtnBuscarPresupuesto)
        Me.UiTabPage15.Controls.Add(Me.LabelEx3)
        Me.UiTabPage15.Controls.Add(Me.LabelEx34)
        Me.UiTabPage15.Controls.Add(Me.LabelEx24)
        Me.UiTabPage15.Controls.Add(Me.LabelEx25)
        Me.UiTabPage15.Controls.Add(Me.BtnVisualizarDocumento)
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_3)
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_4)
        Me.UiTabPage15.Controls.Add(Me.Cliente_4)
        Me.UiTabPage15.Controls.Add(Me.presupuesto_1)
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_1)
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_6)
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_5)
        Me.UiTabPage15.Controls.Add(Me.txtpryanalisis_0)
        Me.UiTabPage15.Key = "pryanalisis"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage15.TabIndex = 20
        Me.UiTabPage15.Tag = "250"
        Me.UiTabPage15.Text = "Análisis "
        '
        'txtpryanalisis_2
        '
        Me.txtpryanalisis_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpryanalisis_2.Location = New System.Drawing.Point(57, 8)
        Me.txtpryanalisis_2.Name = "txtpryanalisis_2"
        Me.txtpryanalisis_2.Size = New System.Drawing.Size(96, 20)
        Me.txtpryanalisis_2.TabIndex = 10189
        Me.txtpryanalisis_2.Tag = "2"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(15, 12)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx33.TabIndex = 10190
        Me.LabelEx33.Text = "Inicio : "
        '
        'BtnBscCliente
        '
        Me.BtnBscCliente.Location = New System.Drawing.Point(380, 94)
        Me.BtnBscCliente.Name = "BtnBscCliente"
        Me.BtnBscCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBscCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBscCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBscCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBscCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBscCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBscCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBscCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBscCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBscCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBscCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBscCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBscCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBscCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBscCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBscCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBscCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBscCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBscCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBscCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBscCliente.TabIndex = 10188
        '
        'BtnBuscarPresupuesto
        '
        Me.BtnBuscarPresupuesto.Location = New System.Drawing.Point(12, 94)
        Me.BtnBuscarPresupuesto.Name = "BtnBuscarPresupuesto"
        Me.BtnBuscarPresupuesto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPresupuesto.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPresupuesto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPresupuesto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPresupuesto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPresupuesto.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPresupuesto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPresupuesto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPresupuesto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPresupuesto.TabIndex = 10188
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(406, 80)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx3.TabIndex = 10187
        Me.LabelEx3.Text = "Cliente"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(15, 38)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx34.TabIndex = 10187
        Me.LabelEx34.Text = "Nombre"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(41, 80)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(132, 13)
        Me.LabelEx24.TabIndex = 10187
        Me.LabelEx24.Text = "Presupuesto Asociado"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(14, 120)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(122, 13)
        Me.LabelEx25.TabIndex = 10186
        Me.LabelEx25.Text = "Ruta del Documento"
        '
        'txtpryanalisis_3
        '
        Me.txtpryanalisis_3.BackColor = System.Drawing.Color.White
        Me.txtpryanalisis_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpryanalisis_3.CbBuscarEntidad = Nothing
        Me.txtpryanalisis_3.CbBuscarPosicion = 0
        Me.txtpryanalisis_3.CbDecimals = CType(2, Byte)
        Me.txtpryanalisis_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpryanalisis_3.CbEsRequerido = False
        Me.txtpryanalisis_3.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtpryanalisis_3.CbTipoTexto = CLPTextBox.TipTexto.TipoRuta
        Me.txtpryanalisis_3.CbUserValues = Nothing
        Me.txtpryanalisis_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_3.ForeColor = System.Drawing.Color.Black
        Me.txtpryanalisis_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_3.Location = New System.Drawing.Point(12, 54)
        Me.txtpryanalisis_3.Name = "txtpryanalisis_3"
        Me.txtpryanalisis_3.Size = New System.Drawing.Size(730, 20)
        Me.txtpryanalisis_3.TabIndex = 10179
        Me.txtpryanalisis_3.Tag = "3"
        '
        'txtpryanalisis_4
        '
        Me.txtpryanalisis_4.BackColor = System.Drawing.Color.White
        Me.txtpryanalisis_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpryanalisis_4.CbBuscarEntidad = Nothing
        Me.txtpryanalisis_4.CbBuscarPosicion = 0
        Me.txtpryanalisis_4.CbDecimals = CType(2, Byte)
        Me.txtpryanalisis_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpryanalisis_4.CbEsRequerido = False
        Me.txtpryanalisis_4.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtpryanalisis_4.CbTipoTexto = CLPTextBox.TipTexto.TipoRuta
        Me.txtpryanalisis_4.CbUserValues = Nothing
        Me.txtpryanalisis_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_4.ForeColor = System.Drawing.Color.Black
        Me.txtpryanalisis_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_4.Location = New System.Drawing.Point(11, 136)
        Me.txtpryanalisis_4.Name = "txtpryanalisis_4"
        Me.txtpryanalisis_4.Size = New System.Drawing.Size(728, 20)
        Me.txtpryanalisis_4.TabIndex = 10179
        Me.txtpryanalisis_4.Tag = "4"
        '
        'Cliente_4
        '
        Me.Cliente_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cliente_4.CbBuscarEntidad = Nothing
        Me.Cliente_4.CbBuscarPosicion = 0
        Me.Cliente_4.CbDecimals = CType(2, Byte)
        Me.Cliente_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cliente_4.CbEsRequerido = False
        Me.Cliente_4.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.Cliente_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Cliente_4.CbUserValues = Nothing
        Me.Cliente_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Cliente_4.ForeColor = System.Drawing.Color.Red
        Me.Cliente_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.Cliente_4.Location = New System.Drawing.Point(407, 94)
        Me.Cliente_4.Name = "Cliente_4"
        Me.Cliente_4.ReadOnly = True
        Me.Cliente_4.Size = New System.Drawing.Size(333, 20)
        Me.Cliente_4.TabIndex = 10178
        Me.Cliente_4.Tag = "8"
        '
        'presupuesto_1
        '
        Me.presupuesto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.presupuesto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.presupuesto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.presupuesto_1.CbBuscarEntidad = Nothing
        Me.presupuesto_1.CbBuscarPosicion = 0
        Me.presupuesto_1.CbDecimals = CType(2, Byte)
        Me.presupuesto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.presupuesto_1.CbEsRequerido = False
        Me.presupuesto_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.presupuesto_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.presupuesto_1.CbUserValues = Nothing
        Me.presupuesto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.presupuesto_1.ForeColor = System.Drawing.Color.Red
        Me.presupuesto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.presupuesto_1.Location = New System.Drawing.Point(43, 95)
        Me.presupuesto_1.Name = "presupuesto_1"
        Me.presupuesto_1.ReadOnly = True
        Me.presupuesto_1.Size = New System.Drawing.Size(333, 20)
        Me.presupuesto_1.TabIndex = 10178
        Me.presupuesto_1.Tag = "7"
        '
        'txtpryanalisis_1
        '
        Me.txtpryanalisis_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpryanalisis_1.CbBuscarEntidad = Nothing
        Me.txtpryanalisis_1.CbBuscarPosicion = 0
        Me.txtpryanalisis_1.CbDecimals = CType(2, Byte)
        Me.txtpryanalisis_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpryanalisis_1.CbEsRequerido = False
        Me.txtpryanalisis_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtpryanalisis_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpryanalisis_1.CbUserValues = Nothing
        Me.txtpryanalisis_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_1.ForeColor = System.Drawing.Color.Red
        Me.txtpryanalisis_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_1.Location = New System.Drawing.Point(78, 136)
        Me.txtpryanalisis_1.Name = "txtpryanalisis_1"
        Me.txtpryanalisis_1.ReadOnly = True
        Me.txtpryanalisis_1.Size = New System.Drawing.Size(34, 20)
        Me.txtpryanalisis_1.TabIndex = 10180
        Me.txtpryanalisis_1.Tag = "1"
        '
        'txtpryanalisis_6
        '
        Me.txtpryanalisis_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpryanalisis_6.CbBuscarEntidad = Nothing
        Me.txtpryanalisis_6.CbBuscarPosicion = 0
        Me.txtpryanalisis_6.CbDecimals = CType(2, Byte)
        Me.txtpryanalisis_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpryanalisis_6.CbEsRequerido = False
        Me.txtpryanalisis_6.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtpryanalisis_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpryanalisis_6.CbUserValues = Nothing
        Me.txtpryanalisis_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_6.ForeColor = System.Drawing.Color.Red
        Me.txtpryanalisis_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_6.Location = New System.Drawing.Point(87, 95)
        Me.txtpryanalisis_6.Name = "txtpryanalisis_6"
        Me.txtpryanalisis_6.ReadOnly = True
        Me.txtpryanalisis_6.Size = New System.Drawing.Size(34, 20)
        Me.txtpryanalisis_6.TabIndex = 10182
        Me.txtpryanalisis_6.Tag = "6"
        '
        'txtpryanalisis_5
        '
        Me.txtpryanalisis_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpryanalisis_5.CbBuscarEntidad = Nothing
        Me.txtpryanalisis_5.CbBuscarPosicion = 0
        Me.txtpryanalisis_5.CbDecimals = CType(2, Byte)
        Me.txtpryanalisis_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpryanalisis_5.CbEsRequerido = False
        Me.txtpryanalisis_5.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtpryanalisis_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpryanalisis_5.CbUserValues = Nothing
        Me.txtpryanalisis_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_5.ForeColor = System.Drawing.Color.Red
        Me.txtpryanalisis_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_5.Location = New System.Drawing.Point(47, 95)
        Me.txtpryanalisis_5.Name = "txtpryanalisis_5"
        Me.txtpryanalisis_5.ReadOnly = True
        Me.txtpryanalisis_5.Size = New System.Drawing.Size(34, 20)
        Me.txtpryanalisis_5.TabIndex = 10182
        Me.txtpryanalisis_5.Tag = "5"
        '
        'txtpryanalisis_0
        '
        Me.txtpryanalisis_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpryanalisis_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpryanalisis_0.CbBuscarEntidad = Nothing
        Me.txtpryanalisis_0.CbBuscarPosicion = 0
        Me.txtpryanalisis_0.CbDecimals = CType(2, Byte)
        Me.txtpryanalisis_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpryanalisis_0.CbEsRequerido = False
        Me.txtpryanalisis_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtpryanalisis_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpryanalisis_0.CbUserValues = Nothing
        Me.txtpryanalisis_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpryanalisis_0.ForeColor = System.Drawing.Color.Red
        Me.txtpryanalisis_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpryanalisis_0.Location = New System.Drawing.Point(14, 136)
        Me.txtpryanalisis_0.Name = "txtpryanalisis_0"
        Me.txtpryanalisis_0.ReadOnly = True
        Me.txtpryanalisis_0.Size = New System.Drawing.Size(34, 20)
        Me.txtpryanalisis_0.TabIndex = 10181
        Me.txtpryanalisis_0.Tag = "0"
        '
        'UiTabPage16
        '
        Me.UiTabPage16.Key = "pryhistobloqueo"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "-1"
        Me.UiTabPage16.Text = "Histórico Bloqueo"
        '
        'UiTabPage17
        '
        Me.UiTabPage17.Controls.Add(Me.BtnPryGestion)
        Me.UiTabPage17.Controls.Add(Me.prydependencias_3)
        Me.UiTabPage17.Controls.Add(Me.prydependencias_1)
        Me.UiTabPage17.Controls.Add(Me.prydependencias_2)
        Me.UiTabPage17.Controls.Add(Me.txtprydepuracion_2)
        Me.UiTabPage17.Controls.Add(Me.txtprydepuracion_1)
        Me.UiTabPage17.Controls.Add(Me.txtprydepuracion_0)
        Me.UiTabPage17.Controls.Add(Me.LabelEx32)
        Me.UiTabPage17.Controls.Add(Me.LabelEx31)
        Me.UiTabPage17.Controls.Add(Me.LabelEx30)
        Me.UiTabPage17.Controls.Add(Me.LabelEx26)
        Me.UiTabPage17.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage17.Key = "prydepuracion"
        Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage17.Name = "UiTabPage17"
        Me.UiTabPage17.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage17.TabIndex = 22
        Me.UiTabPage17.Tag = "250"
        Me.UiTabPage17.Text = "Depuración"
        '
        'BtnPryGestion
        '
        Me.BtnPryGestion.Location = New System.Drawing.Point(23, 35)
        Me.BtnPryGestion.Name = "BtnPryGestion"
        Me.BtnPryGestion.Size = New System.Drawing.Size(26, 21)
        Me.BtnPryGestion.StateDisabled.Back.Image = CType(resources.GetObject("BtnPryGestion.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPryGestion.StateNormal.Back.Image = CType(resources.GetObject("BtnPryGestion.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnPryGestion.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPryGestion.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnPryGestion.StateNormal.Border.Image = CType(resources.GetObject("BtnPryGestion.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnPryGestion.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnPryGestion.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StatePressed.Back.Image = CType(resources.GetObject("BtnPryGestion.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPryGestion.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnPryGestion.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnPryGestion.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateTracking.Back.Image = CType(resources.GetObject("BtnPryGestion.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPryGestion.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnPryGestion.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPryGestion.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnPryGestion.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPryGestion.TabIndex = 21243
        Me.BtnPryGestion.Tag = "prydependencias"
        '
        'prydependencias_3
        '
        Me.prydependencias_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prydependencias_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prydependencias_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prydependencias_3.CbBuscarEntidad = "prydependencias"
        Me.prydependencias_3.CbBuscarPosicion = 3
        Me.prydependencias_3.CbDecimals = CType(2, Byte)
        Me.prydependencias_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.prydependencias_3.CbEsRequerido = False
        Me.prydependencias_3.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.prydependencias_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.prydependencias_3.CbUserValues = Nothing
        Me.prydependencias_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.prydependencias_3.ForeColor = System.Drawing.Color.Red
        Me.prydependencias_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.prydependencias_3.Location = New System.Drawing.Point(353, 75)
        Me.prydependencias_3.Name = "prydependencias_3"
        Me.prydependencias_3.ReadOnly = True
        Me.prydependencias_3.Size = New System.Drawing.Size(326, 20)
        Me.prydependencias_3.TabIndex = 21242
        Me.prydependencias_3.Tag = "5"
        '
        'prydependencias_1
        '
        Me.prydependencias_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prydependencias_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prydependencias_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prydependencias_1.CbBuscarEntidad = "prydependencias"
        Me.prydependencias_1.CbBuscarPosicion = 1
        Me.prydependencias_1.CbDecimals = CType(2, Byte)
        Me.prydependencias_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.prydependencias_1.CbEsRequerido = False
        Me.prydependencias_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.prydependencias_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.prydependencias_1.CbUserValues = Nothing
        Me.prydependencias_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.prydependencias_1.ForeColor = System.Drawing.Color.Red
        Me.prydependencias_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.prydependencias_1.Location = New System.Drawing.Point(24, 75)
        Me.prydependencias_1.Name = "prydependencias_1"
        Me.prydependencias_1.ReadOnly = True
        Me.prydependencias_1.Size = New System.Drawing.Size(324, 20)
        Me.prydependencias_1.TabIndex = 21242
        Me.prydependencias_1.Tag = "3"
        '
        'prydependencias_2
        '
        Me.prydependencias_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prydependencias_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prydependencias_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prydependencias_2.CbBuscarEntidad = "prydependencias"
        Me.prydependencias_2.CbBuscarPosicion = 2
        Me.prydependencias_2.CbDecimals = CType(2, Byte)
        Me.prydependencias_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.prydependencias_2.CbEsRequerido = False
        Me.prydependencias_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.prydependencias_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.prydependencias_2.CbUserValues = Nothing
        Me.prydependencias_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.prydependencias_2.ForeColor = System.Drawing.Color.Red
        Me.prydependencias_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.prydependencias_2.Location = New System.Drawing.Point(493, 35)
        Me.prydependencias_2.Name = "prydependencias_2"
        Me.prydependencias_2.ReadOnly = True
        Me.prydependencias_2.Size = New System.Drawing.Size(186, 20)
        Me.prydependencias_2.TabIndex = 21242
        Me.prydependencias_2.Tag = "4"
        '
        'txtprydepuracion_2
        '
        Me.txtprydepuracion_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprydepuracion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprydepuracion_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprydepuracion_2.CbBuscarEntidad = "prydependencias"
        Me.txtprydepuracion_2.CbBuscarPosicion = 0
        Me.txtprydepuracion_2.CbDecimals = CType(2, Byte)
        Me.txtprydepuracion_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprydepuracion_2.CbEsRequerido = False
        Me.txtprydepuracion_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtprydepuracion_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprydepuracion_2.CbUserValues = Nothing
        Me.txtprydepuracion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprydepuracion_2.ForeColor = System.Drawing.Color.Red
        Me.txtprydepuracion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprydepuracion_2.Location = New System.Drawing.Point(58, 75)
        Me.txtprydepuracion_2.Name = "txtprydepuracion_2"
        Me.txtprydepuracion_2.ReadOnly = True
        Me.txtprydepuracion_2.Size = New System.Drawing.Size(100, 20)
        Me.txtprydepuracion_2.TabIndex = 21242
        Me.txtprydepuracion_2.Tag = "2"
        '
        'txtprydepuracion_1
        '
        Me.txtprydepuracion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprydepuracion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprydepuracion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprydepuracion_1.CbBuscarEntidad = Nothing
        Me.txtprydepuracion_1.CbBuscarPosicion = 0
        Me.txtprydepuracion_1.CbDecimals = CType(2, Byte)
        Me.txtprydepuracion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprydepuracion_1.CbEsRequerido = False
        Me.txtprydepuracion_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtprydepuracion_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprydepuracion_1.CbUserValues = Nothing
        Me.txtprydepuracion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprydepuracion_1.ForeColor = System.Drawing.Color.Red
        Me.txtprydepuracion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprydepuracion_1.Location = New System.Drawing.Point(92, 75)
        Me.txtprydepuracion_1.Name = "txtprydepuracion_1"
        Me.txtprydepuracion_1.ReadOnly = True
        Me.txtprydepuracion_1.Size = New System.Drawing.Size(21, 20)
        Me.txtprydepuracion_1.TabIndex = 21241
        Me.txtprydepuracion_1.Tag = "1"
        '
        'txtprydepuracion_0
        '
        Me.txtprydepuracion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    End Sub

End Class
