Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        '
        'talla_2
        '
        Me.talla_2.CbDecimals = CType(2, Byte)
        Me.talla_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.talla_2.CbEsRequerido = False
        Me.talla_2.CbFormat = CLPTextBox.tbFormats.enteros
        Me.talla_2.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.talla_2.CbUserValues = Nothing
        Me.talla_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.talla_2.ForeColor = System.Drawing.Color.Red
        Me.talla_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.talla_2.Location = New System.Drawing.Point(124, 28)
        Me.talla_2.Name = "talla_2"
        Me.talla_2.ReadOnly = True
        Me.talla_2.Size = New System.Drawing.Size(125, 20)
        Me.talla_2.TabIndex = 121213
        Me.talla_2.Tag = "9"
        '
        'talla_1
        '
        Me.talla_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.talla_1.CbBuscarEntidad = "mtrtalla"
        Me.talla_1.CbBuscarPosicion = 3
        Me.talla_1.CbDecimals = CType(2, Byte)
        Me.talla_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.talla_1.CbEsRequerido = False
        Me.talla_1.CbFormat = CLPTextBox.tbFormats.enteros
        Me.talla_1.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.talla_1.CbUserValues = Nothing
        Me.talla_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.talla_1.ForeColor = System.Drawing.Color.Red
        Me.talla_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.talla_1.Location = New System.Drawing.Point(425, 28)
        Me.talla_1.Name = "talla_1"
        Me.talla_1.ReadOnly = True
        Me.talla_1.Size = New System.Drawing.Size(67, 20)
        Me.talla_1.TabIndex = 121213
        Me.talla_1.Tag = "10"
        '
        'txtmattalcol_2
        '
        Me.txtmattalcol_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_2.CbBuscarEntidad = "mtrtalla"
        Me.txtmattalcol_2.CbBuscarPosicion = 0
        Me.txtmattalcol_2.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_2.CbEsRequerido = False
        Me.txtmattalcol_2.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_2.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmattalcol_2.CbUserValues = Nothing
        Me.txtmattalcol_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_2.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_2.Location = New System.Drawing.Point(284, 28)
        Me.txtmattalcol_2.Name = "txtmattalcol_2"
        Me.txtmattalcol_2.ReadOnly = True
        Me.txtmattalcol_2.Size = New System.Drawing.Size(55, 20)
        Me.txtmattalcol_2.TabIndex = 121213
        Me.txtmattalcol_2.Tag = "2"
        '
        'txtmattalcol_7
        '
        Me.txtmattalcol_7.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_7.CbBuscarEntidad = "tiptalla"
        Me.txtmattalcol_7.CbBuscarPosicion = 4
        Me.txtmattalcol_7.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_7.CbEsRequerido = False
        Me.txtmattalcol_7.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_7.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmattalcol_7.CbUserValues = Nothing
        Me.txtmattalcol_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_7.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_7.Location = New System.Drawing.Point(11, 28)
        Me.txtmattalcol_7.Name = "txtmattalcol_7"
        Me.txtmattalcol_7.Size = New System.Drawing.Size(73, 20)
        Me.txtmattalcol_7.TabIndex = 0
        Me.txtmattalcol_7.Tag = "7"
        Me.txtmattalcol_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmattalcol_6
        '
        Me.txtmattalcol_6.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_6.CbBuscarEntidad = Nothing
        Me.txtmattalcol_6.CbBuscarPosicion = 0
        Me.txtmattalcol_6.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_6.CbEsRequerido = False
        Me.txtmattalcol_6.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_6.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmattalcol_6.CbUserValues = Nothing
        Me.txtmattalcol_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_6.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_6.Location = New System.Drawing.Point(426, 74)
        Me.txtmattalcol_6.Name = "txtmattalcol_6"
        Me.txtmattalcol_6.Size = New System.Drawing.Size(202, 20)
        Me.txtmattalcol_6.TabIndex = 5
        Me.txtmattalcol_6.Tag = "6"
        '
        'txtmattalcol_5
        '
        Me.txtmattalcol_5.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_5.CbBuscarEntidad = Nothing
        Me.txtmattalcol_5.CbBuscarPosicion = 0
        Me.txtmattalcol_5.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_5.CbEsRequerido = False
        Me.txtmattalcol_5.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_5.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmattalcol_5.CbUserValues = Nothing
        Me.txtmattalcol_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_5.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_5.Location = New System.Drawing.Point(11, 74)
        Me.txtmattalcol_5.Name = "txtmattalcol_5"
        Me.txtmattalcol_5.Size = New System.Drawing.Size(31, 20)
        Me.txtmattalcol_5.TabIndex = 4
        Me.txtmattalcol_5.Tag = "5"
        '
        'txtmattalcol_4
        '
        Me.txtmattalcol_4.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_4.CbBuscarEntidad = Nothing
        Me.txtmattalcol_4.CbBuscarPosicion = 0
        Me.txtmattalcol_4.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_4.CbEsRequerido = False
        Me.txtmattalcol_4.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_4.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmattalcol_4.CbUserValues = Nothing
        Me.txtmattalcol_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_4.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_4.Location = New System.Drawing.Point(222, 74)
        Me.txtmattalcol_4.Name = "txtmattalcol_4"
        Me.txtmattalcol_4.Size = New System.Drawing.Size(31, 20)
        Me.txtmattalcol_4.TabIndex = 3
        Me.txtmattalcol_4.Tag = "4"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(423, 57)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx46.TabIndex = 10053
        Me.LabelEx46.Text = "Modelo"
        '
        'cmbmattalcol_3
        '
        Me.cmbmattalcol_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmattalcol_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmattalcol_3.BackColor = System.Drawing.Color.White
        Me.cmbmattalcol_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmattalcol_3.CbBuscarEntidad = "tipcolor"
        Me.cmbmattalcol_3.CbBuscarPosicion = 0
        Me.cmbmattalcol_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbmattalcol_3.ContextMenuStrip = Me.CMCombo
        Me.cmbmattalcol_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmattalcol_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmattalcol_3.ForeColor = System.Drawing.Color.Black
        Me.cmbmattalcol_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmattalcol_3.FormattingEnabled = True
        Me.cmbmattalcol_3.Location = New System.Drawing.Point(507, 27)
        Me.cmbmattalcol_3.Name = "cmbmattalcol_3"
        Me.cmbmattalcol_3.Size = New System.Drawing.Size(121, 21)
        Me.cmbmattalcol_3.TabIndex = 2
        Me.cmbmattalcol_3.Tag = "3"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(8, 58)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx42.TabIndex = 10053
        Me.LabelEx42.Text = "Tejido"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(219, 58)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx41.TabIndex = 10053
        Me.LabelEx41.Text = "Composicion"
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(423, 12)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx56.TabIndex = 10053
        Me.LabelEx56.Text = "Abreviatura"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(13, 12)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx47.TabIndex = 10053
        Me.LabelEx47.Text = "Orden"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(281, 11)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx40.TabIndex = 10053
        Me.LabelEx40.Text = "Talla"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(504, 12)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx39.TabIndex = 10053
        Me.LabelEx39.Text = "Color"
        '
        'txtmattalcol_1
        '
        Me.txtmattalcol_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_1.CbBuscarEntidad = Nothing
        Me.txtmattalcol_1.CbBuscarPosicion = 0
        Me.txtmattalcol_1.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_1.CbEsRequerido = False
        Me.txtmattalcol_1.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_1.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmattalcol_1.CbUserValues = Nothing
        Me.txtmattalcol_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_1.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_1.Location = New System.Drawing.Point(74, 74)
        Me.txtmattalcol_1.Name = "txtmattalcol_1"
        Me.txtmattalcol_1.ReadOnly = True
        Me.txtmattalcol_1.Size = New System.Drawing.Size(52, 20)
        Me.txtmattalcol_1.TabIndex = 12121
        Me.txtmattalcol_1.Tag = "1"
        '
        'txtmattalcol_0
        '
        Me.txtmattalcol_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_0.CbBuscarEntidad = Nothing
        Me.txtmattalcol_0.CbBuscarPosicion = 0
        Me.txtmattalcol_0.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_0.CbEsRequerido = False
        Me.txtmattalcol_0.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmattalcol_0.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmattalcol_0.CbUserValues = Nothing
        Me.txtmattalcol_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_0.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_0.Location = New System.Drawing.Point(22, 74)
        Me.txtmattalcol_0.Name = "txtmattalcol_0"
        Me.txtmattalcol_0.ReadOnly = True
        Me.txtmattalcol_0.Size = New System.Drawing.Size(52, 20)
        Me.txtmattalcol_0.TabIndex = 121212
        Me.txtmattalcol_0.Tag = "0"
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape15})
        Me.ShapeContainer7.Size = New System.Drawing.Size(970, 366)
        Me.ShapeContainer7.TabIndex = 423436
        Me.ShapeContainer7.TabStop = False
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.Color.White
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape15.Location = New System.Drawing.Point(9, 115)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(300, 76)
        '
        'UiTabPage16
        '
        Me.UiTabPage16.Controls.Add(Me.mtrtipo_2)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_8)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_7)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_6)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_5)
        Me.UiTabPage16.Controls.Add(Me.LabelEx53)
        Me.UiTabPage16.Controls.Add(Me.LabelEx51)
        Me.UiTabPage16.Controls.Add(Me.LabelEx52)
        Me.UiTabPage16.Controls.Add(Me.BtnmtrtipoPartidas)
        Me.UiTabPage16.Controls.Add(Me.Btnproveedortaller)
        Me.UiTabPage16.Controls.Add(Me.proveedortaller_1)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_4)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_3)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_2)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_1)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_0)
        Me.UiTabPage16.Controls.Add(Me.LabelEx49)
        Me.UiTabPage16.Controls.Add(Me.LabelEx54)
        Me.UiTabPage16.Controls.Add(Me.LabelEx50)
        Me.UiTabPage16.Controls.Add(Me.LabelEx48)
        Me.UiTabPage16.Key = "matpartida"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "250"
        Me.UiTabPage16.Text = "Partidas"
        '
        'mtrtipo_2
        '
        Me.mtrtipo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_2.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_2.CbBuscarPosicion = 1
        Me.mtrtipo_2.CbDecimals = CType(2, Byte)
        Me.mtrtipo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_2.CbEsRequerido = False
        Me.mtrtipo_2.CbFormat = CLPTextBox.tbFormats.enteros
        Me.mtrtipo_2.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.mtrtipo_2.CbUserValues = Nothing
        Me.mtrtipo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_2.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_2.Location = New System.Drawing.Point(369, 108)
        Me.mtrtipo_2.Name = "mtrtipo_2"
        Me.mtrtipo_2.ReadOnly = True
        Me.mtrtipo_2.Size = New System.Drawing.Size(196, 20)
        Me.mtrtipo_2.TabIndex = 423434
        Me.mtrtipo_2.Tag = "9"
        '
        'txtmatpartida_8
        '
        Me.txtmatpartida_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_8.CbBuscarEntidad = "mtrtipo"
        Me.txtmatpartida_8.CbBuscarPosicion = 0
        Me.txtmatpartida_8.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_8.CbEsRequerido = False
        Me.txtmatpartida_8.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_8.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmatpartida_8.CbUserValues = Nothing
        Me.txtmatpartida_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_8.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_8.Location = New System.Drawing.Point(369, 108)
        Me.txtmatpartida_8.Name = "txtmatpartida_8"
        Me.txtmatpartida_8.ReadOnly = True
        Me.txtmatpartida_8.Size = New System.Drawing.Size(100, 20)
        Me.txtmatpartida_8.TabIndex = 423433
        Me.txtmatpartida_8.Tag = "8"
        '
        'txtmatpartida_7
        '
        Me.txtmatpartida_7.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_7.CbBuscarEntidad = Nothing
        Me.txtmatpartida_7.CbBuscarPosicion = 0
        Me.txtmatpartida_7.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_7.CbEsRequerido = False
        Me.txtmatpartida_7.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtmatpartida_7.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmatpartida_7.CbUserValues = Nothing
        Me.txtmatpartida_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_7.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_7.Location = New System.Drawing.Point(447, 69)
        Me.txtmatpartida_7.Name = "txtmatpartida_7"
        Me.txtmatpartida_7.Size = New System.Drawing.Size(60, 20)
        Me.txtmatpartida_7.TabIndex = 423432
        Me.txtmatpartida_7.Tag = "7"
        Me.txtmatpartida_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatpartida_6
        '
        Me.txtmatpartida_6.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_6.CbBuscarEntidad = Nothing
        Me.txtmatpartida_6.CbBuscarPosicion = 0
        Me.txtmatpartida_6.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_6.CbEsRequerido = False
        Me.txtmatpartida_6.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_6.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmatpartida_6.CbUserValues = Nothing
        Me.txtmatpartida_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_6.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_6.Location = New System.Drawing.Point(239, 69)
        Me.txtmatpartida_6.Name = "txtmatpartida_6"
        Me.txtmatpartida_6.Size = New System.Drawing.Size(202, 20)
        Me.txtmatpartida_6.TabIndex = 423429
        Me.txtmatpartida_6.Tag = "6"
        '
        'txtmatpartida_5
        '
        Me.txtmatpartida_5.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_5.CbBuscarEntidad = Nothing
        Me.txtmatpartida_5.CbBuscarPosicion = 0
        Me.txtmatpartida_5.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_5.CbEsRequerido = False
        Me.txtmatpartida_5.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_5.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmatpartida_5.CbUserValues = Nothing
        Me.txtmatpartida_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_5.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_5.Location = New System.Drawing.Point(34, 69)
        Me.txtmatpartida_5.Name = "txtmatpartida_5"
        Me.txtmatpartida_5.Size = New System.Drawing.Size(202, 20)
        Me.txtmatpartida_5.TabIndex = 423428
        Me.txtmatpartida_5.Tag = "5"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(447, 53)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx53.TabIndex = 423431
        Me.LabelEx53.Text = "Cantidad"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(236, 53)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx51.TabIndex = 423431
        Me.LabelEx51.Text = "Modelo"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(31, 53)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx52.TabIndex = 423430
        Me.LabelEx52.Text = "Composicion"
        '
        'BtnmtrtipoPartidas
        '
        Me.BtnmtrtipoPartidas.Location = New System.Drawing.Point(340, 108)
        Me.BtnmtrtipoPartidas.Name = "BtnmtrtipoPartidas"
        Me.BtnmtrtipoPartidas.Size = New System.Drawing.Size(26, 21)
        Me.BtnmtrtipoPartidas.StateDisabled.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateNormal.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnmtrtipoPartidas.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnmtrtipoPartidas.StateNormal.Border.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.TabIndex = 423427
        Me.BtnmtrtipoPartidas.Tag = "mtrtipo"
        Me.BtnmtrtipoPartidas.Values.Text = My.Resources.Resources.cadena
        '
        'proveedortaller_1
        '
        Me.proveedortaller_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedortaller_1.CbBuscarEntidad = "proveedortaller"
        Me.proveedortaller_1.CbBuscarPosicion = 2
        Me.proveedortaller_1.CbDecimals = CType(2, Byte)
        Me.proveedortaller_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedortaller_1.CbEsRequerido = False
        Me.proveedortaller_1.CbFormat = CLPTextBox.tbFormats.enteros
        Me.proveedortaller_1.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.proveedortaller_1.CbUserValues = Nothing
        Me.proveedortaller_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedortaller_1.ForeColor = System.Drawing.Color.Red
        Me.proveedortaller_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedortaller_1.Location = New System.Drawing.Point(65, 109)
        Me.proveedortaller_1.Name = "proveedortaller_1"
        Me.proveedortaller_1.ReadOnly = True
        Me.proveedortaller_1.Size = New System.Drawing.Size(269, 20)
        Me.proveedortaller_1.TabIndex = 121214
        Me.proveedortaller_1.Tag = "10"
        '
        'txtmatpartida_4
        '
        Me.txtmatpartida_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_4.CbBuscarEntidad = "proveedortaller"
        Me.txtmatpartida_4.CbBuscarPosicion = 0
        Me.txtmatpartida_4.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_4.CbEsRequerido = False
        Me.txtmatpartida_4.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_4.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmatpartida_4.CbUserValues = Nothing
        Me.txtmatpartida_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_4.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_4.Location = New System.Drawing.Point(77, 109)
        Me.txtmatpartida_4.Name = "txtmatpartida_4"
        Me.txtmatpartida_4.ReadOnly = True
        Me.txtmatpartida_4.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_4.TabIndex = 121213
        Me.txtmatpartida_4.Tag = "4"
        '
        'txtmatpartida_3
        '
        Me.txtmatpartida_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtmatpartida_3.Location = New System.Drawing.Point(200, 16)
        Me.txtmatpartida_3.Name = "txtmatpartida_3"
        Me.txtmatpartida_3.Size = New System.Drawing.Size(95, 20)
        Me.txtmatpartida_3.TabIndex = 1
        Me.txtmatpartida_3.Tag = "3"
        '
        'txtmatpartida_2
        '
        Me.txtmatpartida_2.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_2.CbBuscarEntidad = Nothing
        Me.txtmatpartida_2.CbBuscarPosicion = 0
        Me.txtmatpartida_2.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_2.CbEsRequerido = False
        Me.txtmatpartida_2.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_2.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtmatpartida_2.CbUserValues = Nothing
        Me.txtmatpartida_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_2.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_2.Location = New System.Drawing.Point(83, 16)
        Me.txtmatpartida_2.Name = "txtmatpartida_2"
        Me.txtmatpartida_2.Size = New System.Drawing.Size(63, 20)
        Me.txtmatpartida_2.TabIndex = 0
        Me.txtmatpartida_2.Tag = "2"
        '
        'txtmatpartida_1
        '
        Me.txtmatpartida_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_1.CbBuscarEntidad = Nothing
        Me.txtmatpartida_1.CbBuscarPosicion = 0
        Me.txtmatpartida_1.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_1.CbEsRequerido = False
        Me.txtmatpartida_1.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_1.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmatpartida_1.CbUserValues = Nothing
        Me.txtmatpartida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_1.Location = New System.Drawing.Point(122, 16)
        Me.txtmatpartida_1.Name = "txtmatpartida_1"
        Me.txtmatpartida_1.ReadOnly = True
        Me.txtmatpartida_1.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_1.TabIndex = 12221
        Me.txtmatpartida_1.Tag = "1"
        '
        'txtmatpartida_0
        '
        Me.txtmatpartida_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_0.CbBuscarEntidad = Nothing
        Me.txtmatpartida_0.CbBuscarPosicion = 0
        Me.txtmatpartida_0.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_0.CbEsRequerido = False
        Me.txtmatpartida_0.CbFormat = CLPTextBox.tbFormats.enteros
        Me.txtmatpartida_0.CbTipoTexto = CLPTextBox.TipTexto.Telefono
        Me.txtmatpartida_0.CbUserValues = Nothing
        Me.txtmatpartida_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_0.Location = New System.Drawing.Point(83, 16)
        Me.txtmatpartida_0.Name = "txtmatpartida_0"
        Me.txtmatpartida_0.ReadOnly = True
        Me.txtmatpartida_0.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_0.TabIndex = 121212
        Me.txtmatpartida_0.Tag = "0"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(152, 19)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx49.TabIndex = 10053
        Me.LabelEx49.Text = "Fecha : "
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(370, 92)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx54.TabIndex = 10053
        Me.LabelEx54.Text = "Tipo Material"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(64, 93)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx50.TabIndex = 10053
        Me.LabelEx50.Text = "Proveedor"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(13, 18)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx48.TabIndex = 10053
        Me.LabelEx48.Text = "Nº Partida : "
        '
        'BtnGenerarCodeBar
        '
        Me.BtnGenerarCodeBar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnGenerarCodeBar.Location = New System.Drawing.Point(723, 1)
        Me.BtnGenerarCodeBar.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnGenerarCodeBar.Name = "BtnGenerarCodeBar"
        Me.BtnGenerarCodeBar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnGenerarCodeBar.Size = New System.Drawing.Size(116, 22)
        Me.BtnGenerarCodeBar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarCodeBar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarCodeBar.StateCommon.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarCodeBar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarCodeBar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarCodeBar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnGenerarCodeBar.StateDisabled.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarCodeBar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarCodeBar.StateNormal.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarCodeBar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarCodeBar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnGenerarCodeBar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarCodeBar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnGenerarCodeBar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarCodeBar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarCodeBar.StatePressed.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarCodeBar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
    End Sub
End Class
