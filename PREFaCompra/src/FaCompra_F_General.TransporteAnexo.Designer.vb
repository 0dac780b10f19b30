Partial Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_8)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_7)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_6)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_5)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_4)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_3)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_2)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx28)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx29)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.LabelEx39)
        Me.UiTabPage3.Controls.Add(Me.LabelEx40)
        Me.UiTabPage3.Controls.Add(Me.LabelEx41)
        Me.UiTabPage3.Controls.Add(Me.LabelEx42)
        Me.UiTabPage3.Controls.Add(Me.LabelEx43)
        Me.UiTabPage3.Controls.Add(Me.LabelEx44)
        Me.UiTabPage3.Key = "facompratransporte"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "170"
        Me.UiTabPage3.Text = "Transporte"
        '
        'txtfacompratransporte_10
        '
        Me.txtfacompratransporte_10.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_10.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_10.CbBuscarPosicion = 0
        Me.txtfacompratransporte_10.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_10.CbEsRequerido = False
        Me.txtfacompratransporte_10.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompratransporte_10.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_10.CbUserValues = Nothing
        Me.txtfacompratransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_10.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_10.Location = New System.Drawing.Point(607, 143)
        Me.txtfacompratransporte_10.Name = "txtfacompratransporte_10"
        Me.txtfacompratransporte_10.Size = New System.Drawing.Size(71, 20)
        Me.txtfacompratransporte_10.TabIndex = 8
        Me.txtfacompratransporte_10.Tag = "10"
        Me.txtfacompratransporte_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_9
        '
        Me.txtfacompratransporte_9.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_9.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_9.CbBuscarPosicion = 0
        Me.txtfacompratransporte_9.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_9.CbEsRequerido = False
        Me.txtfacompratransporte_9.CbFormat = CLPTextBox.tbFormats.MonedaEuro
        Me.txtfacompratransporte_9.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_9.CbUserValues = Nothing
        Me.txtfacompratransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_9.Location = New System.Drawing.Point(607, 122)
        Me.txtfacompratransporte_9.MaxLength = 50
        Me.txtfacompratransporte_9.Name = "txtfacompratransporte_9"
        Me.txtfacompratransporte_9.Size = New System.Drawing.Size(71, 20)
        Me.txtfacompratransporte_9.TabIndex = 7
        Me.txtfacompratransporte_9.Tag = "9"
        Me.txtfacompratransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_8
        '
        Me.txtfacompratransporte_8.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_8.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_8.CbBuscarPosicion = 0
        Me.txtfacompratransporte_8.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_8.CbEsRequerido = False
        Me.txtfacompratransporte_8.CbFormat = CLPTextBox.tbFormats.MonedaEuro
        Me.txtfacompratransporte_8.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_8.CbUserValues = Nothing
        Me.txtfacompratransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_8.Location = New System.Drawing.Point(607, 101)
        Me.txtfacompratransporte_8.MaxLength = 50
        Me.txtfacompratransporte_8.Name = "txtfacompratransporte_8"
        Me.txtfacompratransporte_8.Size = New System.Drawing.Size(71, 20)
        Me.txtfacompratransporte_8.TabIndex = 6
        Me.txtfacompratransporte_8.Tag = "8"
        Me.txtfacompratransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_7
        '
        Me.txtfacompratransporte_7.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_7.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_7.CbBuscarPosicion = 0
        Me.txtfacompratransporte_7.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_7.CbEsRequerido = False
        Me.txtfacompratransporte_7.CbFormat = CLPTextBox.tbFormats.MonedaEuro
        Me.txtfacompratransporte_7.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_7.CbUserValues = Nothing
        Me.txtfacompratransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_7.Location = New System.Drawing.Point(607, 80)
        Me.txtfacompratransporte_7.MaxLength = 50
        Me.txtfacompratransporte_7.Name = "txtfacompratransporte_7"
        Me.txtfacompratransporte_7.Size = New System.Drawing.Size(71, 20)
        Me.txtfacompratransporte_7.TabIndex = 5
        Me.txtfacompratransporte_7.Tag = "7"
        Me.txtfacompratransporte_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_6
        '
        Me.txtfacompratransporte_6.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_6.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_6.CbBuscarPosicion = 0
        Me.txtfacompratransporte_6.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_6.CbEsRequerido = False
        Me.txtfacompratransporte_6.CbFormat = CLPTextBox.tbFormats.MonedaEuro
        Me.txtfacompratransporte_6.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_6.CbUserValues = Nothing
        Me.txtfacompratransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_6.Location = New System.Drawing.Point(607, 59)
        Me.txtfacompratransporte_6.MaxLength = 50
        Me.txtfacompratransporte_6.Name = "txtfacompratransporte_6"
        Me.txtfacompratransporte_6.Size = New System.Drawing.Size(71, 20)
        Me.txtfacompratransporte_6.TabIndex = 4
        Me.txtfacompratransporte_6.Tag = "6"
        Me.txtfacompratransporte_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_5
        '
        Me.txtfacompratransporte_5.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_5.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_5.CbBuscarPosicion = 0
        Me.txtfacompratransporte_5.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_5.CbEsRequerido = False
        Me.txtfacompratransporte_5.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompratransporte_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_5.CbUserValues = Nothing
        Me.txtfacompratransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_5.Location = New System.Drawing.Point(390, 76)
        Me.txtfacompratransporte_5.Name = "txtfacompratransporte_5"
        Me.txtfacompratransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtfacompratransporte_5.TabIndex = 0
        Me.txtfacompratransporte_5.Tag = "5"
        Me.txtfacompratransporte_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_4
        '
        Me.txtfacompratransporte_4.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_4.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_4.CbBuscarPosicion = 0
        Me.txtfacompratransporte_4.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_4.CbEsRequerido = False
        Me.txtfacompratransporte_4.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompratransporte_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_4.CbUserValues = Nothing
        Me.txtfacompratransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_4.Location = New System.Drawing.Point(168, 121)
        Me.txtfacompratransporte_4.Name = "txtfacompratransporte_4"
        Me.txtfacompratransporte_4.Size = New System.Drawing.Size(327, 20)
        Me.txtfacompratransporte_4.TabIndex = 2
        Me.txtfacompratransporte_4.Tag = "4"
        '
        'txtfacompratransporte_3
        '
        Me.txtfacompratransporte_3.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_3.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_3.CbBuscarPosicion = 0
        Me.txtfacompratransporte_3.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_3.CbEsRequerido = False
        Me.txtfacompratransporte_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtfacompratransporte_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_3.CbUserValues = Nothing
        Me.txtfacompratransporte_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_3.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_3.Location = New System.Drawing.Point(168, 143)
        Me.txtfacompratransporte_3.Name = "txtfacompratransporte_3"
        Me.txtfacompratransporte_3.Size = New System.Drawing.Size(327, 20)
        Me.txtfacompratransporte_3.TabIndex = 3
        Me.txtfacompratransporte_3.Tag = "3"
        Me.txtfacompratransporte_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompratransporte_2
        '
        Me.txtfacompratransporte_2.BackColor = System.Drawing.Color.White
        Me.txtfacompratransporte_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_2.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_2.CbBuscarPosicion = 0
        Me.txtfacompratransporte_2.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_2.CbEsRequerido = False
        Me.txtfacompratransporte_2.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompratransporte_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompratransporte_2.CbUserValues = Nothing
        Me.txtfacompratransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtfacompratransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_2.Location = New System.Drawing.Point(168, 99)
        Me.txtfacompratransporte_2.Name = "txtfacompratransporte_2"
        Me.txtfacompratransporte_2.Size = New System.Drawing.Size(327, 20)
        Me.txtfacompratransporte_2.TabIndex = 1
        Me.txtfacompratransporte_2.Tag = "2"
        '
        'txtfacompratransporte_1
        '
        Me.txtfacompratransporte_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_1.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_1.CbBuscarPosicion = 0
        Me.txtfacompratransporte_1.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_1.CbEsRequerido = False
        Me.txtfacompratransporte_1.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompratransporte_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtfacompratransporte_1.CbUserValues = Nothing
        Me.txtfacompratransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtfacompratransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_1.Location = New System.Drawing.Point(202, 99)
        Me.txtfacompratransporte_1.Name = "txtfacompratransporte_1"
        Me.txtfacompratransporte_1.ReadOnly = True
        Me.txtfacompratransporte_1.Size = New System.Drawing.Size(24, 20)
        Me.txtfacompratransporte_1.TabIndex = 144
        Me.txtfacompratransporte_1.Tag = "1"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(51, 101)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx28.TabIndex = 143
        Me.LabelEx28.Text = "Agencia Transporte"
        '
        'txtfacompratransporte_0
        '
        Me.txtfacompratransporte_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompratransporte_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompratransporte_0.CbBuscarEntidad = Nothing
        Me.txtfacompratransporte_0.CbBuscarPosicion = 0
        Me.txtfacompratransporte_0.CbDecimals = CType(2, Byte)
        Me.txtfacompratransporte_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompratransporte_0.CbEsRequerido = False
        Me.txtfacompratransporte_0.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompratransporte_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtfacompratransporte_0.CbUserValues = Nothing
        Me.txtfacompratransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompratransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtfacompratransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompratransporte_0.Location = New System.Drawing.Point(232, 99)
        Me.txtfacompratransporte_0.Name = "txtfacompratransporte_0"
        Me.txtfacompratransporte_0.ReadOnly = True
        Me.txtfacompratransporte_0.Size = New System.Drawing.Size(24, 20)
        Me.txtfacompratransporte_0.TabIndex = 142
        Me.txtfacompratransporte_0.Tag = "0"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(64, 146)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx29.TabIndex = 141
        Me.LabelEx29.Text = "CIF Transportista"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(118, 124)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx31.TabIndex = 140
        Me.LabelEx31.Text = "Nombre"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(538, 66)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx39.TabIndex = 139
        Me.LabelEx39.Text = "Peso Bruto"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(543, 85)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx40.TabIndex = 138
        Me.LabelEx40.Text = "Peso Neto"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(328, 80)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx41.TabIndex = 137
        Me.LabelEx41.Text = "Matrícula"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(548, 105)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx42.TabIndex = 136
        Me.LabelEx42.Text = "Nº Bultos"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(570, 144)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx43.TabIndex = 135
        Me.LabelEx43.Text = "Total"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(504, 126)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx44.TabIndex = 134
        Me.LabelEx44.Text = "Nº Contenedores"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.txtfacompraanexo_5)
        Me.UiTabPage4.Controls.Add(Me.cmbfacompraanexo_4)
        Me.UiTabPage4.Controls.Add(Me.cmbfacompraanexo_3)
        Me.UiTabPage4.Controls.Add(Me.cmbfacompraanexo_2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx18)
        Me.UiTabPage4.Controls.Add(Me.LabelEx10)
        Me.UiTabPage4.Controls.Add(Me.LabelEx6)
        Me.UiTabPage4.Controls.Add(Me.LabelEx12)
        Me.UiTabPage4.Controls.Add(Me.txtfacompraanexo_1)
        Me.UiTabPage4.Controls.Add(Me.txtfacompraanexo_0)
        Me.UiTabPage4.Key = "facompraanexo"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "170"
        Me.UiTabPage4.Text = "Anexo"
        '
        'txtfacompraanexo_5
        '
        Me.txtfacompraanexo_5.BackColor = System.Drawing.Color.White
        Me.txtfacompraanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompraanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompraanexo_5.CbBuscarEntidad = Nothing
        Me.txtfacompraanexo_5.CbBuscarPosicion = 0
        Me.txtfacompraanexo_5.CbDecimals = CType(2, Byte)
        Me.txtfacompraanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompraanexo_5.CbEsRequerido = False
        Me.txtfacompraanexo_5.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompraanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfacompraanexo_5.CbUserValues = Nothing
        Me.txtfacompraanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompraanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtfacompraanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompraanexo_5.Location = New System.Drawing.Point(6, 57)
        Me.txtfacompraanexo_5.Multiline = True
        Me.txtfacompraanexo_5.Name = "txtfacompraanexo_5"
        Me.txtfacompraanexo_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtfacompraanexo_5.Size = New System.Drawing.Size(697, 88)
        Me.txtfacompraanexo_5.TabIndex = 3
        Me.txtfacompraanexo_5.Tag = "5"
        '
        'cmbfacompraanexo_4
        '
        Me.cmbfacompraanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfacompraanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfacompraanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbfacompraanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfacompraanexo_4.CbBuscarEntidad = "tipfirmaprob"
        Me.cmbfacompraanexo_4.CbBuscarPosicion = 0
        Me.cmbfacompraanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        Me.cmbfacompraanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbfacompraanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfacompraanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfacompraanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbfacompraanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfacompraanexo_4.FormattingEnabled = True
        Me.cmbfacompraanexo_4.Location = New System.Drawing.Point(399, 20)
        Me.cmbfacompraanexo_4.Name = "cmbfacompraanexo_4"
        Me.cmbfacompraanexo_4.Size = New System.Drawing.Size(192, 21)
        Me.cmbfacompraanexo_4.TabIndex = 2
        Me.cmbfacompraanexo_4.Tag = "4"
        '
        'cmbfacompraanexo_3
        '
        Me.cmbfacompraanexo_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfacompraanexo_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfacompraanexo_3.BackColor = System.Drawing.Color.White
        Me.cmbfacompraanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfacompraanexo_3.CbBuscarEntidad = "tipfirmrev"
        Me.cmbfacompraanexo_3.CbBuscarPosicion = 0
        Me.cmbfacompraanexo_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        Me.cmbfacompraanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbfacompraanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfacompraanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfacompraanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbfacompraanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfacompraanexo_3.FormattingEnabled = True
        Me.cmbfacompraanexo_3.Location = New System.Drawing.Point(203, 20)
        Me.cmbfacompraanexo_3.Name = "cmbfacompraanexo_3"
        Me.cmbfacompraanexo_3.Size = New System.Drawing.Size(192, 21)
        Me.cmbfacompraanexo_3.TabIndex = 1
        Me.cmbfacompraanexo_3.Tag = "3"
        '
        'cmbfacompraanexo_2
        '
        Me.cmbfacompraanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfacompraanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfacompraanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbfacompraanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfacompraanexo_2.CbBuscarEntidad = "tipfirmreal"
        Me.cmbfacompraanexo_2.CbBuscarPosicion = 0
        Me.cmbfacompraanexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        Me.cmbfacompraanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbfacompraanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfacompraanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfacompraanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbfacompraanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfacompraanexo_2.FormattingEnabled = True
        Me.cmbfacompraanexo_2.Location = New System.Drawing.Point(7, 20)
        Me.cmbfacompraanexo_2.Name = "cmbfacompraanexo_2"
        Me.cmbfacompraanexo_2.Size = New System.Drawing.Size(192, 21)
        Me.cmbfacompraanexo_2.TabIndex = 0
        Me.cmbfacompraanexo_2.Tag = "2"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(8, 44)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 4324248
        Me.LabelEx18.Text = "Observaciones"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(203, 4)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx10.TabIndex = 4324241
        Me.LabelEx10.Text = "Firma Revisión"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(396, 4)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx6.TabIndex = 4324240
        Me.LabelEx6.Text = "Firma Aprobación"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(3, 4)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx12.TabIndex = 4324239
        Me.LabelEx12.Text = "Firma Real"
        '
        'txtfacompraanexo_1
        '
        Me.txtfacompraanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompraanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompraanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompraanexo_1.CbBuscarEntidad = Nothing
        Me.txtfacompraanexo_1.CbBuscarPosicion = 0
        Me.txtfacompraanexo_1.CbDecimals = CType(2, Byte)
        Me.txtfacompraanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompraanexo_1.CbEsRequerido = False
        Me.txtfacompraanexo_1.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompraanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtfacompraanexo_1.CbUserValues = Nothing
        Me.txtfacompraanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompraanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtfacompraanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompraanexo_1.Location = New System.Drawing.Point(133, 80)
        Me.txtfacompraanexo_1.Name = "txtfacompraanexo_1"
        Me.txtfacompraanexo_1.ReadOnly = True
        Me.txtfacompraanexo_1.Size = New System.Drawing.Size(34, 20)
        Me.txtfacompraanexo_1.TabIndex = 4324234
        Me.txtfacompraanexo_1.Tag = "1"
        '
        'txtfacompraanexo_0
        '
        Me.txtfacompraanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompraanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompraanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompraanexo_0.CbBuscarEntidad = Nothing
        Me.txtfacompraanexo_0.CbBuscarPosicion = 0
        Me.txtfacompraanexo_0.CbDecimals = CType(2, Byte)
        Me.txtfacompraanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompraanexo_0.CbEsRequerido = False
        Me.txtfacompraanexo_0.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtfacompraanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtfacompraanexo_0.CbUserValues = Nothing
        Me.txtfacompraanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompraanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtfacompraanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompraanexo_0.Location = New System.Drawing.Point(94, 80)
        Me.txtfacompraanexo_0.Name = "txtfacompraanexo_0"
        Me.txtfacompraanexo_0.ReadOnly = True
        Me.txtfacompraanexo_0.Size = New System.Drawing.Size(34, 20)
        Me.txtfacompraanexo_0.TabIndex = 324234
        Me.txtfacompraanexo_0.Tag = "0"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(362, 34)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx5.TabIndex = 4324288
        Me.LabelEx5.Text = "Tipo Proveedor"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(534, -2)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx2.TabIndex = 4324286
        Me.LabelEx2.Text = "Estado Factura"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(46, 34)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx1.TabIndex = 4324284
        Me.LabelEx1.Text = "Razón Social Proveedor"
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(53, 12)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(24, 20)
        Me.text_0.TabIndex = 4324283
        Me.text_0.Tag = "0"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(42, -2)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx8.TabIndex = 4324278
        Me.LabelEx8.Text = "Nº Oficial"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(176, -2)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx4.TabIndex = 4324277
        Me.LabelEx4.Text = "Fecha Factura "
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Proveedor"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(75, 49)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(19, 20)
        Me.text_3.TabIndex = 4324279
        Me.text_3.Tag = "3"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(39, 12)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(132, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
        '
        'text_8
        '
        Me.text_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.CbBuscarEntidad = "tipfactura"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        Me.text_8.ContextMenuStrip = Me.CMCombo
        Me.text_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.FormattingEnabled = True
        Me.text_8.Location = New System.Drawing.Point(531, 49)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(168, 21)
        Me.text_8.TabIndex = 5
        Me.text_8.Tag = "8"
        '
        'text_6
        '
        Me.text_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.CbBuscarEntidad = "tipestadofacompra"
        Me.text_6.CbBuscarPosicion = 0
    End Sub


End Class
