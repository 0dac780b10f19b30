Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        '
        'LabelEx71
        '
        Me.LabelEx71.Location = New System.Drawing.Point(466, 94)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx71.TabIndex = 10052
        Me.LabelEx71.Text = "Coste"
        '
        'txtmatanexo_17
        '
        Me.txtmatanexo_17.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_17.CausesValidation = False
        Me.txtmatanexo_17.CbBuscarEntidad = Nothing
        Me.txtmatanexo_17.CbBuscarPosicion = 0
        Me.txtmatanexo_17.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_17.CbEsRequerido = False
        Me.txtmatanexo_17.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtmatanexo_17.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_17.CbUserValues = Nothing
        Me.txtmatanexo_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_17.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_17.Location = New System.Drawing.Point(508, 163)
        Me.txtmatanexo_17.MaxLength = 10
        Me.txtmatanexo_17.Name = "txtmatanexo_17"
        Me.txtmatanexo_17.Size = New System.Drawing.Size(85, 20)
        Me.txtmatanexo_17.TabIndex = 10
        Me.txtmatanexo_17.Tag = "17"
        Me.txtmatanexo_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelIva
        '
        Me.LabelIva.AutoSize = True
        Me.LabelIva.BackColor = System.Drawing.Color.Transparent
        Me.LabelIva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelIva.Location = New System.Drawing.Point(417, 162)
        Me.LabelIva.Name = "LabelIva"
        Me.LabelIva.Size = New System.Drawing.Size(86, 13)
        Me.LabelIva.TabIndex = 10050
        Me.LabelIva.Text = "Venta Con Iva"
        '
        'txtmatanexo_13
        '
        Me.txtmatanexo_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_13.CbBuscarEntidad = Nothing
        Me.txtmatanexo_13.CbBuscarPosicion = 0
        Me.txtmatanexo_13.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_13.CbEsRequerido = False
        Me.txtmatanexo_13.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatanexo_13.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtmatanexo_13.CbUserValues = Nothing
        Me.txtmatanexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_13.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_13.Location = New System.Drawing.Point(252, 42)
        Me.txtmatanexo_13.Name = "txtmatanexo_13"
        Me.txtmatanexo_13.ReadOnly = True
        Me.txtmatanexo_13.Size = New System.Drawing.Size(76, 20)
        Me.txtmatanexo_13.TabIndex = 10167
        Me.txtmatanexo_13.Tag = "13"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(12, 209)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx45.TabIndex = 10058
        Me.LabelEx45.Text = "Observaciones"
        '
        'txtmatanexo_16
        '
        Me.txtmatanexo_16.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_16.CbBuscarEntidad = Nothing
        Me.txtmatanexo_16.CbBuscarPosicion = 0
        Me.txtmatanexo_16.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_16.CbEsRequerido = False
        Me.txtmatanexo_16.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatanexo_16.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_16.CbUserValues = Nothing
        Me.txtmatanexo_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_16.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_16.Location = New System.Drawing.Point(12, 225)
        Me.txtmatanexo_16.Multiline = True
        Me.txtmatanexo_16.Name = "txtmatanexo_16"
        Me.txtmatanexo_16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmatanexo_16.Size = New System.Drawing.Size(783, 61)
        Me.txtmatanexo_16.TabIndex = 14
        Me.txtmatanexo_16.Tag = "16"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(49, 95)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx25.TabIndex = 10166
        Me.LabelEx25.Text = "Tipo"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx80.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx80.Location = New System.Drawing.Point(15, 26)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx80.TabIndex = 10150
        Me.LabelEx80.Text = "Proveedor"
        '
        'proveedor3_1
        '
        Me.proveedor3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor3_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor3_1.CbBuscarEntidad = "Proveedor"
        Me.proveedor3_1.CbBuscarPosicion = 1
        Me.proveedor3_1.CbDecimals = CType(2, Byte)
        Me.proveedor3_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor3_1.CbEsRequerido = False
        Me.proveedor3_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.proveedor3_1.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.proveedor3_1.CbUserValues = Nothing
        Me.proveedor3_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor3_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor3_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor3_1.Location = New System.Drawing.Point(16, 42)
        Me.proveedor3_1.Name = "proveedor3_1"
        Me.proveedor3_1.ReadOnly = True
        Me.proveedor3_1.Size = New System.Drawing.Size(234, 20)
        Me.proveedor3_1.TabIndex = 10146
        Me.proveedor3_1.Tag = "22"
        '
        'txtmatanexo_11
        '
        Me.txtmatanexo_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_11.CbBuscarEntidad = "Proveedor"
        Me.txtmatanexo_11.CbBuscarPosicion = 0
        Me.txtmatanexo_11.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_11.CbEsRequerido = False
        Me.txtmatanexo_11.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatanexo_11.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtmatanexo_11.CbUserValues = Nothing
        Me.txtmatanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_11.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_11.Location = New System.Drawing.Point(233, 228)
        Me.txtmatanexo_11.Name = "txtmatanexo_11"
        Me.txtmatanexo_11.ReadOnly = True
        Me.txtmatanexo_11.Size = New System.Drawing.Size(27, 20)
        Me.txtmatanexo_11.TabIndex = 10144
        Me.txtmatanexo_11.Tag = "11"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(438, 22)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx19.TabIndex = 10072
        Me.LabelEx19.Text = "Compra"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(250, 26)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx18.TabIndex = 10071
        Me.LabelEx18.Text = "Fecha "
        '
        'txtmatanexo_14
        '
        Me.txtmatanexo_14.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_14.CbBuscarEntidad = Nothing
        Me.txtmatanexo_14.CbBuscarPosicion = 0
        Me.txtmatanexo_14.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_14.CbEsRequerido = False
        Me.txtmatanexo_14.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtmatanexo_14.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_14.CbUserValues = Nothing
        Me.txtmatanexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_14.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_14.Location = New System.Drawing.Point(489, 20)
        Me.txtmatanexo_14.MaxLength = 20
        Me.txtmatanexo_14.Name = "txtmatanexo_14"
        Me.txtmatanexo_14.Size = New System.Drawing.Size(179, 20)
        Me.txtmatanexo_14.TabIndex = 4
        Me.txtmatanexo_14.Tag = "14"
        Me.txtmatanexo_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(417, 187)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx6.TabIndex = 10067
        Me.LabelEx6.Text = "Medio Compra"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(329, 26)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx16.TabIndex = 10063
        Me.LabelEx16.Text = "Precio "
        '
        'txtmatanexo_9
        '
        Me.txtmatanexo_9.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_9.CbBuscarEntidad = Nothing
        Me.txtmatanexo_9.CbBuscarPosicion = 0
        Me.txtmatanexo_9.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_9.CbEsRequerido = False
        Me.txtmatanexo_9.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtmatanexo_9.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_9.CbUserValues = Nothing
        Me.txtmatanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_9.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_9.Location = New System.Drawing.Point(489, 42)
        Me.txtmatanexo_9.MaxLength = 20
        Me.txtmatanexo_9.Name = "txtmatanexo_9"
        Me.txtmatanexo_9.Size = New System.Drawing.Size(179, 20)
        Me.txtmatanexo_9.TabIndex = 5
        Me.txtmatanexo_9.Tag = "9"
        Me.txtmatanexo_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(449, 47)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx20.TabIndex = 10061
        Me.LabelEx20.Text = "Venta"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(477, 140)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx17.TabIndex = 10058
        Me.LabelEx17.Text = "Iva"
        '
        'txtmatanexo_6
        '
        Me.txtmatanexo_6.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_6.CbBuscarEntidad = Nothing
        Me.txtmatanexo_6.CbBuscarPosicion = 0
        Me.txtmatanexo_6.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_6.CbEsRequerido = False
        Me.txtmatanexo_6.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtmatanexo_6.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_6.CbUserValues = Nothing
        Me.txtmatanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_6.Location = New System.Drawing.Point(729, 21)
        Me.txtmatanexo_6.MaxLength = 8
        Me.txtmatanexo_6.Name = "txtmatanexo_6"
        Me.txtmatanexo_6.Size = New System.Drawing.Size(57, 20)
        Me.txtmatanexo_6.TabIndex = 11
        Me.txtmatanexo_6.Tag = "6"
        Me.txtmatanexo_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(695, 25)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(33, 13)
        Me.LabelEx14.TabIndex = 10054
        Me.LabelEx14.Text = "Neto"
        '
        'txtmatanexo_7
        '
        Me.txtmatanexo_7.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_7.CausesValidation = False
        Me.txtmatanexo_7.CbBuscarEntidad = Nothing
        Me.txtmatanexo_7.CbBuscarPosicion = 0
        Me.txtmatanexo_7.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_7.CbEsRequerido = False
        Me.txtmatanexo_7.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtmatanexo_7.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_7.CbUserValues = Nothing
        Me.txtmatanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_7.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_7.Location = New System.Drawing.Point(508, 111)
        Me.txtmatanexo_7.MaxLength = 10
        Me.txtmatanexo_7.Name = "txtmatanexo_7"
        Me.txtmatanexo_7.Size = New System.Drawing.Size(85, 20)
        Me.txtmatanexo_7.TabIndex = 7
        Me.txtmatanexo_7.Tag = "7"
        Me.txtmatanexo_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(691, 47)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(38, 13)
        Me.LabelEx13.TabIndex = 10052
        Me.LabelEx13.Text = "Bruto"
        '
        'txtmatanexo_5
        '
        Me.txtmatanexo_5.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_5.CausesValidation = False
        Me.txtmatanexo_5.CbBuscarEntidad = Nothing
        Me.txtmatanexo_5.CbBuscarPosicion = 0
        Me.txtmatanexo_5.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_5.CbEsRequerido = False
        Me.txtmatanexo_5.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtmatanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtmatanexo_5.CbUserValues = Nothing
        Me.txtmatanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_5.Location = New System.Drawing.Point(729, 43)
        Me.txtmatanexo_5.MaxLength = 8
        Me.txtmatanexo_5.Name = "txtmatanexo_5"
        Me.txtmatanexo_5.Size = New System.Drawing.Size(57, 20)
        Me.txtmatanexo_5.TabIndex = 12
        Me.txtmatanexo_5.Tag = "5"
        Me.txtmatanexo_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(465, 112)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx12.TabIndex = 10050
        Me.LabelEx12.Text = "Venta"
        '
        'txtmatanexo_4
        '
        Me.txtmatanexo_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_4.CausesValidation = False
        Me.txtmatanexo_4.CbBuscarEntidad = Nothing
        Me.txtmatanexo_4.CbBuscarPosicion = 0
        Me.txtmatanexo_4.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_4.CbEsRequerido = False
        Me.txtmatanexo_4.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtmatanexo_4.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtmatanexo_4.CbUserValues = Nothing
        Me.txtmatanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_4.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_4.Location = New System.Drawing.Point(704, 185)
        Me.txtmatanexo_4.MaxLength = 8
        Me.txtmatanexo_4.Name = "txtmatanexo_4"
        Me.txtmatanexo_4.ReadOnly = True
        Me.txtmatanexo_4.Size = New System.Drawing.Size(80, 20)
        Me.txtmatanexo_4.TabIndex = 10180
        Me.txtmatanexo_4.Tag = "4"
        Me.txtmatanexo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(659, 190)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx10.TabIndex = 10046
        Me.LabelEx10.Text = "Actual"
        '
        'txtmatanexo_1
        '
        Me.txtmatanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_1.CbBuscarEntidad = Nothing
        Me.txtmatanexo_1.CbBuscarPosicion = 0
        Me.txtmatanexo_1.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_1.CbEsRequerido = False
        Me.txtmatanexo_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtmatanexo_1.CbUserValues = Nothing
        Me.txtmatanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_1.Location = New System.Drawing.Point(203, 228)
        Me.txtmatanexo_1.Name = "txtmatanexo_1"
        Me.txtmatanexo_1.ReadOnly = True
        Me.txtmatanexo_1.Size = New System.Drawing.Size(24, 20)
        Me.txtmatanexo_1.TabIndex = 10039
        Me.txtmatanexo_1.Tag = "1"
        '
        'cmbmatanexo_8
        '
        Me.cmbmatanexo_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmatanexo_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmatanexo_8.BackColor = System.Drawing.Color.White
        Me.cmbmatanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatanexo_8.CbBuscarEntidad = "tipiva"
        Me.cmbmatanexo_8.CbBuscarPosicion = 0
        Me.cmbmatanexo_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numero
        Me.cmbmatanexo_8.ContextMenuStrip = Me.CMCombo
        Me.cmbmatanexo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatanexo_8.ForeColor = System.Drawing.Color.Black
        Me.cmbmatanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatanexo_8.FormattingEnabled = True
        Me.cmbmatanexo_8.Location = New System.Drawing.Point(509, 138)
        Me.cmbmatanexo_8.Name = "cmbmatanexo_8"
        Me.cmbmatanexo_8.Size = New System.Drawing.Size(83, 21)
        Me.cmbmatanexo_8.TabIndex = 9
        Me.cmbmatanexo_8.Tag = "8"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(49, 165)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx4.TabIndex = 10037
        Me.LabelEx4.Text = "Subfamilia "
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(49, 131)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx3.TabIndex = 10036
        Me.LabelEx3.Text = "Familia"
        '
        'txtmatanexo_0
        '
        Me.txtmatanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_0.CbBuscarEntidad = Nothing
        Me.txtmatanexo_0.CbBuscarPosicion = 0
        Me.txtmatanexo_0.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_0.CbEsRequerido = False
        Me.txtmatanexo_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtmatanexo_0.CbUserValues = Nothing
        Me.txtmatanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_0.Location = New System.Drawing.Point(175, 228)
        Me.txtmatanexo_0.Name = "txtmatanexo_0"
        Me.txtmatanexo_0.ReadOnly = True
        Me.txtmatanexo_0.Size = New System.Drawing.Size(24, 20)
        Me.txtmatanexo_0.TabIndex = 10033
        Me.txtmatanexo_0.Tag = "0"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape1, Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 167)
        Me.ShapeContainer1.TabIndex = 10176
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(410, 135)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(198, 24)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(12, 85)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(388, 121)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.Location = New System.Drawing.Point(678, 10)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(115, 58)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Location = New System.Drawing.Point(435, 10)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(236, 58)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(410, 85)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(198, 122)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(622, 180)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(171, 27)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(11, 10)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(414, 59)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Key = "matfacturacompra"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "-1"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx30)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_6)
        Me.UiTabPage3.Controls.Add(Me.LabelEx97)
        Me.UiTabPage3.Controls.Add(Me.LabelEx89)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_3)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProveedor_Material)
        Me.UiTabPage3.Controls.Add(Me.proveedor_1)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_2)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_5)
        Me.UiTabPage3.Controls.Add(Me.LabelEx88)
        Me.UiTabPage3.Controls.Add(Me.LabelEx27)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_4)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_1)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_0)
        Me.UiTabPage3.Key = "rlmatpro"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 167)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "375"
        Me.UiTabPage3.Text = "Proveedor"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(653, 23)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx30.TabIndex = 10186
        Me.LabelEx30.Text = "%"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(581, 4)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx31.TabIndex = 10184
        Me.LabelEx31.Text = "Descuento"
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
        Me.txtrlmatpro_6.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtrlmatpro_6.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtrlmatpro_6.CbUserValues = Nothing
        Me.txtrlmatpro_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_6.Location = New System.Drawing.Point(581, 20)
        Me.txtrlmatpro_6.MaxLength = 5
        Me.txtrlmatpro_6.Name = "txtrlmatpro_6"
        Me.txtrlmatpro_6.Size = New System.Drawing.Size(69, 20)
        Me.txtrlmatpro_6.TabIndex = 2
        Me.txtrlmatpro_6.Tag = "6"
        Me.txtrlmatpro_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx97.Location = New System.Drawing.Point(566, 23)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx97.TabIndex = 10182
        Me.LabelEx97.Text = "€"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(497, 4)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx89.TabIndex = 10166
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
        Me.txtrlmatpro_3.CbFormat = CLPTextBox.tbFormats.Decimal_separator
        Me.txtrlmatpro_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtrlmatpro_3.CbUserValues = Nothing
        Me.txtrlmatpro_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_3.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_3.Location = New System.Drawing.Point(498, 20)
        Me.txtrlmatpro_3.MaxLength = 8
        Me.txtrlmatpro_3.Name = "txtrlmatpro_3"
        Me.txtrlmatpro_3.Size = New System.Drawing.Size(66, 20)
        Me.txtrlmatpro_3.TabIndex = 1
        Me.txtrlmatpro_3.Tag = "3"
        Me.txtrlmatpro_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnBuscarProveedor_Material
        '
        Me.BtnBuscarProveedor_Material.Location = New System.Drawing.Point(94, 20)
        Me.BtnBuscarProveedor_Material.Name = "BtnBuscarProveedor_Material"
        Me.BtnBuscarProveedor_Material.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor_Material.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor_Material.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor_Material.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.TabIndex = 10163
        Me.BtnBuscarProveedor_Material.Tag = "promat"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor_Material, "Buscar Proveedor")
        Me.BtnBuscarProveedor_Material.Values.Text = ""
        '
        'proveedor_1
        '
        Me.proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_1.CbBuscarEntidad = "promat"
        Me.proveedor_1.CbBuscarPosicion = 1
        Me.proveedor_1.CbDecimals = CType(2, Byte)
        Me.proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_1.CbEsRequerido = False
        Me.proveedor_1.CbFormat = CLPTextBox.tbFormats.Ninguno
    End Sub

End Class
