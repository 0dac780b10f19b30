Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cliente_F_General))
        Me.UiTabPage1.Controls.Add(Me.lblDuraMax)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_19)
        Me.UiTabPage1.Controls.Add(Me.lbleuro)
        Me.UiTabPage1.Controls.Add(Me.cnpago_1)
        Me.UiTabPage1.Controls.Add(Me.BtnCnPago)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx54)
        Me.UiTabPage1.Controls.Add(Me.LabelEx53)
        Me.UiTabPage1.Controls.Add(Me.LabelEx50)
        Me.UiTabPage1.Controls.Add(Me.LabelEx48)
        Me.UiTabPage1.Controls.Add(Me.tipdiapago_4)
        Me.UiTabPage1.Controls.Add(Me.tipdiapago_3)
        Me.UiTabPage1.Controls.Add(Me.tipdiapago_1)
        Me.UiTabPage1.Controls.Add(Me.tipdiapago_2)
        Me.UiTabPage1.Controls.Add(Me.BtnDiaPago)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_16)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_15)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx47)
        Me.UiTabPage1.Controls.Add(Me.LabelEx45)
        Me.UiTabPage1.Controls.Add(Me.chkclianexo_4)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_12)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_13)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_9)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_11)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx28)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_7)
        Me.UiTabPage1.Controls.Add(Me.LabelEx27)
        Me.UiTabPage1.Controls.Add(Me.LabelEx40)
        Me.UiTabPage1.Controls.Add(Me.LabelEx18)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.cmbclianexo_8)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_6)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_5)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.lblclianexo)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.lblriesgo)
        Me.UiTabPage1.Controls.Add(Me.txtclianexo_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx35)
        Me.UiTabPage1.Controls.Add(Me.LabelEx90)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Key = "clianexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage1.TabIndex = 0
        Me.UiTabPage1.Tag = "180"
        Me.UiTabPage1.Text = "Anexo"
        '
        'cmbclianexo_20
        '
        Me.cmbclianexo_20.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_20.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_20.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_20.CbBuscarEntidad = "tipEntidadAseguradora"
        Me.cmbclianexo_20.CbBuscarPosicion = 0
        Me.cmbclianexo_20.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoIzquierda
        Me.cmbclianexo_20.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_20.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_20.FormattingEnabled = True
        Me.cmbclianexo_20.Location = New System.Drawing.Point(607, 162)
        Me.cmbclianexo_20.Name = "cmbclianexo_20"
        Me.cmbclianexo_20.Size = New System.Drawing.Size(182, 21)
        Me.cmbclianexo_20.TabIndex = 10177
        Me.cmbclianexo_20.Tag = "20"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(606, 146)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(125, 13)
        Me.LabelEx15.TabIndex = 10178
        Me.LabelEx15.Text = "Entidad Aseguradora"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(220, 46)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx6.TabIndex = 10176
        Me.LabelEx6.Text = "Condición Pago"
        '
        'cmbclianexo_17
        '
        Me.cmbclianexo_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbclianexo_17.CbBuscarEntidad = Nothing
        Me.cmbclianexo_17.CbBuscarPosicion = 0
        Me.cmbclianexo_17.CbDecimals = CType(2, Byte)
        Me.cmbclianexo_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cmbclianexo_17.CbEsRequerido = False
        Me.cmbclianexo_17.CbFormat = CLPTextBox.tbFormats.Texto
        Me.cmbclianexo_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cmbclianexo_17.CbUserValues = Nothing
        Me.cmbclianexo_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_17.ForeColor = System.Drawing.Color.Red
        Me.cmbclianexo_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_17.Location = New System.Drawing.Point(248, 228)
        Me.cmbclianexo_17.MaxLength = 20
        Me.cmbclianexo_17.Name = "cmbclianexo_17"
        Me.cmbclianexo_17.ReadOnly = True
        Me.cmbclianexo_17.Size = New System.Drawing.Size(187, 20)
        Me.cmbclianexo_17.TabIndex = 10
        Me.cmbclianexo_17.Tag = "17"
        Me.cmbclianexo_17.Visible = False
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(466, 48)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx69.TabIndex = 10173
        Me.LabelEx69.Text = "R.F."
        '
        'cnpago_3
        '
        Me.cnpago_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cnpago_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cnpago_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cnpago_3.CbBuscarEntidad = "cnpago"
        Me.cnpago_3.CbBuscarPosicion = 3
        Me.cnpago_3.CbDecimals = CType(2, Byte)
        Me.cnpago_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cnpago_3.CbEsRequerido = False
        Me.cnpago_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.cnpago_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cnpago_3.CbUserValues = Nothing
        Me.cnpago_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cnpago_3.ForeColor = System.Drawing.Color.Red
        Me.cnpago_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cnpago_3.Location = New System.Drawing.Point(466, 62)
        Me.cnpago_3.Name = "cnpago_3"
        Me.cnpago_3.ReadOnly = True
        Me.cnpago_3.Size = New System.Drawing.Size(28, 20)
        Me.cnpago_3.TabIndex = 10174
        Me.cnpago_3.Tag = "27"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(432, 48)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx68.TabIndex = 10171
        Me.LabelEx68.Text = "DPP"
        '
        'cnpago_2
        '
        Me.cnpago_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cnpago_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cnpago_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cnpago_2.CbBuscarEntidad = "cnpago"
        Me.cnpago_2.CbBuscarPosicion = 2
        Me.cnpago_2.CbDecimals = CType(2, Byte)
        Me.cnpago_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cnpago_2.CbEsRequerido = False
        Me.cnpago_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.cnpago_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cnpago_2.CbUserValues = Nothing
        Me.cnpago_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cnpago_2.ForeColor = System.Drawing.Color.Red
        Me.cnpago_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cnpago_2.Location = New System.Drawing.Point(432, 62)
        Me.cnpago_2.Name = "cnpago_2"
        Me.cnpago_2.ReadOnly = True
        Me.cnpago_2.Size = New System.Drawing.Size(28, 20)
        Me.cnpago_2.TabIndex = 10172
        Me.cnpago_2.Tag = "26"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(628, 8)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx59.TabIndex = 10170
        Me.LabelEx59.Text = "Nº Copias Factura"
        '
        'txtclianexo_18
        '
        Me.txtclianexo_18.BackColor = System.Drawing.Color.White
        Me.txtclianexo_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_18.CbBuscarEntidad = Nothing
        Me.txtclianexo_18.CbBuscarPosicion = 0
        Me.txtclianexo_18.CbDecimals = CType(2, Byte)
        Me.txtclianexo_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_18.CbEsRequerido = False
        Me.txtclianexo_18.CbFormat = CLPTextBox.tbFormats.SoloNumeros
        Me.txtclianexo_18.CbTipoTexto = CLPTextBox.TipTexto.Derecha
        Me.txtclianexo_18.CbUserValues = Nothing
        Me.txtclianexo_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_18.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_18.Location = New System.Drawing.Point(664, 24)
        Me.txtclianexo_18.Name = "txtclianexo_18"
        Me.txtclianexo_18.Size = New System.Drawing.Size(38, 20)
        Me.txtclianexo_18.TabIndex = 4
        Me.txtclianexo_18.Tag = "18"
        Me.txtclianexo_18.Text = "1"
        Me.txtclianexo_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDuraMax
        '
        Me.lblDuraMax.AutoSize = True
        Me.lblDuraMax.BackColor = System.Drawing.Color.Transparent
        Me.lblDuraMax.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDuraMax.Location = New System.Drawing.Point(728, 108)
        Me.lblDuraMax.Name = "lblDuraMax"
        Me.lblDuraMax.Size = New System.Drawing.Size(67, 13)
        Me.lblDuraMax.TabIndex = 10168
        Me.lblDuraMax.Text = "Dura. Máx."
        '
        'txtclianexo_19
        '
        Me.txtclianexo_19.BackColor = System.Drawing.Color.White
        Me.txtclianexo_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_19.CbBuscarEntidad = Nothing
        Me.txtclianexo_19.CbBuscarPosicion = 0
        Me.txtclianexo_19.CbDecimals = CType(2, Byte)
        Me.txtclianexo_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_19.CbEsRequerido = False
        Me.txtclianexo_19.CbFormat = CLPTextBox.tbFormats.SoloNumeros
        Me.txtclianexo_19.CbTipoTexto = CLPTextBox.TipTexto.Derecha
        Me.txtclianexo_19.CbUserValues = Nothing
        Me.txtclianexo_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_19.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_19.Location = New System.Drawing.Point(739, 123)
        Me.txtclianexo_19.Name = "txtclianexo_19"
        Me.txtclianexo_19.Size = New System.Drawing.Size(38, 20)
        Me.txtclianexo_19.TabIndex = 10
        Me.txtclianexo_19.Tag = "19"
        Me.txtclianexo_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbleuro
        '
        Me.lbleuro.AutoSize = True
        Me.lbleuro.BackColor = System.Drawing.Color.Transparent
        Me.lbleuro.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbleuro.Location = New System.Drawing.Point(706, 127)
        Me.lbleuro.Name = "lbleuro"
        Me.lbleuro.Size = New System.Drawing.Size(14, 13)
        Me.lbleuro.TabIndex = 64
        Me.lbleuro.Text = "€"
        '
        'cnpago_1
        '
        Me.cnpago_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cnpago_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cnpago_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cnpago_1.CbBuscarEntidad = "cnpago"
        Me.cnpago_1.CbBuscarPosicion = 1
        Me.cnpago_1.CbDecimals = CType(2, Byte)
        Me.cnpago_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cnpago_1.CbEsRequerido = False
        Me.cnpago_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.cnpago_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cnpago_1.CbUserValues = Nothing
        Me.cnpago_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cnpago_1.ForeColor = System.Drawing.Color.Red
        Me.cnpago_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.cnpago_1.Location = New System.Drawing.Point(223, 62)
        Me.cnpago_1.Name = "cnpago_1"
        Me.cnpago_1.ReadOnly = True
        Me.cnpago_1.Size = New System.Drawing.Size(203, 20)
        Me.cnpago_1.TabIndex = 3213
        Me.cnpago_1.Tag = "25"
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(193, 62)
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
        Me.BtnCnPago.TabIndex = 10163
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Condición de Pago")
        Me.BtnCnPago.Values.Text = ""
        '
        'txtclianexo_10
        '
        Me.txtclianexo_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_10.CbBuscarEntidad = "cnpago"
        Me.txtclianexo_10.CbBuscarPosicion = 0
        Me.txtclianexo_10.CbDecimals = CType(2, Byte)
        Me.txtclianexo_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_10.CbEsRequerido = False
        Me.txtclianexo_10.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclianexo_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtclianexo_10.CbUserValues = Nothing
        Me.txtclianexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_10.ForeColor = System.Drawing.Color.Red
        Me.txtclianexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_10.Location = New System.Drawing.Point(242, 62)
        Me.txtclianexo_10.Name = "txtclianexo_10"
        Me.txtclianexo_10.ReadOnly = True
        Me.txtclianexo_10.Size = New System.Drawing.Size(62, 20)
        Me.txtclianexo_10.TabIndex = 10165
        Me.txtclianexo_10.Tag = "10"
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(193, 8)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(111, 13)
        Me.LabelEx54.TabIndex = 67
        Me.LabelEx54.Text = "Tipo Identificación"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(744, 47)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx53.TabIndex = 67
        Me.LabelEx53.Text = "Día 3"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(685, 47)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx50.TabIndex = 67
        Me.LabelEx50.Text = "Día 2"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(630, 48)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx48.TabIndex = 67
        Me.LabelEx48.Text = "Día 1"
        '
        'tipdiapago_4
        '
        Me.tipdiapago_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tipdiapago_4.CbBuscarEntidad = "tipdiapago"
        Me.tipdiapago_4.CbBuscarPosicion = 4
        Me.tipdiapago_4.CbDecimals = CType(2, Byte)
        Me.tipdiapago_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tipdiapago_4.CbEsRequerido = False
        Me.tipdiapago_4.CbFormat = CLPTextBox.tbFormats.Texto
        Me.tipdiapago_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.tipdiapago_4.CbUserValues = Nothing
        Me.tipdiapago_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tipdiapago_4.ForeColor = System.Drawing.Color.Red
        Me.tipdiapago_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.tipdiapago_4.Location = New System.Drawing.Point(745, 62)
        Me.tipdiapago_4.Name = "tipdiapago_4"
        Me.tipdiapago_4.ReadOnly = True
        Me.tipdiapago_4.Size = New System.Drawing.Size(55, 20)
        Me.tipdiapago_4.TabIndex = 10164
        Me.tipdiapago_4.Tag = "24"
        '
        'tipdiapago_3
        '
        Me.tipdiapago_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tipdiapago_3.CbBuscarEntidad = "tipdiapago"
        Me.tipdiapago_3.CbBuscarPosicion = 3
        Me.tipdiapago_3.CbDecimals = CType(2, Byte)
        Me.tipdiapago_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tipdiapago_3.CbEsRequerido = False
        Me.tipdiapago_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.tipdiapago_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.tipdiapago_3.CbUserValues = Nothing
        Me.tipdiapago_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tipdiapago_3.ForeColor = System.Drawing.Color.Red
        Me.tipdiapago_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.tipdiapago_3.Location = New System.Drawing.Point(688, 62)
        Me.tipdiapago_3.Name = "tipdiapago_3"
        Me.tipdiapago_3.ReadOnly = True
        Me.tipdiapago_3.Size = New System.Drawing.Size(55, 20)
        Me.tipdiapago_3.TabIndex = 10164
        Me.tipdiapago_3.Tag = "23"
        '
        'tipdiapago_1
        '
        Me.tipdiapago_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tipdiapago_1.CbBuscarEntidad = "tipdiapago"
        Me.tipdiapago_1.CbBuscarPosicion = 1
        Me.tipdiapago_1.CbDecimals = CType(2, Byte)
        Me.tipdiapago_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tipdiapago_1.CbEsRequerido = False
        Me.tipdiapago_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.tipdiapago_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.tipdiapago_1.CbUserValues = Nothing
        Me.tipdiapago_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tipdiapago_1.ForeColor = System.Drawing.Color.Red
        Me.tipdiapago_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.tipdiapago_1.Location = New System.Drawing.Point(528, 62)
        Me.tipdiapago_1.Name = "tipdiapago_1"
        Me.tipdiapago_1.ReadOnly = True
        Me.tipdiapago_1.Size = New System.Drawing.Size(100, 20)
        Me.tipdiapago_1.TabIndex = 10164
        Me.tipdiapago_1.Tag = "21"
        '
        'tipdiapago_2
        '
        Me.tipdiapago_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tipdiapago_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tipdiapago_2.CbBuscarEntidad = "tipdiapago"
        Me.tipdiapago_2.CbBuscarPosicion = 2
        Me.tipdiapago_2.CbDecimals = CType(2, Byte)
        Me.tipdiapago_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tipdiapago_2.CbEsRequerido = False
        Me.tipdiapago_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.tipdiapago_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.tipdiapago_2.CbUserValues = Nothing
        Me.tipdiapago_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tipdiapago_2.ForeColor = System.Drawing.Color.Red
        Me.tipdiapago_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.tipdiapago_2.Location = New System.Drawing.Point(630, 62)
        Me.tipdiapago_2.Name = "tipdiapago_2"
        Me.tipdiapago_2.ReadOnly = True
        Me.tipdiapago_2.Size = New System.Drawing.Size(55, 20)
        Me.tipdiapago_2.TabIndex = 10164
        Me.tipdiapago_2.Tag = "22"
        '
        'BtnDiaPago
        '
        Me.BtnDiaPago.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnDiaPago.Location = New System.Drawing.Point(499, 62)
        Me.BtnDiaPago.Name = "BtnDiaPago"
        Me.BtnDiaPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnDiaPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnDiaPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDiaPago.StateNormal.Back.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnDiaPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDiaPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnDiaPago.StateNormal.Border.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Back.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDiaPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Back.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDiaPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.TabIndex = 10163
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
        'txtclianexo_16
        '
        Me.txtclianexo_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_16.CbBuscarEntidad = "tipdiapago"
        Me.txtclianexo_16.CbBuscarPosicion = 0
        Me.txtclianexo_16.CbDecimals = CType(2, Byte)
        Me.txtclianexo_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_16.CbEsRequerido = False
        Me.txtclianexo_16.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclianexo_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtclianexo_16.CbUserValues = Nothing
        Me.txtclianexo_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_16.ForeColor = System.Drawing.Color.Red
        Me.txtclianexo_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_16.Location = New System.Drawing.Point(528, 62)
        Me.txtclianexo_16.Name = "txtclianexo_16"
        Me.txtclianexo_16.ReadOnly = True
        Me.txtclianexo_16.Size = New System.Drawing.Size(22, 20)
        Me.txtclianexo_16.TabIndex = 104
        Me.txtclianexo_16.Tag = "16"
        '
        'txtclianexo_15
        '
        Me.txtclianexo_15.BackColor = System.Drawing.Color.White
        Me.txtclianexo_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_15.CbBuscarEntidad = Nothing
        Me.txtclianexo_15.CbBuscarPosicion = 0
        Me.txtclianexo_15.CbDecimals = CType(2, Byte)
        Me.txtclianexo_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_15.CbEsRequerido = False
        Me.txtclianexo_15.CbFormat = CLPTextBox.tbFormats.SoloNumeros
        Me.txtclianexo_15.CbTipoTexto = CLPTextBox.TipTexto.Derecha
        Me.txtclianexo_15.CbUserValues = Nothing
        Me.txtclianexo_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_15.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_15.Location = New System.Drawing.Point(200, 101)
        Me.txtclianexo_15.MaxLength = 15
        Me.txtclianexo_15.Name = "txtclianexo_15"
        Me.txtclianexo_15.Size = New System.Drawing.Size(187, 20)
        Me.txtclianexo_15.TabIndex = 7
        Me.txtclianexo_15.Tag = "15"
        Me.txtclianexo_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtclianexo_14
        '
        Me.txtclianexo_14.BackColor = System.Drawing.Color.White
        Me.txtclianexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_14.CbBuscarEntidad = Nothing
        Me.txtclianexo_14.CbBuscarPosicion = 0
        Me.txtclianexo_14.CbDecimals = CType(2, Byte)
        Me.txtclianexo_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_14.CbEsRequerido = False
        Me.txtclianexo_14.CbFormat = CLPTextBox.tbFormats.SoloNumeros
        Me.txtclianexo_14.CbTipoTexto = CLPTextBox.TipTexto.Derecha
        Me.txtclianexo_14.CbUserValues = Nothing
        Me.txtclianexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_14.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_14.Location = New System.Drawing.Point(8, 101)
        Me.txtclianexo_14.MaxLength = 15
        Me.txtclianexo_14.Name = "txtclianexo_14"
        Me.txtclianexo_14.Size = New System.Drawing.Size(187, 20)
        Me.txtclianexo_14.TabIndex = 6
        Me.txtclianexo_14.Tag = "14"
        Me.txtclianexo_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(200, 85)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx47.TabIndex = 64
        Me.LabelEx47.Text = "C.C. Ventas"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(8, 85)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx45.TabIndex = 64
        Me.LabelEx45.Text = "C.C. Cliente"
        '
        'chkclianexo_4
        '
        Me.chkclianexo_4.BackColor = System.Drawing.Color.Transparent
        Me.chkclianexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkclianexo_4.Location = New System.Drawing.Point(606, 83)
        Me.chkclianexo_4.Name = "chkclianexo_4"
        Me.chkclianexo_4.Size = New System.Drawing.Size(60, 23)
        Me.chkclianexo_4.TabIndex = 8
        Me.chkclianexo_4.Tag = "4"
        Me.chkclianexo_4.Text = "Riesgo"
        Me.chkclianexo_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmbclianexo_12
        '
        Me.cmbclianexo_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_12.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_12.CbBuscarEntidad = "tipagruparpedcli"
        Me.cmbclianexo_12.CbBuscarPosicion = 0
        Me.cmbclianexo_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoIzquierda
        Me.cmbclianexo_12.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_12.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_12.FormattingEnabled = True
        Me.cmbclianexo_12.Location = New System.Drawing.Point(211, 164)
        Me.cmbclianexo_12.Name = "cmbclianexo_12"
        Me.cmbclianexo_12.Size = New System.Drawing.Size(182, 21)
        Me.cmbclianexo_12.TabIndex = 12
        Me.cmbclianexo_12.Tag = "12"
        '
        'cmbclianexo_13
        '
        Me.cmbclianexo_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_13.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_13.CbBuscarEntidad = "tipagruparalbcli"
        Me.cmbclianexo_13.CbBuscarPosicion = 0
        Me.cmbclianexo_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoIzquierda
        Me.cmbclianexo_13.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_13.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_13.FormattingEnabled = True
        Me.cmbclianexo_13.Location = New System.Drawing.Point(399, 164)
        Me.cmbclianexo_13.Name = "cmbclianexo_13"
        Me.cmbclianexo_13.Size = New System.Drawing.Size(182, 21)
        Me.cmbclianexo_13.TabIndex = 13
        Me.cmbclianexo_13.Tag = "13"
        '
        'cmbclianexo_9
        '
        Me.cmbclianexo_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_9.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_9.CbBuscarEntidad = "tipformapago"
        Me.cmbclianexo_9.CbBuscarPosicion = 0
        Me.cmbclianexo_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoIzquierda
        Me.cmbclianexo_9.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_9.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_9.FormattingEnabled = True
        Me.cmbclianexo_9.Location = New System.Drawing.Point(8, 62)
        Me.cmbclianexo_9.Name = "cmbclianexo_9"
        Me.cmbclianexo_9.Size = New System.Drawing.Size(182, 21)
        Me.cmbclianexo_9.TabIndex = 5
        Me.cmbclianexo_9.Tag = "9"
        '
        'cmbclianexo_11
        '
        Me.cmbclianexo_11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_11.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_11.CbBuscarEntidad = "tipagruparprecli"
        Me.cmbclianexo_11.CbBuscarPosicion = 0
        Me.cmbclianexo_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoIzquierda
        Me.cmbclianexo_11.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_11.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_11.FormattingEnabled = True
    End Sub


End Class
