Partial Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Proveedor_F_General))
        '
        'txtprocriteriorelacionado_5
        '
        Me.txtprocriteriorelacionado_5.Tag = "5"
        Me.txtprocriteriorelacionado_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprocriteriorelacionado_4
        '
        Me.txtprocriteriorelacionado_4.BackColor = System.Drawing.Color.White
        Me.txtprocriteriorelacionado_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocriteriorelacionado_4.CbBuscarEntidad = Nothing
        Me.txtprocriteriorelacionado_4.CbBuscarPosicion = 0
        Me.txtprocriteriorelacionado_4.CbDecimals = CType(2, Byte)
        Me.txtprocriteriorelacionado_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocriteriorelacionado_4.CbEsRequerido = False
        Me.txtprocriteriorelacionado_4.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtprocriteriorelacionado_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprocriteriorelacionado_4.CbUserValues = Nothing
        Me.txtprocriteriorelacionado_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocriteriorelacionado_4.ForeColor = System.Drawing.Color.Black
        Me.txtprocriteriorelacionado_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_4.Location = New System.Drawing.Point(262, 55)
        Me.txtprocriteriorelacionado_4.MaxLength = 4
        Me.txtprocriteriorelacionado_4.Name = "txtprocriteriorelacionado_4"
        Me.txtprocriteriorelacionado_4.Size = New System.Drawing.Size(78, 20)
        Me.txtprocriteriorelacionado_4.TabIndex = 205
        Me.txtprocriteriorelacionado_4.Tag = "4"
        Me.txtprocriteriorelacionado_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(69, 37)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx64.TabIndex = 209
        Me.LabelEx64.Text = "Criterio"
        '
        'txtprocriteriorelacionado_2
        '
        Me.txtprocriteriorelacionado_2.BackColor = System.Drawing.Color.White
        Me.txtprocriteriorelacionado_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocriteriorelacionado_2.CbBuscarEntidad = Nothing
        Me.txtprocriteriorelacionado_2.CbBuscarPosicion = 0
        Me.txtprocriteriorelacionado_2.CbDecimals = CType(2, Byte)
        Me.txtprocriteriorelacionado_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocriteriorelacionado_2.CbEsRequerido = False
        Me.txtprocriteriorelacionado_2.CbFormat = CLPTextBox.tbFormats.General
        Me.txtprocriteriorelacionado_2.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprocriteriorelacionado_2.CbUserValues = Nothing
        Me.txtprocriteriorelacionado_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocriteriorelacionado_2.ForeColor = System.Drawing.Color.Black
        Me.txtprocriteriorelacionado_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_2.Location = New System.Drawing.Point(72, 100)
        Me.txtprocriteriorelacionado_2.Multiline = True
        Me.txtprocriteriorelacionado_2.Name = "txtprocriteriorelacionado_2"
        Me.txtprocriteriorelacionado_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprocriteriorelacionado_2.Size = New System.Drawing.Size(391, 43)
        Me.txtprocriteriorelacionado_2.TabIndex = 207
        Me.txtprocriteriorelacionado_2.Tag = "2"
        '
        'BtnBuscarMaterial
        '
        Me.BtnBuscarMaterial.Location = New System.Drawing.Point(171, 77)
        Me.BtnBuscarMaterial.Name = "BtnBuscarMaterial"
        Me.BtnBuscarMaterial.Size = New System.Drawing.Size(26, 21)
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
        Me.BtnBuscarMaterial.TabIndex = 10194
        Me.BtnBuscarMaterial.Tag = "MatPro"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarMaterial, "Buscar material")
        Me.BtnBuscarMaterial.Values.Text = My.Resources.Resources.cadena
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(46, 37)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton1.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.TabIndex = 10181
        Me.KryptonButton1.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.KryptonButton1, "Buscar Idioma Pedido")
        Me.KryptonButton1.Values.Text = My.Resources.Resources.cadena
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(306, 38)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton2.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.TabIndex = 10185
        Me.KryptonButton2.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.KryptonButton2, "Buscar Idioma Pedido")
        Me.KryptonButton2.Values.Text = My.Resources.Resources.cadena
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(567, 38)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton3.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton3.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton3.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton3.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton3.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton3.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton3.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton3.TabIndex = 10189
        Me.KryptonButton3.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.KryptonButton3, "Buscar Idioma Pedido")
        Me.KryptonButton3.Values.Text = My.Resources.Resources.cadena
        '
        'UiTabPage13
        '
        Me.UiTabPage13.Controls.Add(Me.txtproagendacomercial_1)
        Me.UiTabPage13.Controls.Add(Me.txtproagendacomercial_0)
        Me.UiTabPage13.Key = "proagendacomercial"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage13.TabIndex = 18
        Me.UiTabPage13.Tag = "-1"
        Me.UiTabPage13.Text = "Agenda Comercial"
        '
        'txtproagendacomercial_1
        '
        Me.txtproagendacomercial_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproagendacomercial_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproagendacomercial_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproagendacomercial_1.CbBuscarEntidad = Nothing
        Me.txtproagendacomercial_1.CbBuscarPosicion = 0
        Me.txtproagendacomercial_1.CbDecimals = CType(2, Byte)
        Me.txtproagendacomercial_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproagendacomercial_1.CbEsRequerido = False
        Me.txtproagendacomercial_1.CbFormat = CLPTextBox.tbFormats.General
        Me.txtproagendacomercial_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtproagendacomercial_1.CbUserValues = Nothing
        Me.txtproagendacomercial_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproagendacomercial_1.ForeColor = System.Drawing.Color.Red
        Me.txtproagendacomercial_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproagendacomercial_1.Location = New System.Drawing.Point(258, 92)
        Me.txtproagendacomercial_1.Name = "txtproagendacomercial_1"
        Me.txtproagendacomercial_1.ReadOnly = True
        Me.txtproagendacomercial_1.Size = New System.Drawing.Size(31, 20)
        Me.txtproagendacomercial_1.TabIndex = 1
        Me.txtproagendacomercial_1.Tag = "1"
        '
        'txtproagendacomercial_0
        '
        Me.txtproagendacomercial_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproagendacomercial_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproagendacomercial_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproagendacomercial_0.CbBuscarEntidad = Nothing
        Me.txtproagendacomercial_0.CbBuscarPosicion = 0
        Me.txtproagendacomercial_0.CbDecimals = CType(2, Byte)
        Me.txtproagendacomercial_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproagendacomercial_0.CbEsRequerido = False
        Me.txtproagendacomercial_0.CbFormat = CLPTextBox.tbFormats.General
        Me.txtproagendacomercial_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtproagendacomercial_0.CbUserValues = Nothing
        Me.txtproagendacomercial_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproagendacomercial_0.ForeColor = System.Drawing.Color.Red
        Me.txtproagendacomercial_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproagendacomercial_0.Location = New System.Drawing.Point(222, 92)
        Me.txtproagendacomercial_0.Name = "txtproagendacomercial_0"
        Me.txtproagendacomercial_0.ReadOnly = True
        Me.txtproagendacomercial_0.Size = New System.Drawing.Size(31, 20)
        Me.txtproagendacomercial_0.TabIndex = 0
        Me.txtproagendacomercial_0.Tag = "0"
        '
        'UiTabPage14
        '
        Me.UiTabPage14.Controls.Add(Me.LabelEx31)
        Me.UiTabPage14.Controls.Add(Me.LabelEx30)
        Me.UiTabPage14.Controls.Add(Me.LabelEx28)
        Me.UiTabPage14.Controls.Add(Me.chkprodescuento_7)
        Me.UiTabPage14.Controls.Add(Me.chkprodescuento_6)
        Me.UiTabPage14.Controls.Add(Me.txtprodescuento_5)
        Me.UiTabPage14.Controls.Add(Me.txtprodescuento_4)
        Me.UiTabPage14.Controls.Add(Me.cmbprodescuento_3)
        Me.UiTabPage14.Controls.Add(Me.txtprodescuento_2)
        Me.UiTabPage14.Controls.Add(Me.LabelEx22)
        Me.UiTabPage14.Controls.Add(Me.LabelEx21)
        Me.UiTabPage14.Controls.Add(Me.LabelEx19)
        Me.UiTabPage14.Controls.Add(Me.LabelEx18)
        Me.UiTabPage14.Controls.Add(Me.txtprodescuento_1)
        Me.UiTabPage14.Controls.Add(Me.txtprodescuento_0)
        Me.UiTabPage14.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage14.Key = "prodescuento"
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage14.TabIndex = 19
        Me.UiTabPage14.Tag = "300"
        Me.UiTabPage14.Text = "Descuento"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(580, 38)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx31.TabIndex = 148
        Me.LabelEx31.Text = "Aplicar a :"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(261, 72)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx30.TabIndex = 148
        Me.LabelEx30.Text = "Descripción"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(28, 50)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx28.TabIndex = 148
        Me.LabelEx28.Text = "Descuento : "
        '
        'chkprodescuento_7
        '
        Me.chkprodescuento_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprodescuento_7.Location = New System.Drawing.Point(596, 86)
        Me.chkprodescuento_7.Name = "chkprodescuento_7"
        Me.chkprodescuento_7.Size = New System.Drawing.Size(104, 23)
        Me.chkprodescuento_7.TabIndex = 5
        Me.chkprodescuento_7.Tag = "7"
        Me.chkprodescuento_7.Text = "Cabecera"
        Me.chkprodescuento_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkprodescuento_6
        '
        Me.chkprodescuento_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprodescuento_6.Location = New System.Drawing.Point(596, 60)
        Me.chkprodescuento_6.Name = "chkprodescuento_6"
        Me.chkprodescuento_6.Size = New System.Drawing.Size(104, 23)
        Me.chkprodescuento_6.TabIndex = 4
        Me.chkprodescuento_6.Tag = "6"
        Me.chkprodescuento_6.Text = "Líneas"
        Me.chkprodescuento_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtprodescuento_5
        '
        Me.txtprodescuento_5.BackColor = System.Drawing.Color.White
        Me.txtprodescuento_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodescuento_5.CbBuscarEntidad = Nothing
        Me.txtprodescuento_5.CbBuscarPosicion = 0
        Me.txtprodescuento_5.CbDecimals = CType(2, Byte)
        Me.txtprodescuento_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodescuento_5.CbEsRequerido = False
        Me.txtprodescuento_5.CbFormat = CLPTextBox.tbFormats.General
        Me.txtprodescuento_5.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprodescuento_5.CbUserValues = Nothing
        Me.txtprodescuento_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodescuento_5.ForeColor = System.Drawing.Color.Black
        Me.txtprodescuento_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodescuento_5.Location = New System.Drawing.Point(262, 88)
        Me.txtprodescuento_5.Name = "txtprodescuento_5"
        Me.txtprodescuento_5.Size = New System.Drawing.Size(316, 20)
        Me.txtprodescuento_5.TabIndex = 3
        Me.txtprodescuento_5.Tag = "5"
        '
        'txtprodescuento_4
        '
        Me.txtprodescuento_4.BackColor = System.Drawing.Color.White
        Me.txtprodescuento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodescuento_4.CbBuscarEntidad = Nothing
        Me.txtprodescuento_4.CbBuscarPosicion = 0
        Me.txtprodescuento_4.CbDecimals = CType(2, Byte)
        Me.txtprodescuento_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodescuento_4.CbEsRequerido = False
        Me.txtprodescuento_4.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtprodescuento_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprodescuento_4.CbUserValues = Nothing
        Me.txtprodescuento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodescuento_4.ForeColor = System.Drawing.Color.Black
        Me.txtprodescuento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodescuento_4.Location = New System.Drawing.Point(174, 89)
        Me.txtprodescuento_4.Name = "txtprodescuento_4"
        Me.txtprodescuento_4.Size = New System.Drawing.Size(54, 20)
        Me.txtprodescuento_4.TabIndex = 2
        Me.txtprodescuento_4.Tag = "4"
        Me.txtprodescuento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbprodescuento_3
        '
        Me.cmbprodescuento_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprodescuento_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprodescuento_3.BackColor = System.Drawing.Color.White
        Me.cmbprodescuento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprodescuento_3.CbBuscarEntidad = "tipdescuento"
        Me.cmbprodescuento_3.CbBuscarPosicion = 0
        Me.cmbprodescuento_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numeros
        Me.cmbprodescuento_3.ContextMenuStrip = Me.CMCombo
        Me.cmbprodescuento_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprodescuento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprodescuento_3.ForeColor = System.Drawing.Color.Black
        Me.cmbprodescuento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprodescuento_3.FormattingEnabled = True
        Me.cmbprodescuento_3.Location = New System.Drawing.Point(29, 88)
        Me.cmbprodescuento_3.Name = "cmbprodescuento_3"
        Me.cmbprodescuento_3.Size = New System.Drawing.Size(137, 21)
        Me.cmbprodescuento_3.TabIndex = 1
        Me.cmbprodescuento_3.Tag = "3"
        '
        'txtprodescuento_2
        '
        Me.txtprodescuento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodescuento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodescuento_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtprodescuento_2.Location = New System.Drawing.Point(90, 12)
        Me.txtprodescuento_2.Name = "txtprodescuento_2"
        Me.txtprodescuento_2.Size = New System.Drawing.Size(96, 20)
        Me.txtprodescuento_2.TabIndex = 0
        Me.txtprodescuento_2.Tag = "2"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(231, 92)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx22.TabIndex = 148
        Me.LabelEx22.Text = "%"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(171, 73)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx21.TabIndex = 148
        Me.LabelEx21.Text = "Cantidad"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(26, 72)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx19.TabIndex = 148
        Me.LabelEx19.Text = "Tipo"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(11, 16)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx18.TabIndex = 148
        Me.LabelEx18.Text = "Fecha Inicio :   "
        '
        'txtprodescuento_1
        '
        Me.txtprodescuento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodescuento_1.CbBuscarEntidad = Nothing
        Me.txtprodescuento_1.CbBuscarPosicion = 0
        Me.txtprodescuento_1.CbDecimals = CType(2, Byte)
        Me.txtprodescuento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodescuento_1.CbEsRequerido = False
        Me.txtprodescuento_1.CbFormat = CLPTextBox.tbFormats.General
        Me.txtprodescuento_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtprodescuento_1.CbUserValues = Nothing
        Me.txtprodescuento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodescuento_1.ForeColor = System.Drawing.Color.Red
        Me.txtprodescuento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodescuento_1.Location = New System.Drawing.Point(339, 88)
        Me.txtprodescuento_1.Name = "txtprodescuento_1"
        Me.txtprodescuento_1.ReadOnly = True
        Me.txtprodescuento_1.Size = New System.Drawing.Size(19, 20)
        Me.txtprodescuento_1.TabIndex = 1
        Me.txtprodescuento_1.Tag = "1"
        '
        'txtprodescuento_0
        '
        Me.txtprodescuento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodescuento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodescuento_0.CbBuscarEntidad = Nothing
        Me.txtprodescuento_0.CbBuscarPosicion = 0
        Me.txtprodescuento_0.CbDecimals = CType(2, Byte)
        Me.txtprodescuento_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodescuento_0.CbEsRequerido = False
        Me.txtprodescuento_0.CbFormat = CLPTextBox.tbFormats.General
        Me.txtprodescuento_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtprodescuento_0.CbUserValues = Nothing
        Me.txtprodescuento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodescuento_0.ForeColor = System.Drawing.Color.Red
        Me.txtprodescuento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodescuento_0.Location = New System.Drawing.Point(310, 88)
        Me.txtprodescuento_0.Name = "txtprodescuento_0"
        Me.txtprodescuento_0.ReadOnly = True
        Me.txtprodescuento_0.Size = New System.Drawing.Size(23, 20)
        Me.txtprodescuento_0.TabIndex = 0
        Me.txtprodescuento_0.Tag = "0"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(970, 416)
        Me.ShapeContainer3.TabIndex = 154
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(583, 52)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(132, 65)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(20, 58)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(234, 55)
        '
        'UiTabPage15
        '
        Me.UiTabPage15.Key = "propedidosrecibidos"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage15.TabIndex = 20
        Me.UiTabPage15.Tag = "-1"
        Me.UiTabPage15.Text = "Pedidos Recibidos"
        '
        'UiTabPage16
        '
        Me.UiTabPage16.Controls.Add(Me.LabelEx40)
        Me.UiTabPage16.Controls.Add(Me.LabelEx43)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_6)
        Me.UiTabPage16.Controls.Add(Me.material_1)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_1)
        Me.UiTabPage16.Controls.Add(Me.LabelEx97)
        Me.UiTabPage16.Controls.Add(Me.LabelEx89)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_3)
        Me.UiTabPage16.Controls.Add(Me.BtnBuscarMaterial)
        Me.UiTabPage16.Controls.Add(Me.lblinformativo)
        Me.UiTabPage16.Controls.Add(Me.LabelEx73)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_2)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_5)
        Me.UiTabPage16.Controls.Add(Me.LabelEx34)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_4)
        Me.UiTabPage16.Controls.Add(Me.txtrlmatpro_0)
        Me.UiTabPage16.Key = "rlmatpro"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "300"
        Me.UiTabPage16.Text = "Material"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(177, 27)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx40.TabIndex = 10199
        Me.LabelEx40.Text = "%"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(105, 8)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx43.TabIndex = 10197
        Me.LabelEx43.Text = "Descuento"
        '
        'txtrlmatpro_6
        '
        Me.txtrlmatpro_6.BackColor = System.Drawing.Color.White
        Me.txtrlmatpro_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_6.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_6.CbBuscarPosicion = 0
        Me.txtrlmatpro_6.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_6.CbEsRequerido = False
        Me.txtrlmatpro_6.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtrlmatpro_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlmatpro_6.CbUserValues = Nothing
        Me.txtrlmatpro_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_6.Location = New System.Drawing.Point(105, 24)
        Me.txtrlmatpro_6.Name = "txtrlmatpro_6"
        Me.txtrlmatpro_6.Size = New System.Drawing.Size(69, 20)
        Me.txtrlmatpro_6.TabIndex = 10198
        Me.txtrlmatpro_6.Tag = "6"
        Me.txtrlmatpro_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'material_1
        '
        Me.material_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.material_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.material_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.material_1.CbBuscarEntidad = "MatPro"
        Me.material_1.CbBuscarPosicion = 2
        Me.material_1.CbDecimals = CType(2, Byte)
        Me.material_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.material_1.CbEsRequerido = False
        Me.material_1.CbFormat = CLPTextBox.tbFormats.General
        Me.material_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.material_1.CbUserValues = Nothing
        Me.material_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.material_1.ForeColor = System.Drawing.Color.Red
        Me.material_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.material_1.Location = New System.Drawing.Point(203, 78)
        Me.material_1.Name = "material_1"
        Me.material_1.ReadOnly = True
        Me.material_1.Size = New System.Drawing.Size(470, 20)
        Me.material_1.TabIndex = 10193
        Me.material_1.Tag = "7"
        '
        'txtrlmatpro_1
        '
        Me.txtrlmatpro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_1.CbBuscarEntidad = "MatPro"
        Me.txtrlmatpro_1.CbBuscarPosicion = 0
        Me.txtrlmatpro_1.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_1.CbEsRequerido = False
        Me.txtrlmatpro_1.CbFormat = CLPTextBox.tbFormats.General
        Me.txtrlmatpro_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtrlmatpro_1.CbUserValues = Nothing
        Me.txtrlmatpro_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_1.Location = New System.Drawing.Point(246, 78)
        Me.txtrlmatpro_1.Name = "txtrlmatpro_1"
        Me.txtrlmatpro_1.ReadOnly = True
        Me.txtrlmatpro_1.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatpro_1.TabIndex = 10189
        Me.txtrlmatpro_1.Tag = "1"
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx97.Location = New System.Drawing.Point(85, 27)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx97.TabIndex = 10196
        Me.LabelEx97.Text = "€"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(16, 8)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx89.TabIndex = 10195
        Me.LabelEx89.Text = "Precio"
        '
        'txtrlmatpro_3
        '
        Me.txtrlmatpro_3.BackColor = System.Drawing.Color.White
        Me.txtrlmatpro_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_3.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_3.CbBuscarPosicion = 0
        Me.txtrlmatpro_3.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_3.CbEsRequerido = False
        Me.txtrlmatpro_3.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtrlmatpro_3.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlmatpro_3.CbUserValues = Nothing
        Me.txtrlmatpro_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_3.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_3.Location = New System.Drawing.Point(17, 24)
        Me.txtrlmatpro_3.Name = "txtrlmatpro_3"
        Me.txtrlmatpro_3.Size = New System.Drawing.Size(66, 20)
        Me.txtrlmatpro_3.TabIndex = 10184
        Me.txtrlmatpro_3.Tag = "3"
        Me.txtrlmatpro_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblinformativo
        '
        Me.lblinformativo.AutoSize = True
    End Sub
End Class
