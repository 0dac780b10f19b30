Partial Public Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'txtpretransporte_9
        '
        Me.txtpretransporte_9.Name = "txtpretransporte_9"
        Me.txtpretransporte_9.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_9.TabIndex = 7
        Me.txtpretransporte_9.Tag = "9"
        Me.txtpretransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_8
        '
        Me.txtpretransporte_8.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_8.CbBuscarEntidad = Nothing
        Me.txtpretransporte_8.CbBuscarPosicion = 0
        Me.txtpretransporte_8.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_8.CbEsRequerido = False
        Me.txtpretransporte_8.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpretransporte_8.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpretransporte_8.CbUserValues = Nothing
        Me.txtpretransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_8.Location = New System.Drawing.Point(599, 75)
        Me.txtpretransporte_8.MaxLength = 50
        Me.txtpretransporte_8.Name = "txtpretransporte_8"
        Me.txtpretransporte_8.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_8.TabIndex = 6
        Me.txtpretransporte_8.Tag = "8"
        Me.txtpretransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_7
        '
        Me.txtpretransporte_7.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_7.CbBuscarEntidad = Nothing
        Me.txtpretransporte_7.CbBuscarPosicion = 0
        Me.txtpretransporte_7.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_7.CbEsRequerido = False
        Me.txtpretransporte_7.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpretransporte_7.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpretransporte_7.CbUserValues = Nothing
        Me.txtpretransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_7.Location = New System.Drawing.Point(599, 53)
        Me.txtpretransporte_7.MaxLength = 50
        Me.txtpretransporte_7.Name = "txtpretransporte_7"
        Me.txtpretransporte_7.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_7.TabIndex = 5
        Me.txtpretransporte_7.Tag = "7"
        Me.txtpretransporte_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_6
        '
        Me.txtpretransporte_6.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_6.CbBuscarEntidad = Nothing
        Me.txtpretransporte_6.CbBuscarPosicion = 0
        Me.txtpretransporte_6.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_6.CbEsRequerido = False
        Me.txtpretransporte_6.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpretransporte_6.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpretransporte_6.CbUserValues = Nothing
        Me.txtpretransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_6.Location = New System.Drawing.Point(599, 31)
        Me.txtpretransporte_6.MaxLength = 50
        Me.txtpretransporte_6.Name = "txtpretransporte_6"
        Me.txtpretransporte_6.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_6.TabIndex = 4
        Me.txtpretransporte_6.Tag = "6"
        Me.txtpretransporte_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_5
        '
        Me.txtpretransporte_5.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_5.CbBuscarEntidad = Nothing
        Me.txtpretransporte_5.CbBuscarPosicion = 0
        Me.txtpretransporte_5.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_5.CbEsRequerido = False
        Me.txtpretransporte_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_5.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpretransporte_5.CbUserValues = Nothing
        Me.txtpretransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_5.Location = New System.Drawing.Point(383, 45)
        Me.txtpretransporte_5.Name = "txtpretransporte_5"
        Me.txtpretransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtpretransporte_5.TabIndex = 0
        Me.txtpretransporte_5.Tag = "5"
        Me.txtpretransporte_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_4
        '
        Me.txtpretransporte_4.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_4.CbBuscarEntidad = Nothing
        Me.txtpretransporte_4.CbBuscarPosicion = 0
        Me.txtpretransporte_4.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_4.CbEsRequerido = False
        Me.txtpretransporte_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpretransporte_4.CbUserValues = Nothing
        Me.txtpretransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_4.Location = New System.Drawing.Point(135, 71)
        Me.txtpretransporte_4.Name = "txtpretransporte_4"
        Me.txtpretransporte_4.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_4.TabIndex = 1
        Me.txtpretransporte_4.Tag = "4"
        '
        'txtpretransporte_3
        '
        Me.txtpretransporte_3.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_3.CbBuscarEntidad = Nothing
        Me.txtpretransporte_3.CbBuscarPosicion = 0
        Me.txtpretransporte_3.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_3.CbEsRequerido = False
        Me.txtpretransporte_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpretransporte_3.CbUserValues = Nothing
        Me.txtpretransporte_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_3.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_3.Location = New System.Drawing.Point(135, 116)
        Me.txtpretransporte_3.Name = "txtpretransporte_3"
        Me.txtpretransporte_3.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_3.TabIndex = 3
        Me.txtpretransporte_3.Tag = "3"
        Me.txtpretransporte_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_2
        '
        Me.txtpretransporte_2.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_2.CbBuscarEntidad = Nothing
        Me.txtpretransporte_2.CbBuscarPosicion = 0
        Me.txtpretransporte_2.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_2.CbEsRequerido = False
        Me.txtpretransporte_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpretransporte_2.CbUserValues = Nothing
        Me.txtpretransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_2.Location = New System.Drawing.Point(135, 93)
        Me.txtpretransporte_2.Name = "txtpretransporte_2"
        Me.txtpretransporte_2.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_2.TabIndex = 2
        Me.txtpretransporte_2.Tag = "2"
        '
        'txtpretransporte_1
        '
        Me.txtpretransporte_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_1.CbBuscarEntidad = Nothing
        Me.txtpretransporte_1.CbBuscarPosicion = 0
        Me.txtpretransporte_1.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_1.CbEsRequerido = False
        Me.txtpretransporte_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpretransporte_1.CbUserValues = Nothing
        Me.txtpretransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_1.Location = New System.Drawing.Point(160, 93)
        Me.txtpretransporte_1.Name = "txtpretransporte_1"
        Me.txtpretransporte_1.ReadOnly = True
        Me.txtpretransporte_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpretransporte_1.TabIndex = 184
        Me.txtpretransporte_1.Tag = "1"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(15, 97)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx32.TabIndex = 183
        Me.LabelEx32.Text = "Agencia Transporte"
        '
        'txtpretransporte_0
        '
        Me.txtpretransporte_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_0.CbBuscarEntidad = Nothing
        Me.txtpretransporte_0.CbBuscarPosicion = 0
        Me.txtpretransporte_0.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_0.CbEsRequerido = False
        Me.txtpretransporte_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpretransporte_0.CbUserValues = Nothing
        Me.txtpretransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_0.Location = New System.Drawing.Point(190, 93)
        Me.txtpretransporte_0.Name = "txtpretransporte_0"
        Me.txtpretransporte_0.ReadOnly = True
        Me.txtpretransporte_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpretransporte_0.TabIndex = 182
        Me.txtpretransporte_0.Tag = "0"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(28, 124)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx34.TabIndex = 181
        Me.LabelEx34.Text = "CIF Transportista"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(82, 73)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx43.TabIndex = 180
        Me.LabelEx43.Text = "Nombre"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(525, 35)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx44.TabIndex = 179
        Me.LabelEx44.Text = "Peso Bruto"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(530, 59)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx45.TabIndex = 178
        Me.LabelEx45.Text = "Peso Neto"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(322, 48)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx46.TabIndex = 177
        Me.LabelEx46.Text = "Matrícula"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(535, 82)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx47.TabIndex = 176
        Me.LabelEx47.Text = "Nº Bultos"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(557, 122)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx50.TabIndex = 175
        Me.LabelEx50.Text = "Total"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(491, 104)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx51.TabIndex = 174
        Me.LabelEx51.Text = "Nº Contenedores"
        '
        'chkprepersonal_3
        '
        Me.chkprepersonal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprepersonal_3.Location = New System.Drawing.Point(440, 28)
        Me.chkprepersonal_3.Name = "chkprepersonal_3"
        Me.chkprepersonal_3.Size = New System.Drawing.Size(98, 23)
        Me.chkprepersonal_3.TabIndex = 10221
        Me.chkprepersonal_3.Tag = "3"
        Me.chkprepersonal_3.Text = "Responsable"
        Me.chkprepersonal_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "Personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(48, 31)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(374, 20)
        Me.personal_1.TabIndex = 10214
        Me.personal_1.Tag = "4"
        '
        'txtprepersonal_0
        '
        Me.txtprepersonal_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_0.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtprepersonal_0.CbBuscarPosicion = 0
        Me.txtprepersonal_0.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprepersonal_0.CbEsRequerido = False
        Me.txtprepersonal_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprepersonal_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtprepersonal_0.CbUserValues = Nothing
        Me.txtprepersonal_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprepersonal_0.ForeColor = System.Drawing.Color.Red
        Me.txtprepersonal_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprepersonal_0.Location = New System.Drawing.Point(94, 31)
        Me.txtprepersonal_0.Name = "txtprepersonal_0"
        Me.txtprepersonal_0.ReadOnly = True
        Me.txtprepersonal_0.Size = New System.Drawing.Size(18, 20)
        Me.txtprepersonal_0.TabIndex = 10220
        Me.txtprepersonal_0.Tag = "0"
        '
        'txtprepersonal_1
        '
        Me.txtprepersonal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtprepersonal_1.CbBuscarPosicion = 0
        Me.txtprepersonal_1.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprepersonal_1.CbEsRequerido = False
        Me.txtprepersonal_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprepersonal_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtprepersonal_1.CbUserValues = Nothing
        Me.txtprepersonal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprepersonal_1.ForeColor = System.Drawing.Color.Red
        Me.txtprepersonal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprepersonal_1.Location = New System.Drawing.Point(118, 31)
        Me.txtprepersonal_1.Name = "txtprepersonal_1"
        Me.txtprepersonal_1.ReadOnly = True
        Me.txtprepersonal_1.Size = New System.Drawing.Size(18, 20)
        Me.txtprepersonal_1.TabIndex = 10219
        Me.txtprepersonal_1.Tag = "1"
        '
        'personal_2
        '
        Me.personal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_2.CbBuscarEntidad = "Personal"
        Me.personal_2.CbBuscarPosicion = 2
        Me.personal_2.CbDecimals = CType(2, Byte)
        Me.personal_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_2.CbEsRequerido = False
        Me.personal_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.personal_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.personal_2.CbUserValues = Nothing
        Me.personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_2.ForeColor = System.Drawing.Color.Red
        Me.personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_2.Location = New System.Drawing.Point(234, 31)
        Me.personal_2.Name = "personal_2"
        Me.personal_2.ReadOnly = True
        Me.personal_2.Size = New System.Drawing.Size(91, 20)
        Me.personal_2.TabIndex = 10218
        Me.personal_2.Tag = "4"
        '
        'personal_3
        '
        Me.personal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_3.CbBuscarEntidad = "Personal"
        Me.personal_3.CbBuscarPosicion = 2
        Me.personal_3.CbDecimals = CType(2, Byte)
        Me.personal_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_3.CbEsRequerido = False
        Me.personal_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.personal_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.personal_3.CbUserValues = Nothing
        Me.personal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_3.ForeColor = System.Drawing.Color.Red
        Me.personal_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_3.Location = New System.Drawing.Point(328, 31)
        Me.personal_3.Name = "personal_3"
        Me.personal_3.ReadOnly = True
        Me.personal_3.Size = New System.Drawing.Size(92, 20)
        Me.personal_3.TabIndex = 10215
        Me.personal_3.Tag = "5"
        '
        'txtprepersonal_2
        '
        Me.txtprepersonal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_2.CbBuscarEntidad = "Personal"
        Me.txtprepersonal_2.CbBuscarPosicion = 0
        Me.txtprepersonal_2.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprepersonal_2.CbEsRequerido = False
        Me.txtprepersonal_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprepersonal_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtprepersonal_2.CbUserValues = Nothing
        Me.txtprepersonal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprepersonal_2.ForeColor = System.Drawing.Color.Red
        Me.txtprepersonal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprepersonal_2.Location = New System.Drawing.Point(70, 31)
        Me.txtprepersonal_2.Name = "txtprepersonal_2"
        Me.txtprepersonal_2.ReadOnly = True
        Me.txtprepersonal_2.Size = New System.Drawing.Size(18, 20)
        Me.txtprepersonal_2.TabIndex = 10213
        Me.txtprepersonal_2.Tag = "2"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(45, 15)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx14.TabIndex = 10211
        Me.LabelEx14.Text = "Nombre Personal"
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(5, 12)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(192, 20)
        Me.text_1.TabIndex = 10242
        Me.text_1.Tag = "1"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Cliente"
        Me.text_3.CbBuscarPosicion = 1
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(36, 48)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(234, 20)
        Me.text_3.TabIndex = 10251
        Me.text_3.Tag = "3"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = "Cliente"
        Me.text_2.CbBuscarPosicion = 0
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(60, 48)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(13, 20)
        Me.text_2.TabIndex = 10250
        Me.text_2.Tag = "2"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = Nothing
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(7, 123)
        Me.text_8.Multiline = True
        Me.text_8.Name = "text_8"
        Me.text_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_8.Size = New System.Drawing.Size(698, 34)
        Me.text_8.TabIndex = 10244
        Me.text_8.Tag = "8"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(5, -2)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx7.TabIndex = 10248
        Me.LabelEx7.Text = "Nº Oficial "
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 107)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx2.TabIndex = 10247
        Me.LabelEx2.Text = "Toma de Datos"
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(25, 124)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(25, 20)
        Me.text_0.TabIndex = 2121213
        Me.text_0.Tag = "0"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Cliente"
        Me.text_4.CbBuscarPosicion = 2
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(36, 48)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(251, 20)
        Me.text_4.TabIndex = 2121215
        Me.text_4.Tag = "4"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(33, 32)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(120, 13)
        Me.LabelEx6.TabIndex = 2121214
        Me.LabelEx6.Text = "Razón Social Cliente"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(351, 70)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx40.TabIndex = 2121221
        Me.LabelEx40.Text = "Condición Pago"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(533, 70)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx38.TabIndex = 2121219
        Me.LabelEx38.Text = "Forma Pago"
        '
        'text_6
        '
        Me.text_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.CbBuscarEntidad = "tipformapago"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.text_6.ContextMenuStrip = Me.CMCombo
        Me.text_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.FormattingEnabled = True
        Me.text_6.Location = New System.Drawing.Point(536, 85)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(170, 21)
        Me.text_6.TabIndex = 2121218
        Me.text_6.Tag = "6"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(539, -3)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx13.TabIndex = 2121217
        Me.LabelEx13.Text = "Estado "
        '
        'text_5
        '
        Me.text_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.CbBuscarEntidad = "tipestadoprestamo"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.text_5.ContextMenuStrip = Me.CMCombo
        Me.text_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.FormattingEnabled = True
        Me.text_5.Location = New System.Drawing.Point(542, 11)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(162, 21)
        Me.text_5.TabIndex = 2121216
        Me.text_5.Tag = "5"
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
        Me.text_18.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(93, 151)
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(63, 20)
        Me.text_18.TabIndex = 10397
        Me.text_18.Tag = "18"
        Me.text_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(37, 151)
        Me.text_17.Name = "text_17"
        Me.text_17.Size = New System.Drawing.Size(36, 20)
        Me.text_17.TabIndex = 10384
        Me.text_17.Tag = "17"
        Me.text_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(10, 153)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx16.TabIndex = 10396
        Me.LabelEx16.Text = "R.F.            "
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.text_16.CbFormat = CLPTextBox.tbFormats.Moneda
    End Sub

End Class
