Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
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
        Me.BtnCnPago.TabIndex = 4324308
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición Pago")
        Me.BtnCnPago.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarCliBanco
        '
        Me.BtnBuscarCliBanco.Location = New System.Drawing.Point(414, 54)
        Me.BtnBuscarCliBanco.Name = "BtnBuscarCliBanco"
        Me.BtnBuscarCliBanco.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliBanco.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliBanco.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StateNormal.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliBanco.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY

        Me.BtnBuscarCliBanco.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.TabIndex = 4324310
        Me.BtnBuscarCliBanco.Tag = "clibanco"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliBanco, "Buscar Condición Pago")
        Me.BtnBuscarCliBanco.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarclidomiciliofact
        '
        Me.BtnBuscarclidomiciliofact.Location = New System.Drawing.Point(283, 91)
        Me.BtnBuscarclidomiciliofact.Name = "BtnBuscarclidomiciliofact"
        Me.BtnBuscarclidomiciliofact.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarclidomiciliofact.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StateNormal.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarclidomiciliofact.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY

        Me.BtnBuscarclidomiciliofact.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.TabIndex = 4324341
        Me.BtnBuscarclidomiciliofact.Tag = "clidomiciliofact"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarclidomiciliofact, "Buscar Domicilio")
        Me.BtnBuscarclidomiciliofact.Values.Text = My.Resources.Resources.cadena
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
        Me.NuevoMenuItem.Image = My.Resources.Resources.add2
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "pedventaseguimiento"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "-1"
        Me.UiTabPage1.Text = "Seguimiento"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.cmbpedventaanexo_4)
        Me.UiTabPage2.Controls.Add(Me.cmbpedventaanexo_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx27)
        Me.UiTabPage2.Controls.Add(Me.LabelEx28)
        Me.UiTabPage2.Controls.Add(Me.cmbpedventaanexo_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx29)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_0)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_1)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_5)
        Me.UiTabPage2.Controls.Add(Me.LabelEx18)
        Me.UiTabPage2.Key = "pedventaanexo"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "200"
        Me.UiTabPage2.Text = "Anexo"
        '
        'cmbpedventaanexo_4
        '
        Me.cmbpedventaanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventaanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventaanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbpedventaanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventaanexo_4.CbBuscarEntidad = "tipfirmaprob"
        Me.cmbpedventaanexo_4.CbBuscarPosicion = 0
        Me.cmbpedventaanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MINUSCULAS
        Me.cmbpedventaanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventaanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventaanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventaanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventaanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventaanexo_4.FormattingEnabled = True
        Me.cmbpedventaanexo_4.Location = New System.Drawing.Point(93, 67)
        Me.cmbpedventaanexo_4.Name = "cmbpedventaanexo_4"
        Me.cmbpedventaanexo_4.Size = New System.Drawing.Size(328, 21)
        Me.cmbpedventaanexo_4.TabIndex = 3
        Me.cmbpedventaanexo_4.Tag = "4"
        '
        'cmbpedventaanexo_3
        '
        Me.cmbpedventaanexo_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventaanexo_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventaanexo_3.BackColor = System.Drawing.Color.White
        Me.cmbpedventaanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventaanexo_3.CbBuscarEntidad = "tipfirmrev"
        Me.cmbpedventaanexo_3.CbBuscarPosicion = 0
        Me.cmbpedventaanexo_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MINUSCULAS
        Me.cmbpedventaanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventaanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventaanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventaanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventaanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventaanexo_3.FormattingEnabled = True
        Me.cmbpedventaanexo_3.Location = New System.Drawing.Point(93, 44)
        Me.cmbpedventaanexo_3.Name = "cmbpedventaanexo_3"
        Me.cmbpedventaanexo_3.Size = New System.Drawing.Size(328, 21)
        Me.cmbpedventaanexo_3.TabIndex = 2
        Me.cmbpedventaanexo_3.Tag = "3"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(23, 47)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx27.TabIndex = 10249
        Me.LabelEx27.Text = "Firma Rev."
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(11, 70)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx28.TabIndex = 10248
        Me.LabelEx28.Text = "Firma Aprob."
        '
        'cmbpedventaanexo_2
        '
        Me.cmbpedventaanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventaanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventaanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbpedventaanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventaanexo_2.CbBuscarEntidad = "tipfirmreal"
        Me.cmbpedventaanexo_2.CbBuscarPosicion = 0
        Me.cmbpedventaanexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MINUSCULAS
        Me.cmbpedventaanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventaanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventaanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventaanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventaanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventaanexo_2.FormattingEnabled = True
        Me.cmbpedventaanexo_2.Location = New System.Drawing.Point(93, 21)
        Me.cmbpedventaanexo_2.Name = "cmbpedventaanexo_2"
        Me.cmbpedventaanexo_2.Size = New System.Drawing.Size(328, 21)
        Me.cmbpedventaanexo_2.TabIndex = 1
        Me.cmbpedventaanexo_2.Tag = "2"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(23, 28)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx29.TabIndex = 10247
        Me.LabelEx29.Text = "Firma Real"
        '
        'txtpedventaanexo_0
        '
        Me.txtpedventaanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_0.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtpedventaanexo_0.CbBuscarPosicion = 0
        Me.txtpedventaanexo_0.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_0.CbEsRequerido = False
        Me.txtpedventaanexo_0.CbFormat = CLPTextBox.tbFormats.TEXTO
        Me.txtpedventaanexo_0.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventaanexo_0.CbUserValues = Nothing
        Me.txtpedventaanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedventaanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_0.Location = New System.Drawing.Point(147, 45)
        Me.txtpedventaanexo_0.Name = "txtpedventaanexo_0"
        Me.txtpedventaanexo_0.ReadOnly = True
        Me.txtpedventaanexo_0.Size = New System.Drawing.Size(43, 20)
        Me.txtpedventaanexo_0.TabIndex = 10240
        Me.txtpedventaanexo_0.Tag = "0"
        '
        'txtpedventaanexo_1
        '
        Me.txtpedventaanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtpedventaanexo_1.CbBuscarPosicion = 0
        Me.txtpedventaanexo_1.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_1.CbEsRequerido = False
        Me.txtpedventaanexo_1.CbFormat = CLPTextBox.tbFormats.TEXTO
        Me.txtpedventaanexo_1.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventaanexo_1.CbUserValues = Nothing
        Me.txtpedventaanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedventaanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_1.Location = New System.Drawing.Point(192, 45)
        Me.txtpedventaanexo_1.Name = "txtpedventaanexo_1"
        Me.txtpedventaanexo_1.ReadOnly = True
        Me.txtpedventaanexo_1.Size = New System.Drawing.Size(18, 20)
        Me.txtpedventaanexo_1.TabIndex = 10239
        Me.txtpedventaanexo_1.Tag = "1"
        '
        'txtpedventaanexo_5
        '
        Me.txtpedventaanexo_5.BackColor = System.Drawing.Color.White
        Me.txtpedventaanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_5.CbBuscarEntidad = Nothing
        Me.txtpedventaanexo_5.CbBuscarPosicion = 0
        Me.txtpedventaanexo_5.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_5.CbEsRequerido = False
        Me.txtpedventaanexo_5.CbFormat = CLPTextBox.tbFormats.TEXTO
        Me.txtpedventaanexo_5.CbTipoTexto = CLPTextBox.TipTexto.MINUSCULAS
        Me.txtpedventaanexo_5.CbUserValues = Nothing
        Me.txtpedventaanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedventaanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_5.Location = New System.Drawing.Point(23, 109)
        Me.txtpedventaanexo_5.Multiline = True
        Me.txtpedventaanexo_5.Name = "txtpedventaanexo_5"
        Me.txtpedventaanexo_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventaanexo_5.Size = New System.Drawing.Size(632, 55)
        Me.txtpedventaanexo_5.TabIndex = 4
        Me.txtpedventaanexo_5.Tag = "5"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(21, 93)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 10235
        Me.LabelEx18.Text = "Observaciones"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.Btn_Pry)
        Me.UiTabPage3.Controls.Add(Me.LabelEx62)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_21)
        Me.UiTabPage3.Controls.Add(Me.LabelEx61)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_20)
        Me.UiTabPage3.Controls.Add(Me.LabelEx13)
        Me.UiTabPage3.Controls.Add(Me.LabelEx57)
        Me.UiTabPage3.Controls.Add(Me.LabelEx26)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.LabelEx34)
        Me.UiTabPage3.Controls.Add(Me.LabelEx48)
        Me.UiTabPage3.Controls.Add(Me.LabelEx21)
        Me.UiTabPage3.Controls.Add(Me.LabelEx20)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_18)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_19)
        Me.UiTabPage3.Controls.Add(Me.chkpedventalinea_17)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_7)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_8)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_13)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_6)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_9)
        Me.UiTabPage3.Controls.Add(Me.cmbpedventalinea_16)
        Me.UiTabPage3.Controls.Add(Me.LabelEx15)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_5)
        Me.UiTabPage3.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_15)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_4)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_12)
        Me.UiTabPage3.Controls.Add(Me.cmbpedventalinea_11)
        Me.UiTabPage3.Controls.Add(Me.LabelEx3)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_10)
        Me.UiTabPage3.Controls.Add(Me.LabelEx24)
        Me.UiTabPage3.Controls.Add(Me.LabelEx6)
        Me.UiTabPage3.Controls.Add(Me.LabelEx12)
        Me.UiTabPage3.Controls.Add(Me.LabelEx19)
        Me.UiTabPage3.Controls.Add(Me.LabelEx22)
        Me.UiTabPage3.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage3.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarPreLinea)
        Me.UiTabPage3.Controls.Add(Me.LabelEx33)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_3)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_14)
        Me.UiTabPage3.Controls.Add(Me.LabelEx35)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_2)
        Me.UiTabPage3.Controls.Add(Me.LabelEx36)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_1)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx25)
        Me.UiTabPage3.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage3.Key = "pedventalinea"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "200"
        Me.UiTabPage3.Text = "Línea"
        '
        'Btn_Pry
        '
        Me.Btn_Pry.Location = New System.Drawing.Point(7, 215)
        Me.Btn_Pry.Name = "Btn_Pry"
        Me.Btn_Pry.Size = New System.Drawing.Size(109, 21)
        Me.Btn_Pry.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Pry.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.TabIndex = 4324324
        Me.Btn_Pry.Tag = "CfgContador"
        Me.Btn_Pry.Values.Text = "Asignar Proyecto"
        '
        'LabelEx62
        '
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(521, 1)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx62.TabIndex = 10299
        Me.LabelEx62.Text = "Cantidad:"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtpedventalinea_21
        '
        Me.txtpedventalinea_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_21.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_21.CbBuscarPosicion = 0
        Me.txtpedventalinea_21.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_21.CbEsRequerido = False
        Me.txtpedventalinea_21.CbFormat = CLPTextBox.tbFormats.NUMERO
        Me.txtpedventalinea_21.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventalinea_21.CbUserValues = Nothing
        Me.txtpedventalinea_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_21.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_21.Location = New System.Drawing.Point(609, 61)
        Me.txtpedventalinea_21.MaxLength = 50
        Me.txtpedventalinea_21.Name = "txtpedventalinea_21"
        Me.txtpedventalinea_21.ReadOnly = True
        Me.txtpedventalinea_21.Size = New System.Drawing.Size(82, 20)
        Me.txtpedventalinea_21.TabIndex = 2
        Me.txtpedventalinea_21.Tag = "21"
        Me.txtpedventalinea_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx61
        '
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(521, 64)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx61.TabIndex = 10299
        Me.LabelEx61.Text = "Servida :"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtpedventalinea_20
        '
        Me.txtpedventalinea_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_20.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_20.CbBuscarPosicion = 0
        Me.txtpedventalinea_20.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_20.CbEsRequerido = False
        Me.txtpedventalinea_20.CbFormat = CLPTextBox.tbFormats.NUMERO
        Me.txtpedventalinea_20.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventalinea_20.CbUserValues = Nothing
        Me.txtpedventalinea_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_20.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_20.Location = New System.Drawing.Point(609, 38)
        Me.txtpedventalinea_20.MaxLength = 50
        Me.txtpedventalinea_20.Name = "txtpedventalinea_20"
        Me.txtpedventalinea_20.ReadOnly = True
        Me.txtpedventalinea_20.Size = New System.Drawing.Size(82, 20)
        Me.txtpedventalinea_20.TabIndex = 2
        Me.txtpedventalinea_20.Tag = "20"
        Me.txtpedventalinea_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(521, 41)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx13.TabIndex = 10299
        Me.LabelEx13.Text = "Pte. Servir :"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(7, 39)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx57.TabIndex = 74758
        Me.LabelEx57.Text = "Orden :"
        '
        'LabelEx26
        '
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(695, 137)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx26.TabIndex = 74783
        Me.LabelEx26.Text = "€"
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx31
        '
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(695, 161)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx31.TabIndex = 74782
        Me.LabelEx31.Text = "€"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx34
        '
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(695, 90)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx34.TabIndex = 74781
        Me.LabelEx34.Text = "€"
        Me.LabelEx34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx48
        '
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(695, 114)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx48.TabIndex = 74780
        Me.LabelEx48.Text = "€"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(383, 215)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx21.TabIndex = 74766
        Me.LabelEx21.Text = "Seguimiento Precio"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(458, 194)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx20.TabIndex = 74765
        Me.LabelEx20.Text = "Tarifa"
        '
        'txtpedventalinea_18
        '
        Me.txtpedventalinea_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_18.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_18.CbBuscarPosicion = 0
        Me.txtpedventalinea_18.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_18.CbEsRequerido = False
        Me.txtpedventalinea_18.CbFormat = CLPTextBox.tbFormats.TEXTO
        Me.txtpedventalinea_18.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventalinea_18.CbUserValues = Nothing
        Me.txtpedventalinea_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_18.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_18.Location = New System.Drawing.Point(500, 189)
        Me.txtpedventalinea_18.MaxLength = 50
        Me.txtpedventalinea_18.Name = "txtpedventalinea_18"
        Me.txtpedventalinea_18.ReadOnly = True
        Me.txtpedventalinea_18.Size = New System.Drawing.Size(208, 20)
        Me.txtpedventalinea_18.TabIndex = 74764
        Me.txtpedventalinea_18.Tag = "18"
        '
        'txtpedventalinea_19
        '
        Me.txtpedventalinea_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_19.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_19.CbBuscarPosicion = 0
        Me.txtpedventalinea_19.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_19.CbEsRequerido = False
        Me.txtpedventalinea_19.CbFormat = CLPTextBox.tbFormats.TEXTO
        Me.txtpedventalinea_19.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventalinea_19.CbUserValues = Nothing
        Me.txtpedventalinea_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_19.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_19.Location = New System.Drawing.Point(500, 212)
        Me.txtpedventalinea_19.MaxLength = 50
        Me.txtpedventalinea_19.Name = "txtpedventalinea_19"
        Me.txtpedventalinea_19.ReadOnly = True
        Me.txtpedventalinea_19.Size = New System.Drawing.Size(208, 20)
        Me.txtpedventalinea_19.TabIndex = 74763
        Me.txtpedventalinea_19.Tag = "19"
        '
        'chkpedventalinea_17
        '
        Me.chkpedventalinea_17.BackColor = System.Drawing.Color.Transparent
        Me.chkpedventalinea_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpedventalinea_17.Location = New System.Drawing.Point(383, 9)
        Me.chkpedventalinea_17.Name = "chkpedventalinea_17"
        Me.chkpedventalinea_17.Size = New System.Drawing.Size(125, 23)
        Me.chkpedventalinea_17.TabIndex = 74762
        Me.chkpedventalinea_17.Tag = "17"
        Me.chkpedventalinea_17.Text = "Generado Compra"
        Me.chkpedventalinea_17.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtpedventalinea_7
        '
        Me.txtpedventalinea_7.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_7.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_7.CbBuscarPosicion = 0
        Me.txtpedventalinea_7.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_7.CbEsRequerido = False
        Me.txtpedventalinea_7.CbFormat = CLPTextBox.tbFormats.IMPORTE
        Me.txtpedventalinea_7.CbTipoTexto = CLPTextBox.TipTexto.MINUSCULAS
        Me.txtpedventalinea_7.CbUserValues = Nothing
        Me.txtpedventalinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_7.Location = New System.Drawing.Point(610, 87)
        Me.txtpedventalinea_7.MaxLength = 50
        Me.txtpedventalinea_7.Name = "txtpedventalinea_7"
        Me.txtpedventalinea_7.Size = New System.Drawing.Size(82, 20)
        Me.txtpedventalinea_7.TabIndex = 2
        Me.txtpedventalinea_7.Tag = "7"
        Me.txtpedventalinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_8
        '
        Me.txtpedventalinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_8.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_8.CbBuscarPosicion = 0
        Me.txtpedventalinea_8.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_8.CbEsRequerido = False
        Me.txtpedventalinea_8.CbFormat = CLPTextBox.tbFormats.NUMERO
        Me.txtpedventalinea_8.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventalinea_8.CbUserValues = Nothing
        Me.txtpedventalinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_8.Location = New System.Drawing.Point(610, 110)
        Me.txtpedventalinea_8.MaxLength = 50
        Me.txtpedventalinea_8.Name = "txtpedventalinea_8"
        Me.txtpedventalinea_8.ReadOnly = True
        Me.txtpedventalinea_8.Size = New System.Drawing.Size(82, 20)
        Me.txtpedventalinea_8.TabIndex = 74761
        Me.txtpedventalinea_8.Tag = "8"
        Me.txtpedventalinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_13
        '
        Me.txtpedventalinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_13.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_13.CbBuscarPosicion = 0
        Me.txtpedventalinea_13.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_13.CbEsRequerido = False
        Me.txtpedventalinea_13.CbFormat = CLPTextBox.tbFormats.NUMERO
        Me.txtpedventalinea_13.CbTipoTexto = CLPTextBox.TipTexto.NORMAL
        Me.txtpedventalinea_13.CbUserValues = Nothing
        Me.txtpedventalinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_13.Location = New System.Drawing.Point(598, 157)
        Me.txtpedventalinea_13.MaxLength = 50
        Me.txtpedventalinea_13.Name = "txtpedventalinea_13"
        Me.txtpedventalinea_13.ReadOnly = True
        Me.txtpedventalinea_13.Size = New System.Drawing.Size(94, 20)
        Me.txtpedventalinea_13.TabIndex = 74760
        Me.txtpedventalinea_13.Tag = "13"
        Me.txtpedventalinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_6
        '
        Me.txtpedventalinea_6.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_6.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_6.CbBuscarPosicion = 0
        Me.txtpedventalinea_6.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_6.CbEsRequerido = False
        Me.txtpedventalinea_6.CbFormat = CLPTextBox.tbFormats.NUMERO
        Me.txtpedventalinea_6.CbTipoTexto = CLPTextBox.TipTexto.MINUSCULAS
        Me.txtpedventalinea_6.CbUserValues = Nothing
        Me.txtpedventalinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_6.Location = New System.Drawing.Point(609, 16)
        Me.txtpedventalinea_6.MaxLength = 50
        Me.txtpedventalinea_6.Name = "txtpedventalinea_6"
    End Sub

End Class
