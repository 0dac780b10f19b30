Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.GroupBox1.Location = New System.Drawing.Point(11, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 87)
        Me.GroupBox1.TabIndex = 10325
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo                          Precio"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(291, -1)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx55.TabIndex = 10321
        Me.LabelEx55.Text = "Total"
        '
        'txtTotalVenta
        '
        Me.txtTotalVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalVenta.CbBuscarEntidad = Nothing
        Me.txtTotalVenta.CbBuscarPosicion = 0
        Me.txtTotalVenta.CbDecimals = CType(2, Byte)
        Me.txtTotalVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalVenta.CbEsRequerido = False
        Me.txtTotalVenta.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtTotalVenta.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalVenta.CbUserValues = Nothing
        Me.txtTotalVenta.Enabled = False
        Me.txtTotalVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVenta.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVenta.Location = New System.Drawing.Point(284, 61)
        Me.txtTotalVenta.MaxLength = 8
        Me.txtTotalVenta.Name = "txtTotalVenta"
        Me.txtTotalVenta.ReadOnly = True
        Me.txtTotalVenta.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalVenta.TabIndex = 10320
        Me.txtTotalVenta.Tag = "3"
        Me.txtTotalVenta.Text = "0"
        Me.txtTotalVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalVenta.Visible = False
        '
        'txtTotalGenerico
        '
        Me.txtTotalGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalGenerico.CbBuscarEntidad = Nothing
        Me.txtTotalGenerico.CbBuscarPosicion = 0
        Me.txtTotalGenerico.CbDecimals = CType(2, Byte)
        Me.txtTotalGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalGenerico.CbEsRequerido = False
        Me.txtTotalGenerico.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtTotalGenerico.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalGenerico.CbUserValues = Nothing
        Me.txtTotalGenerico.Enabled = False
        Me.txtTotalGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtTotalGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalGenerico.Location = New System.Drawing.Point(284, 15)
        Me.txtTotalGenerico.MaxLength = 8
        Me.txtTotalGenerico.Name = "txtTotalGenerico"
        Me.txtTotalGenerico.ReadOnly = True
        Me.txtTotalGenerico.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalGenerico.TabIndex = 10318
        Me.txtTotalGenerico.Tag = "1"
        Me.txtTotalGenerico.Text = "0"
        Me.txtTotalGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalGenerico.Visible = False
        '
        'txtTotalProveedor
        '
        Me.txtTotalProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalProveedor.CbBuscarEntidad = Nothing
        Me.txtTotalProveedor.CbBuscarPosicion = 0
        Me.txtTotalProveedor.CbDecimals = CType(2, Byte)
        Me.txtTotalProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalProveedor.CbEsRequerido = False
        Me.txtTotalProveedor.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtTotalProveedor.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalProveedor.CbUserValues = Nothing
        Me.txtTotalProveedor.Enabled = False
        Me.txtTotalProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtTotalProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalProveedor.Location = New System.Drawing.Point(284, 38)
        Me.txtTotalProveedor.MaxLength = 8
        Me.txtTotalProveedor.Name = "txtTotalProveedor"
        Me.txtTotalProveedor.ReadOnly = True
        Me.txtTotalProveedor.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalProveedor.TabIndex = 10319
        Me.txtTotalProveedor.Tag = "2"
        Me.txtTotalProveedor.Text = "0"
        Me.txtTotalProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalProveedor.Visible = False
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
        Me.txtPrecioVenta.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtPrecioVenta.CbTipoTexto = CLPTextBox.TipTexto.Normal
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
        Me.txtPrecioGenerico.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtPrecioGenerico.CbTipoTexto = CLPTextBox.TipTexto.Normal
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
        Me.txtPrecioProveedor.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtPrecioProveedor.CbTipoTexto = CLPTextBox.TipTexto.Normal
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
        Me.RbtnVenta.Enabled = False
        Me.RbtnVenta.Location = New System.Drawing.Point(21, 64)
        Me.RbtnVenta.Name = "RbtnVenta"
        Me.RbtnVenta.Size = New System.Drawing.Size(53, 17)
        Me.RbtnVenta.TabIndex = 10305
        Me.RbtnVenta.TabStop = True
        Me.RbtnVenta.Tag = "3"
        Me.RbtnVenta.Text = "Venta"
        Me.RbtnVenta.UseVisualStyleBackColor = True
        '
        'RbtnProveedor
        '
        Me.RbtnProveedor.AutoSize = True
        Me.RbtnProveedor.Enabled = False
        Me.RbtnProveedor.Location = New System.Drawing.Point(21, 41)
        Me.RbtnProveedor.Name = "RbtnProveedor"
        Me.RbtnProveedor.Size = New System.Drawing.Size(75, 17)
        Me.RbtnProveedor.TabIndex = 10304
        Me.RbtnProveedor.TabStop = True
        Me.RbtnProveedor.Tag = "2"
        Me.RbtnProveedor.Text = "Proveedor"
        Me.RbtnProveedor.UseVisualStyleBackColor = True
        '
        'tIncProveedor
        '
        Me.tIncProveedor.BackColor = System.Drawing.Color.White
        Me.tIncProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncProveedor.CbBuscarEntidad = Nothing
        Me.tIncProveedor.CbBuscarPosicion = 0
        Me.tIncProveedor.CbDecimals = CType(2, Byte)
        Me.tIncProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncProveedor.CbEsRequerido = False
        Me.tIncProveedor.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.tIncProveedor.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.tIncProveedor.CbUserValues = Nothing
        Me.tIncProveedor.Enabled = False
        Me.tIncProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncProveedor.ForeColor = System.Drawing.Color.Black
        Me.tIncProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncProveedor.Location = New System.Drawing.Point(190, 38)
        Me.tIncProveedor.MaxLength = 5
        Me.tIncProveedor.Name = "tIncProveedor"
        Me.tIncProveedor.Size = New System.Drawing.Size(64, 20)
        Me.tIncProveedor.TabIndex = 10308
        Me.tIncProveedor.Tag = "2"
        Me.tIncProveedor.Text = "0"
        Me.tIncProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncProveedor.Visible = False
        '
        'tIncVenta
        '
        Me.tIncVenta.BackColor = System.Drawing.Color.White
        Me.tIncVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncVenta.CbBuscarEntidad = Nothing
        Me.tIncVenta.CbBuscarPosicion = 0
        Me.tIncVenta.CbDecimals = CType(2, Byte)
        Me.tIncVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncVenta.CbEsRequerido = False
        Me.tIncVenta.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.tIncVenta.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.tIncVenta.CbUserValues = Nothing
        Me.tIncVenta.Enabled = False
        Me.tIncVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncVenta.ForeColor = System.Drawing.Color.Black
        Me.tIncVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncVenta.Location = New System.Drawing.Point(190, 61)
        Me.tIncVenta.MaxLength = 5
        Me.tIncVenta.Name = "tIncVenta"
        Me.tIncVenta.Size = New System.Drawing.Size(64, 20)
        Me.tIncVenta.TabIndex = 10307
        Me.tIncVenta.Tag = "3"
        Me.tIncVenta.Text = "0"
        Me.tIncVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncVenta.Visible = False
        '
        'RbtnGenerico
        '
        Me.RbtnGenerico.AutoSize = True
        Me.RbtnGenerico.Checked = True
        Me.RbtnGenerico.Enabled = False
        Me.RbtnGenerico.Location = New System.Drawing.Point(21, 18)
        Me.RbtnGenerico.Name = "RbtnGenerico"
        Me.RbtnGenerico.Size = New System.Drawing.Size(62, 17)
        Me.RbtnGenerico.TabIndex = 10303
        Me.RbtnGenerico.TabStop = True
        Me.RbtnGenerico.Tag = "1"
        Me.RbtnGenerico.Text = "Compra"
        Me.RbtnGenerico.UseVisualStyleBackColor = True
        '
        'tIncGenerico
        '
        Me.tIncGenerico.BackColor = System.Drawing.Color.White
        Me.tIncGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncGenerico.CbBuscarEntidad = Nothing
        Me.tIncGenerico.CbBuscarPosicion = 0
        Me.tIncGenerico.CbDecimals = CType(2, Byte)
        Me.tIncGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncGenerico.CbEsRequerido = False
        Me.tIncGenerico.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.tIncGenerico.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.tIncGenerico.CbUserValues = Nothing
        Me.tIncGenerico.Enabled = False
        Me.tIncGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncGenerico.ForeColor = System.Drawing.Color.Black
        Me.tIncGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncGenerico.Location = New System.Drawing.Point(190, 15)
        Me.tIncGenerico.MaxLength = 5
        Me.tIncGenerico.Name = "tIncGenerico"
        Me.tIncGenerico.Size = New System.Drawing.Size(64, 20)
        Me.tIncGenerico.TabIndex = 10306
        Me.tIncGenerico.Tag = "1"
        Me.tIncGenerico.Text = "0"
        Me.tIncGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_9
        '
        Me.txtrlmatcli_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_9.CbBuscarEntidad = "RLMatPro"
        Me.txtrlmatcli_9.CbBuscarPosicion = 1
        Me.txtrlmatcli_9.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_9.CbEsRequerido = False
        Me.txtrlmatcli_9.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_9.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_9.CbUserValues = Nothing
        Me.txtrlmatcli_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_9.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_9.Location = New System.Drawing.Point(417, 113)
        Me.txtrlmatcli_9.Name = "txtrlmatcli_9"
        Me.txtrlmatcli_9.ReadOnly = True
        Me.txtrlmatcli_9.Size = New System.Drawing.Size(25, 20)
        Me.txtrlmatcli_9.TabIndex = 10323
        Me.txtrlmatcli_9.Tag = "9"
        '
        'lblProveedor
        '
        Me.lblProveedor.AutoSize = True
        Me.lblProveedor.BackColor = System.Drawing.Color.Transparent
        Me.lblProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblProveedor.Location = New System.Drawing.Point(417, 97)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(66, 13)
        Me.lblProveedor.TabIndex = 10322
        Me.lblProveedor.Text = "Proveedor"
        Me.lblProveedor.Visible = False
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(745, 49)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx29.TabIndex = 10183
        Me.LabelEx29.Text = "%"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(673, 30)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx26.TabIndex = 10172
        Me.LabelEx26.Text = "Descuento"
        '
        'txtrlmatcli_5
        '
        Me.txtrlmatcli_5.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_5.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_5.CbBuscarPosicion = 0
        Me.txtrlmatcli_5.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_5.CbEsRequerido = False
        Me.txtrlmatcli_5.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtrlmatcli_5.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtrlmatcli_5.CbUserValues = Nothing
        Me.txtrlmatcli_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_5.Location = New System.Drawing.Point(673, 45)
        Me.txtrlmatcli_5.MaxLength = 5
        Me.txtrlmatcli_5.Name = "txtrlmatcli_5"
        Me.txtrlmatcli_5.Size = New System.Drawing.Size(69, 20)
        Me.txtrlmatcli_5.TabIndex = 4
        Me.txtrlmatcli_5.Tag = "5"
        Me.txtrlmatcli_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_7
        '
        Me.txtrlmatcli_7.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_7.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_7.CbBuscarPosicion = 0
        Me.txtrlmatcli_7.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_7.CbEsRequerido = False
        Me.txtrlmatcli_7.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_7.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtrlmatcli_7.CbUserValues = Nothing
        Me.txtrlmatcli_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_7.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_7.Location = New System.Drawing.Point(511, 45)
        Me.txtrlmatcli_7.MaxLength = 1212
        Me.txtrlmatcli_7.Name = "txtrlmatcli_7"
        Me.txtrlmatcli_7.Size = New System.Drawing.Size(73, 20)
        Me.txtrlmatcli_7.TabIndex = 2
        Me.txtrlmatcli_7.Tag = "7"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(509, 30)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx21.TabIndex = 10170
        Me.LabelEx21.Text = "Nº Contrato"
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx96.Location = New System.Drawing.Point(659, 47)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx96.TabIndex = 10181
        Me.LabelEx96.Text = "€"
        '
        'Cliente_1
        '
        Me.Cliente_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cliente_1.CbBuscarEntidad = "climat"
        Me.Cliente_1.CbBuscarPosicion = 1
        Me.Cliente_1.CbDecimals = CType(2, Byte)
        Me.Cliente_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cliente_1.CbEsRequerido = False
        Me.Cliente_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.Cliente_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Cliente_1.CbUserValues = Nothing
        Me.Cliente_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Cliente_1.ForeColor = System.Drawing.Color.Red
        Me.Cliente_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Cliente_1.Location = New System.Drawing.Point(131, 46)
        Me.Cliente_1.Name = "Cliente_1"
        Me.Cliente_1.ReadOnly = True
        Me.Cliente_1.Size = New System.Drawing.Size(379, 20)
        Me.Cliente_1.TabIndex = 10177
        Me.Cliente_1.Tag = "14"
        '
        'txtrlmatcli_2
        '
        Me.txtrlmatcli_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_2.CbBuscarEntidad = "climat"
        Me.txtrlmatcli_2.CbBuscarPosicion = 0
        Me.txtrlmatcli_2.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_2.CbEsRequerido = False
        Me.txtrlmatcli_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_2.CbUserValues = Nothing
        Me.txtrlmatcli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_2.Location = New System.Drawing.Point(237, 46)
        Me.txtrlmatcli_2.Name = "txtrlmatcli_2"
        Me.txtrlmatcli_2.ReadOnly = True
        Me.txtrlmatcli_2.Size = New System.Drawing.Size(32, 20)
        Me.txtrlmatcli_2.TabIndex = 10179
        Me.txtrlmatcli_2.Tag = "2"
        '
        'txtrlmatcli_4
        '
        Me.txtrlmatcli_4.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_4.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_4.CbBuscarPosicion = 0
        Me.txtrlmatcli_4.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_4.CbEsRequerido = False
        Me.txtrlmatcli_4.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_4.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtrlmatcli_4.CbUserValues = Nothing
        Me.txtrlmatcli_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_4.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_4.Location = New System.Drawing.Point(7, 46)
        Me.txtrlmatcli_4.Name = "txtrlmatcli_4"
        Me.txtrlmatcli_4.Size = New System.Drawing.Size(84, 20)
        Me.txtrlmatcli_4.TabIndex = 1
        Me.txtrlmatcli_4.Tag = "4"
        '
        'LabelEx94
        '
        Me.LabelEx94.AutoSize = True
        Me.LabelEx94.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx94.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx94.Location = New System.Drawing.Point(128, 30)
        Me.LabelEx94.Name = "LabelEx94"
        Me.LabelEx94.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx94.TabIndex = 10176
        Me.LabelEx94.Text = "Cliente "
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(586, 30)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx91.TabIndex = 10172
        Me.LabelEx91.Text = "Precio"
        '
        'txtrlmatcli_6
        '
        Me.txtrlmatcli_6.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_6.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_6.CbBuscarPosicion = 0
        Me.txtrlmatcli_6.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_6.CbEsRequerido = False
        Me.txtrlmatcli_6.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtrlmatcli_6.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtrlmatcli_6.CbUserValues = Nothing
        Me.txtrlmatcli_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_6.Location = New System.Drawing.Point(586, 45)
        Me.txtrlmatcli_6.MaxLength = 8
        Me.txtrlmatcli_6.Name = "txtrlmatcli_6"
        Me.txtrlmatcli_6.Size = New System.Drawing.Size(72, 20)
        Me.txtrlmatcli_6.TabIndex = 3
        Me.txtrlmatcli_6.Tag = "6"
        Me.txtrlmatcli_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_3
        '
        Me.txtrlmatcli_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_3.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_3.CbBuscarPosicion = 0
        Me.txtrlmatcli_3.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_3.CbEsRequerido = False
        Me.txtrlmatcli_3.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_3.CbUserValues = Nothing
        Me.txtrlmatcli_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_3.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_3.Location = New System.Drawing.Point(183, 46)
        Me.txtrlmatcli_3.MaxLength = 1212
        Me.txtrlmatcli_3.Name = "txtrlmatcli_3"
        Me.txtrlmatcli_3.ReadOnly = True
        Me.txtrlmatcli_3.Size = New System.Drawing.Size(86, 20)
        Me.txtrlmatcli_3.TabIndex = 10167
        Me.txtrlmatcli_3.Tag = "3"
        Me.txtrlmatcli_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_1
        '
        Me.txtrlmatcli_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_1.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_1.CbBuscarPosicion = 0
        Me.txtrlmatcli_1.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_1.CbEsRequerido = False
        Me.txtrlmatcli_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_1.CbUserValues = Nothing
        Me.txtrlmatcli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_1.Location = New System.Drawing.Point(212, 46)
        Me.txtrlmatcli_1.Name = "txtrlmatcli_1"
        Me.txtrlmatcli_1.ReadOnly = True
        Me.txtrlmatcli_1.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatcli_1.TabIndex = 10171
        Me.txtrlmatcli_1.Tag = "1"
        '
        'LabelEx92
        '
        Me.LabelEx92.AutoSize = True
        Me.LabelEx92.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx92.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx92.Location = New System.Drawing.Point(4, 30)
        Me.LabelEx92.Name = "LabelEx92"
        Me.LabelEx92.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx92.TabIndex = 10170
        Me.LabelEx92.Text = "Nº Referencia "
        '
        'txtrlmatcli_0
        '
        Me.txtrlmatcli_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_0.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_0.CbBuscarPosicion = 0
        Me.txtrlmatcli_0.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_0.CbEsRequerido = False
        Me.txtrlmatcli_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlmatcli_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_0.CbUserValues = Nothing
        Me.txtrlmatcli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_0.Location = New System.Drawing.Point(186, 46)
        Me.txtrlmatcli_0.Name = "txtrlmatcli_0"
        Me.txtrlmatcli_0.ReadOnly = True
        Me.txtrlmatcli_0.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatcli_0.TabIndex = 10169
        Me.txtrlmatcli_0.Tag = "0"
        '
        'UiTabPage10
        '
        Me.UiTabPage10.Controls.Add(Me.LabelEx28)
        Me.UiTabPage10.Controls.Add(Me.txtmatalternativo_4)
        Me.UiTabPage10.Controls.Add(Me.LabelEx24)
        Me.UiTabPage10.Controls.Add(Me.BtnBuscarMaterial)
        Me.UiTabPage10.Controls.Add(Me.txtmatalternativo_3)
        Me.UiTabPage10.Controls.Add(Me.txtmatalternativo_2)
        Me.UiTabPage10.Controls.Add(Me.txtmatalternativo_1)
        Me.UiTabPage10.Controls.Add(Me.txtmatalternativo_0)
        Me.UiTabPage10.Key = "matalternativo"
        Me.UiTabPage10.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage10.Name = "UiTabPage10"
        Me.UiTabPage10.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage10.TabIndex = 15
        Me.UiTabPage10.Tag = "300"
        Me.UiTabPage10.Text = "Alternativo"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(3, 42)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx28.TabIndex = 12121215
        Me.LabelEx28.Text = "Observaciones"
        '
        'txtmatalternativo_4
        '
        Me.txtmatalternativo_4.BackColor = System.Drawing.Color.White
        Me.txtmatalternativo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalternativo_4.CbBuscarEntidad = Nothing
        Me.txtmatalternativo_4.CbBuscarPosicion = 0
        Me.txtmatalternativo_4.CbDecimals = CType(2, Byte)
        Me.txtmatalternativo_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalternativo_4.CbEsRequerido = False
        Me.txtmatalternativo_4.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtmatalternativo_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatalternativo_4.CbUserValues = Nothing
        Me.txtmatalternativo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalternativo_4.ForeColor = System.Drawing.Color.Black
        Me.txtmatalternativo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalternativo_4.Location = New System.Drawing.Point(4, 59)
        Me.txtmatalternativo_4.Multiline = True
        Me.txtmatalternativo_4.Name = "txtmatalternativo_4"
        Me.txtmatalternativo_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmatalternativo_4.Size = New System.Drawing.Size(536, 48)
        Me.txtmatalternativo_4.TabIndex = 0
        Me.txtmatalternativo_4.Tag = "4"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(32, 4)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(121, 13)
        Me.LabelEx24.TabIndex = 121216
        Me.LabelEx24.Text = "Material Alternativo"
        '
        'txtmatalternativo_3
        '
        Me.txtmatalternativo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalternativo_3.CbBuscarEntidad = "matalternativo"
        Me.txtmatalternativo_3.CbBuscarPosicion = 1
        Me.txtmatalternativo_3.CbDecimals = CType(2, Byte)
        Me.txtmatalternativo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalternativo_3.CbEsRequerido = False
        Me.txtmatalternativo_3.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtmatalternativo_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatalternativo_3.CbUserValues = Nothing
        Me.txtmatalternativo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalternativo_3.ForeColor = System.Drawing.Color.Red
        Me.txtmatalternativo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalternativo_3.Location = New System.Drawing.Point(32, 20)
        Me.txtmatalternativo_3.Name = "txtmatalternativo_3"
        Me.txtmatalternativo_3.ReadOnly = True
        Me.txtmatalternativo_3.Size = New System.Drawing.Size(300, 20)
        Me.txtmatalternativo_3.TabIndex = 121214
        Me.txtmatalternativo_3.Tag = "3"
        '
        'txtmatalternativo_2
        '
        Me.txtmatalternativo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalternativo_2.CbBuscarEntidad = "matalternativo"
        Me.txtmatalternativo_2.CbBuscarPosicion = 0
        Me.txtmatalternativo_2.CbDecimals = CType(2, Byte)
        Me.txtmatalternativo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalternativo_2.CbEsRequerido = False
        Me.txtmatalternativo_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtmatalternativo_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatalternativo_2.CbUserValues = Nothing
        Me.txtmatalternativo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalternativo_2.ForeColor = System.Drawing.Color.Red
        Me.txtmatalternativo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalternativo_2.Location = New System.Drawing.Point(149, 20)
        Me.txtmatalternativo_2.Name = "txtmatalternativo_2"
        Me.txtmatalternativo_2.ReadOnly = True
        Me.txtmatalternativo_2.Size = New System.Drawing.Size(100, 20)
        Me.txtmatalternativo_2.TabIndex = 121213
        Me.txtmatalternativo_2.Tag = "2"
        '
        'txtmatalternativo_1
        '
        Me.txtmatalternativo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalternativo_1.CbBuscarEntidad = Nothing
        Me.txtmatalternativo_1.CbBuscarPosicion = 0
        Me.txtmatalternativo_1.CbDecimals = CType(2, Byte)
        Me.txtmatalternativo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalternativo_1.CbEsRequerido = False
        Me.txtmatalternativo_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtmatalternativo_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatalternativo_1.CbUserValues = Nothing
        Me.txtmatalternativo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalternativo_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatalternativo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalternativo_1.Location = New System.Drawing.Point(114, 20)
        Me.txtmatalternativo_1.Name = "txtmatalternativo_1"
        Me.txtmatalternativo_1.ReadOnly = True
        Me.txtmatalternativo_1.Size = New System.Drawing.Size(29, 20)
        Me.txtmatalternativo_1.TabIndex = 121212
        Me.txtmatalternativo_1.Tag = "1"
        '
        'txtmatalternativo_0
        '
        Me.txtmatalternativo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalternativo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalternativo_0.CbBuscarEntidad = Nothing
        Me.txtmatalternativo_0.CbBuscarPosicion = 0
        Me.txtmatalternativo_0.CbDecimals = CType(2, Byte)
        Me.txtmatalternativo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalternativo_0.CbEsRequerido = False
        Me.txtmatalternativo_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtmatalternativo_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatalternativo_0.CbUserValues = Nothing
        Me.txtmatalternativo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalternativo_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatalternativo_0.ForeColorDisabled = System.Drawing.Color.Red
    End Sub
End Class
