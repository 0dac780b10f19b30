Partial Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedCompra_F_General))
        '
        'LabelEx18
        '
        Me.LabelEx18.Location = New System.Drawing.Point(10, 91)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 10260
        Me.LabelEx18.Text = "Observaciones"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Key = "pedcompraseguimiento"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "-1"
        Me.UiTabPage4.Text = "Seguimiento "
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(8, 21)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324301
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar CfgContador")
        Me.BtnBuscarCfgContador.Values.Text = My.Resources.Resources.cadena
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(7, 96)
        Me.BtnCnPago.Name = "BtnCnPago"
        Me.BtnCnPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnCnPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnCnPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnCnPago.StateNormal.Back.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCnPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnCnPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCnPago.StateNormal.Border.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnCnPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnCnPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.TabIndex = 4324304
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición Pago")
        Me.BtnCnPago.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(552, 44)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx3.TabIndex = 10327
        Me.LabelEx3.Text = "Tipo Proveedor"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(552, 4)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx2.TabIndex = 10326
        Me.LabelEx2.Text = "Estado Pedido"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.CbBuscarEntidad = "tipestadopedcompra"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.text_8.ContextMenuStrip = Me.CMCombo
        Me.text_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.FormattingEnabled = True
        Me.text_8.Location = New System.Drawing.Point(552, 19)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(139, 21)
        Me.text_8.TabIndex = 10325
        Me.text_8.Tag = "8"
        '
        'text_7
        '
        Me.text_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.CbBuscarEntidad = "tipproveedor"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.text_7.ContextMenuStrip = Me.CMCombo
        Me.text_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.FormattingEnabled = True
        Me.text_7.Location = New System.Drawing.Point(552, 60)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(137, 21)
        Me.text_7.TabIndex = 10324
        Me.text_7.Tag = "7"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "Proveedor"
        Me.text_6.CbBuscarPosicion = 1
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(235, 61)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(313, 20)
        Me.text_6.TabIndex = 10322
        Me.text_6.Tag = "6"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Proveedor"
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(327, 61)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(39, 20)
        Me.text_4.TabIndex = 10323
        Me.text_4.Tag = "4"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(234, 46)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx1.TabIndex = 10321
        Me.LabelEx1.Text = "Razón Social Proveedor"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Red
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(137, 21)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.ReadOnly = True
        Me.text_1.Size = New System.Drawing.Size(207, 20)
        Me.text_1.TabIndex = 10311
        Me.text_1.Tag = "1"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "Proveedor"
        Me.text_5.CbBuscarPosicion = 1
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(235, 61)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(43, 20)
        Me.text_5.TabIndex = 10320
        Me.text_5.Tag = "5"
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(209, 60)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 10319
        Me.BtnBuscarProveedor.Tag = "Proveedor"
        Me.BtnBuscarProveedor.Values.Text = My.Resources.Resources.cadena
        '
        'text_3
        '
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.Checked = False
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_3.Location = New System.Drawing.Point(441, 21)
        Me.text_3.Name = "text_3"
        Me.text_3.ShowCheckBox = True
        Me.text_3.Size = New System.Drawing.Size(107, 20)
        Me.text_3.TabIndex = 10313
        Me.text_3.Tag = "3"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(237, 61)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 10318
        Me.text_0.Tag = "0"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(346, 21)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(93, 20)
        Me.text_2.TabIndex = 10312
        Me.text_2.Tag = "2"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(140, 5)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx8.TabIndex = 10316
        Me.LabelEx8.Text = "Nº Oficial "
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(442, 6)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx7.TabIndex = 10315
        Me.LabelEx7.Text = "Fecha Entrega  "
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(343, 5)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx4.TabIndex = 10314
        Me.LabelEx4.Text = "Fecha Pedido"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(43, 81)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx5.TabIndex = 10329
        Me.LabelEx5.Text = "Condición Pago"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(250, 81)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx6.TabIndex = 10331
        Me.LabelEx6.Text = "Forma Pago"
        '
        'text_10
        '
        Me.text_10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.CbBuscarEntidad = "tipformapago"
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.text_10.ContextMenuStrip = Me.CMCombo
        Me.text_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.FormattingEnabled = True
        Me.text_10.Location = New System.Drawing.Point(254, 96)
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(173, 21)
        Me.text_10.TabIndex = 10330
        Me.text_10.Tag = "10"
        '
        'text_20
        '
        Me.text_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_20.CbBuscarEntidad = Nothing
        Me.text_20.CbBuscarPosicion = 0
        Me.text_20.CbDecimals = CType(2, Byte)
        Me.text_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_20.CbEsRequerido = False
        Me.text_20.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(88, 152)
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(63, 20)
        Me.text_20.TabIndex = 10415
        Me.text_20.Tag = "20"
        Me.text_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_19
        '
        Me.text_19.BackColor = System.Drawing.Color.White
        Me.text_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_19.CbBuscarEntidad = Nothing
        Me.text_19.CbBuscarPosicion = 0
        Me.text_19.CbDecimals = CType(2, Byte)
        Me.text_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_19.CbEsRequerido = False
        Me.text_19.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_19.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Black
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(30, 151)
        Me.text_19.Name = "text_19"
        Me.text_19.Size = New System.Drawing.Size(35, 20)
        Me.text_19.TabIndex = 10405
        Me.text_19.Tag = "19"
        Me.text_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(3, 155)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx16.TabIndex = 10414
        Me.LabelEx16.Text = "R.F.             %:"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_18
        '
        Me.text_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_18.CbBuscarEntidad = Nothing
        Me.text_18.CbBuscarPosicion = 0
        Me.text_18.CbDecimals = CType(2, Byte)
        Me.text_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_18.CbEsRequerido = False
        Me.text_18.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(88, 130)
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(63, 20)
        Me.text_18.TabIndex = 10404
        Me.text_18.Tag = "18"
        Me.text_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_16.CbBuscarEntidad = Nothing
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbDecimals = CType(2, Byte)
        Me.text_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_16.CbEsRequerido = False
        Me.text_16.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Red
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(88, 105)
        Me.text_16.Name = "text_16"
        Me.text_16.ReadOnly = True
        Me.text_16.Size = New System.Drawing.Size(63, 20)
        Me.text_16.TabIndex = 10402
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(4, 131)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx21.TabIndex = 10412
        Me.LabelEx21.Text = "R.E.             %:"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx22
        '
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(6, 178)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx22.TabIndex = 10411
        Me.LabelEx22.Text = "Total:"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_13.CbBuscarEntidad = Nothing
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbDecimals = CType(2, Byte)
        Me.text_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_13.CbEsRequerido = False
        Me.text_13.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_13.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_13.CbUserValues = Nothing
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Red
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.Location = New System.Drawing.Point(88, 32)
        Me.text_13.Name = "text_13"
        Me.text_13.ReadOnly = True
        Me.text_13.Size = New System.Drawing.Size(63, 20)
        Me.text_13.TabIndex = 10399
        Me.text_13.Tag = "13"
        Me.text_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_15
        '
        Me.text_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.CbBuscarEntidad = "tipiva"
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.text_15.ContextMenuStrip = Me.CMCombo
        Me.text_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.FormattingEnabled = True
        Me.text_15.Location = New System.Drawing.Point(29, 104)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(57, 21)
        Me.text_15.TabIndex = 10401
        Me.text_15.Tag = "15"
        '
        'LabelEx23
        '
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(2, 107)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx23.TabIndex = 10410
        Me.LabelEx23.Text = "IVA:"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx25
        '
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(6, 82)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx25.TabIndex = 10409
        Me.LabelEx25.Text = "Base Imp.:"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx26
        '
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(6, 12)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx26.TabIndex = 10408
        Me.LabelEx26.Text = "Imp. Líneas : "
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx37
        '
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(2, 34)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx37.TabIndex = 10407
        Me.LabelEx37.Text = "Desc.         "
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.White
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_27.CbBuscarEntidad = "CfgContador"
        Me.text_27.CbBuscarPosicion = 1
        Me.text_27.CbDecimals = CType(2, Byte)
        Me.text_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_27.CbEsRequerido = False
        Me.text_27.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_27.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.text_27.CbUserValues = Nothing
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Black
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.Location = New System.Drawing.Point(36, 21)
        Me.text_27.Name = "text_27"
        Me.text_27.Size = New System.Drawing.Size(99, 20)
        Me.text_27.TabIndex = 4324302
        '
        'text_22
        '
        Me.text_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_22.CbBuscarEntidad = "CfgContador"
        Me.text_22.CbBuscarPosicion = 0
        Me.text_22.CbDecimals = CType(2, Byte)
        Me.text_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_22.CbEsRequerido = False
        Me.text_22.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_22.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Red
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(37, 21)
        Me.text_22.Name = "text_22"
        Me.text_22.ReadOnly = True
        Me.text_22.Size = New System.Drawing.Size(11, 20)
        Me.text_22.TabIndex = 4324300
        Me.text_22.Tag = "22"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(34, 5)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx30.TabIndex = 4324299
        Me.LabelEx30.Text = "Contador"
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(34, 32)
        Me.text_12.MaxLength = 50
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(35, 20)
        Me.text_12.TabIndex = 4
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.White
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = Nothing
        Me.text_17.CbBuscarPosicion = 0
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(30, 129)
        Me.text_17.MaxLength = 50
        Me.text_17.Name = "text_17"
        Me.text_17.Size = New System.Drawing.Size(35, 20)
        Me.text_17.TabIndex = 4
        Me.text_17.Tag = "17"
        Me.text_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_21
        '
        Me.text_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_21.CbBuscarEntidad = Nothing
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbDecimals = CType(2, Byte)
        Me.text_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_21.CbEsRequerido = False
        Me.text_21.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Red
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(64, 175)
        Me.text_21.Name = "text_21"
        Me.text_21.ReadOnly = True
        Me.text_21.Size = New System.Drawing.Size(88, 20)
        Me.text_21.TabIndex = 10419
        Me.text_21.Tag = "21"
        Me.text_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_14.CbBuscarEntidad = Nothing
        Me.text_14.CbBuscarPosicion = 0
        Me.text_14.CbDecimals = CType(2, Byte)
        Me.text_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_14.CbEsRequerido = False
        Me.text_14.CbFormat = CLPTextBox.tbFormats.CadenaSinTildes
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(88, 80)
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(63, 20)
        Me.text_14.TabIndex = 10418
        Me.text_14.Tag = "14"
        Me.text_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
