Partial Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PryGestion_F_General))
        '
        'txtprydepuracion_0
        '
        Me.txtprydepuracion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprydepuracion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprydepuracion_0.CbBuscarEntidad = Nothing
        Me.txtprydepuracion_0.CbBuscarPosicion = 0
        Me.txtprydepuracion_0.CbDecimals = CType(2, Byte)
        Me.txtprydepuracion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprydepuracion_0.CbEsRequerido = False
        Me.txtprydepuracion_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprydepuracion_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprydepuracion_0.CbUserValues = Nothing
        Me.txtprydepuracion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprydepuracion_0.ForeColor = System.Drawing.Color.Red
        Me.txtprydepuracion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprydepuracion_0.Location = New System.Drawing.Point(58, 75)
        Me.txtprydepuracion_0.Name = "txtprydepuracion_0"
        Me.txtprydepuracion_0.ReadOnly = True
        Me.txtprydepuracion_0.Size = New System.Drawing.Size(21, 20)
        Me.txtprydepuracion_0.TabIndex = 21240
        Me.txtprydepuracion_0.Tag = "0"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(312, 37)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(175, 13)
        Me.LabelEx32.TabIndex = 21238
        Me.LabelEx32.Text = "Desarrollo Base/Presentación"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(354, 58)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx31.TabIndex = 21238
        Me.LabelEx31.Text = "Ruta"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(25, 60)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx30.TabIndex = 21238
        Me.LabelEx30.Text = "Nombre"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(32, 20)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx26.TabIndex = 21238
        Me.LabelEx26.Text = "Proyecto : "
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5})
        Me.ShapeContainer3.Size = New System.Drawing.Size(970, 305)
        Me.ShapeContainer3.TabIndex = 21244
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(18, 26)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(669, 73)
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.Lime
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.Location = New System.Drawing.Point(809, 11)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(90, 23)
        Me.text_8.TabIndex = 10180
        Me.text_8.Tag = "8"
        Me.text_8.Text = "LIBRE"
        Me.text_8.Visible = False
        Me.text_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = Nothing
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(9, 92)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(592, 20)
        Me.text_7.TabIndex = 10182
        Me.text_7.Tag = "7"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.AliceBlue
        Me.text_6.Enabled = False
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.Location = New System.Drawing.Point(671, 11)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(112, 23)
        Me.text_6.TabIndex = 10181
        Me.text_6.Tag = "6"
        Me.text_6.Text = "Desarrollo Base"
        Me.text_6.Visible = False
        Me.text_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(7, 39)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx27.TabIndex = 10175
        Me.LabelEx27.Text = "Proyecto : "
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(494, -3)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx28.TabIndex = 10177
        Me.LabelEx28.Text = "Tipo"
        Me.LabelEx28.Visible = False
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(9, 78)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx29.TabIndex = 10176
        Me.LabelEx29.Text = "Ruta Del Servidor"
        '
        'MiPc
        '
        Me.MiPc.FileName = "OpenFileDialog1"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = Nothing
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(10, 55)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(487, 20)
        Me.text_5.TabIndex = 10185
        Me.text_5.Tag = "5"
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.White
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Black
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(503, 55)
        Me.text_11.Name = "text_11"
        Me.text_11.Size = New System.Drawing.Size(100, 20)
        Me.text_11.TabIndex = 10186
        Me.text_11.Tag = "11"
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = "CfgContador"
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Red
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(637, 55)
        Me.text_12.Name = "text_12"
        Me.text_12.ReadOnly = True
        Me.text_12.Size = New System.Drawing.Size(18, 20)
        Me.text_12.TabIndex = 4324300
        Me.text_12.Tag = "12"
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.White
        Me.text_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_14.CbBuscarEntidad = Nothing
        Me.text_14.CbBuscarPosicion = 0
        Me.text_14.CbDecimals = CType(2, Byte)
        Me.text_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_14.CbEsRequerido = False
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Black
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(690, 92)
        Me.text_14.Name = "text_14"
        Me.text_14.Size = New System.Drawing.Size(213, 20)
        Me.text_14.TabIndex = 4324302
        Me.text_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(744, 39)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx35.TabIndex = 4324303
        Me.LabelEx35.Text = "Estado Factura"
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(699, 76)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx36.TabIndex = 4324304
        Me.LabelEx36.Text = "Cod. Obra Cliente"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(509, 41)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx37.TabIndex = 4324305
        Me.LabelEx37.Text = "Núm. Oficial"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(629, 41)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx38.TabIndex = 4324306
        Me.LabelEx38.Text = "Contador"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(7, 115)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx39.TabIndex = 4324309
        Me.LabelEx39.Text = "Ubicación"
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_15.CbBuscarEntidad = Nothing
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbDecimals = CType(2, Byte)
        Me.text_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_15.CbEsRequerido = False
        Me.text_15.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(9, 131)
        Me.text_15.Name = "text_15"
        Me.text_15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_15.Size = New System.Drawing.Size(731, 20)
        Me.text_15.TabIndex = 4324308
        Me.text_15.Tag = "15"
        '
        'text_19
        '
        Me.text_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_19.CbBuscarEntidad = "CfgContador"
        Me.text_19.CbBuscarPosicion = 1
        Me.text_19.CbDecimals = CType(2, Byte)
        Me.text_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_19.CbEsRequerido = False
        Me.text_19.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Red
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(633, 55)
        Me.text_19.Name = "text_19"
        Me.text_19.ReadOnly = True
        Me.text_19.Size = New System.Drawing.Size(110, 20)
        Me.text_19.TabIndex = 4324311
        Me.text_19.Tag = ""
        '
        'text_16
        '
        Me.text_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_16.BackColor = System.Drawing.Color.White
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.CbBuscarEntidad = "tipEstadopry"
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_16.ContextMenuStrip = Me.CMCombo
        Me.text_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Black
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.FormattingEnabled = True
        Me.text_16.Location = New System.Drawing.Point(746, 130)
        Me.text_16.Name = "text_16"
        Me.text_16.Size = New System.Drawing.Size(156, 21)
        Me.text_16.TabIndex = 4324312
        Me.text_16.Tag = "16"
        '
        'text_13
        '
        Me.text_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_13.BackColor = System.Drawing.Color.White
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.CbBuscarEntidad = "tipestadoAlVenta"
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_13.ContextMenuStrip = Me.CMCombo
        Me.text_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.FormattingEnabled = True
        Me.text_13.Location = New System.Drawing.Point(746, 54)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(156, 21)
        Me.text_13.TabIndex = 4324313
        Me.text_13.Tag = "13"
        '
        'text_4
        '
        Me.text_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.CbBuscarEntidad = "tipprygestion"
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_4.ContextMenuStrip = Me.CMCombo
        Me.text_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.FormattingEnabled = True
        Me.text_4.Location = New System.Drawing.Point(497, 17)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(156, 21)
        Me.text_4.TabIndex = 4324314
        Me.text_4.Tag = "4"
        Me.text_4.Visible = False
        '
        'UiTabPage18
        '
        Me.UiTabPage18.Controls.Add(Me.personal_7)
        Me.UiTabPage18.Controls.Add(Me.personal_10)
        Me.UiTabPage18.Controls.Add(Me.personal_9)
        Me.UiTabPage18.Controls.Add(Me.personal_8)
        Me.UiTabPage18.Controls.Add(Me.LabelEx41)
        Me.UiTabPage18.Controls.Add(Me.chkprypersonal_3)
        Me.UiTabPage18.Controls.Add(Me.txtprypersonal_2)
        Me.UiTabPage18.Controls.Add(Me.txtprypersonal_1)
        Me.UiTabPage18.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage18.Controls.Add(Me.LabelEx40)
        Me.UiTabPage18.Controls.Add(Me.txtprypersonal_0)
        Me.UiTabPage18.Key = "prypersonal"
        Me.UiTabPage18.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage18.Name = "UiTabPage18"
        Me.UiTabPage18.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage18.TabIndex = 23
        Me.UiTabPage18.Tag = "300"
        Me.UiTabPage18.Text = "Personal"
        '
        'personal_7
        '
        Me.personal_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_7.CbBuscarEntidad = "personal"
        Me.personal_7.CbBuscarPosicion = 4
        Me.personal_7.CbDecimals = CType(2, Byte)
        Me.personal_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_7.CbEsRequerido = False
        Me.personal_7.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_7.CbUserValues = Nothing
        Me.personal_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_7.ForeColor = System.Drawing.Color.Red
        Me.personal_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_7.Location = New System.Drawing.Point(69, 80)
        Me.personal_7.Name = "personal_7"
        Me.personal_7.ReadOnly = True
        Me.personal_7.Size = New System.Drawing.Size(276, 20)
        Me.personal_7.TabIndex = 4324346
        Me.personal_7.Tag = "4"
        '
        'personal_10
        '
        Me.personal_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_10.CbBuscarEntidad = "personal"
        Me.personal_10.CbBuscarPosicion = 3
        Me.personal_10.CbDecimals = CType(2, Byte)
        Me.personal_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_10.CbEsRequerido = False
        Me.personal_10.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_10.CbUserValues = Nothing
        Me.personal_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_10.ForeColor = System.Drawing.Color.Red
        Me.personal_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_10.Location = New System.Drawing.Point(248, 41)
        Me.personal_10.Name = "personal_10"
        Me.personal_10.ReadOnly = True
        Me.personal_10.Size = New System.Drawing.Size(31, 20)
        Me.personal_10.TabIndex = 4324356
        Me.personal_10.Tag = "7"
        '
        'personal_9
        '
        Me.personal_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_9.CbBuscarEntidad = "personal"
        Me.personal_9.CbBuscarPosicion = 2
        Me.personal_9.CbDecimals = CType(2, Byte)
        Me.personal_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_9.CbEsRequerido = False
        Me.personal_9.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal_9.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_9.CbUserValues = Nothing
        Me.personal_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_9.ForeColor = System.Drawing.Color.Red
        Me.personal_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_9.Location = New System.Drawing.Point(214, 41)
        Me.personal_9.Name = "personal_9"
        Me.personal_9.ReadOnly = True
        Me.personal_9.Size = New System.Drawing.Size(31, 20)
        Me.personal_9.TabIndex = 4324355
        Me.personal_9.Tag = "6"
        '
        'personal_8
        '
        Me.personal_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_8.CbBuscarEntidad = "personal"
        Me.personal_8.CbBuscarPosicion = 1
        Me.personal_8.CbDecimals = CType(2, Byte)
        Me.personal_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_8.CbEsRequerido = False
        Me.personal_8.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_8.CbUserValues = Nothing
        Me.personal_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_8.ForeColor = System.Drawing.Color.Red
        Me.personal_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_8.Location = New System.Drawing.Point(180, 41)
        Me.personal_8.Name = "personal_8"
        Me.personal_8.ReadOnly = True
        Me.personal_8.Size = New System.Drawing.Size(31, 20)
        Me.personal_8.TabIndex = 4324354
        Me.personal_8.Tag = "5"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(351, 30)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx41.TabIndex = 4324353
        Me.LabelEx41.Text = "Responsable"
        '
        'chkprypersonal_3
        '
        Me.chkprypersonal_3.BackColor = System.Drawing.Color.Transparent
        Me.chkprypersonal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprypersonal_3.Location = New System.Drawing.Point(383, 43)
        Me.chkprypersonal_3.Name = "chkprypersonal_3"
        Me.chkprypersonal_3.Size = New System.Drawing.Size(14, 19)
        Me.chkprypersonal_3.TabIndex = 4324351
        Me.chkprypersonal_3.Tag = "3"
        Me.chkprypersonal_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtprypersonal_2
        '
        Me.txtprypersonal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprypersonal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprypersonal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprypersonal_2.CbBuscarEntidad = "personal"
        Me.txtprypersonal_2.CbBuscarPosicion = 0
        Me.txtprypersonal_2.CbDecimals = CType(2, Byte)
        Me.txtprypersonal_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprypersonal_2.CbEsRequerido = False
        Me.txtprypersonal_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprypersonal_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprypersonal_2.CbUserValues = Nothing
        Me.txtprypersonal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprypersonal_2.ForeColor = System.Drawing.Color.Red
        Me.txtprypersonal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprypersonal_2.Location = New System.Drawing.Point(143, 41)
        Me.txtprypersonal_2.Name = "txtprypersonal_2"
        Me.txtprypersonal_2.ReadOnly = True
        Me.txtprypersonal_2.Size = New System.Drawing.Size(31, 20)
        Me.txtprypersonal_2.TabIndex = 4324350
        Me.txtprypersonal_2.Tag = "2"
        '
        'txtprypersonal_1
        '
        Me.txtprypersonal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprypersonal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprypersonal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprypersonal_1.CbBuscarEntidad = Nothing
        Me.txtprypersonal_1.CbBuscarPosicion = 0
        Me.txtprypersonal_1.CbDecimals = CType(2, Byte)
        Me.txtprypersonal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprypersonal_1.CbEsRequerido = False
        Me.txtprypersonal_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprypersonal_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprypersonal_1.CbUserValues = Nothing
        Me.txtprypersonal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprypersonal_1.ForeColor = System.Drawing.Color.Red
        Me.txtprypersonal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprypersonal_1.Location = New System.Drawing.Point(106, 41)
        Me.txtprypersonal_1.Name = "txtprypersonal_1"
        Me.txtprypersonal_1.ReadOnly = True
        Me.txtprypersonal_1.Size = New System.Drawing.Size(31, 20)
        Me.txtprypersonal_1.TabIndex = 4324349
        Me.txtprypersonal_1.Tag = "1"
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(41, 41)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleScale
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleScale
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleScale
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleScale
        Me.BtnBuscarPersonal.TabIndex = 4324348
        Me.BtnBuscarPersonal.Tag = "personal"
        Me.BtnBuscarPersonal.Values.Text = ""
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(57, 25)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx40.TabIndex = 4324347
        Me.LabelEx40.Text = "Personal"
        '
        'txtprypersonal_0
        '
        Me.txtprypersonal_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprypersonal_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprypersonal_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprypersonal_0.CbBuscarEntidad = Nothing
        Me.txtprypersonal_0.CbBuscarPosicion = 0
        Me.txtprypersonal_0.CbDecimals = CType(2, Byte)
        Me.txtprypersonal_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprypersonal_0.CbEsRequerido = False
        Me.txtprypersonal_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprypersonal_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprypersonal_0.CbUserValues = Nothing
        Me.txtprypersonal_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprypersonal_0.ForeColor = System.Drawing.Color.Red
        Me.txtprypersonal_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprypersonal_0.Location = New System.Drawing.Point(69, 41)
        Me.txtprypersonal_0.Name = "txtprypersonal_0"
        Me.txtprypersonal_0.ReadOnly = True
        Me.txtprypersonal_0.Size = New System.Drawing.Size(31, 20)
        Me.txtprypersonal_0.TabIndex = 4324345
        Me.txtprypersonal_0.Tag = "0"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(744, 114)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx42.TabIndex = 4324315
        Me.LabelEx42.Text = "Estado del Proyecto"
        '
        'UiTabPage19
        '
        Me.UiTabPage19.Key = "prypartestrabajo"
        Me.UiTabPage19.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage19.Name = "UiTabPage19"
        Me.UiTabPage19.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage19.TabIndex = 24
        Me.UiTabPage19.Tag = "-1"
        '
        'UiTabPage20
        '
        Me.UiTabPage20.Key = "prycostehora"
        Me.UiTabPage20.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage20.Name = "UiTabPage20"
        Me.UiTabPage20.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage20.TabIndex = 25
        Me.UiTabPage20.Tag = "250"
        '
        'UiTabPage21
        '
        Me.UiTabPage21.Key = "prypedidoemitido"
        Me.UiTabPage21.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPage21.Name = "UiTabPage21"
        Me.UiTabPage21.Size = New System.Drawing.Size(0, 0)
        Me.UiTabPage21.TabIndex = 26
        Me.UiTabPage21.Tag = "-1"
        Me.UiTabPage21.Text = "Pedido Emitido"
        '
        'UiTabPage22
        '
        Me.UiTabPage22.Key = "prypedidorecibido"
        Me.UiTabPage22.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage22.Name = "UiTabPage22"
        Me.UiTabPage22.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage22.TabIndex = 27
        Me.UiTabPage22.Tag = "-1"
        Me.UiTabPage22.Text = "Pedido Recibido"
        '
        'GBPresupuesto
        '
        Me.GBPresupuesto.Controls.Add(Me.BtnCliente)
        Me.GBPresupuesto.Controls.Add(Me.LabelEx46)
        Me.GBPresupuesto.Controls.Add(Me.txtClientePre)
        Me.GBPresupuesto.Controls.Add(Me.txtDesPre)
        Me.GBPresupuesto.Controls.Add(Me.BtnPresupuesto)
        Me.GBPresupuesto.Location = New System.Drawing.Point(491, -1)
        Me.GBPresupuesto.Name = "GBPresupuesto"
        Me.GBPresupuesto.Size = New System.Drawing.Size(412, 41)
        Me.GBPresupuesto.TabIndex = 4324316
        Me.GBPresupuesto.TabStop = False
        Me.GBPresupuesto.Text = "Presupuesto"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(177, 5)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx46.TabIndex = 4324307
        Me.LabelEx46.Text = "Razon Social :"
        '
        'txtClientePre
        '
        Me.txtClientePre.BackColor = System.Drawing.Color.White
        Me.txtClientePre.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtClientePre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClientePre.CbBuscarEntidad = "presupuesto"
        Me.txtClientePre.CbBuscarPosicion = 0
        Me.txtClientePre.CbDecimals = CType(2, Byte)
        Me.txtClientePre.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtClientePre.CbEsRequerido = False
        Me.txtClientePre.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtClientePre.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtClientePre.CbUserValues = Nothing
        Me.txtClientePre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtClientePre.ForeColor = System.Drawing.Color.Black
        Me.txtClientePre.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtClientePre.Location = New System.Drawing.Point(178, 18)
        Me.txtClientePre.Name = "txtClientePre"
        Me.txtClientePre.Size = New System.Drawing.Size(230, 20)
        Me.txtClientePre.TabIndex = 4324305
        Me.txtClientePre.Tag = "14"
        '
        'txtDesPre
        '
        Me.txtDesPre.BackColor = System.Drawing.Color.White
        Me.txtDesPre.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtDesPre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDesPre.CbBuscarEntidad = "presupuesto"
        Me.txtDesPre.CbBuscarPosicion = 1
        Me.txtDesPre.CbDecimals = CType(2, Byte)
        Me.txtDesPre.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtDesPre.CbEsRequerido = False
        Me.txtDesPre.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtDesPre.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtDesPre.CbUserValues = Nothing
        Me.txtDesPre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDesPre.ForeColor = System.Drawing.Color.Black
        Me.txtDesPre.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtDesPre.Location = New System.Drawing.Point(36, 18)
        Me.txtDesPre.Name = "txtDesPre"
        Me.txtDesPre.Size = New System.Drawing.Size(109, 20)
        Me.txtDesPre.TabIndex = 4324304
        Me.txtDesPre.Tag = "14"
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.White
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = "presupuesto"
        Me.text_17.CbBuscarPosicion = 0
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(503, 55)

    End Sub

End Class
