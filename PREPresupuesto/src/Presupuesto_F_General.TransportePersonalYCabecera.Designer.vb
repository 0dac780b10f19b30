Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtpretransporte_7
        '
        Me.txtpretransporte_7.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_7.TabIndex = 7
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
        Me.txtpretransporte_6.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtpretransporte_6.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtpretransporte_6.CbUserValues = Nothing
        Me.txtpretransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_6.Location = New System.Drawing.Point(595, 27)
        Me.txtpretransporte_6.MaxLength = 10
        Me.txtpretransporte_6.Name = "txtpretransporte_6"
        Me.txtpretransporte_6.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_6.TabIndex = 6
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
        Me.txtpretransporte_5.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtpretransporte_5.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtpretransporte_5.CbUserValues = Nothing
        Me.txtpretransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_5.Location = New System.Drawing.Point(369, 25)
        Me.txtpretransporte_5.MaxLength = 10
        Me.txtpretransporte_5.Name = "txtpretransporte_5"
        Me.txtpretransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtpretransporte_5.TabIndex = 1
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
        Me.txtpretransporte_4.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtpretransporte_4.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtpretransporte_4.CbUserValues = Nothing
        Me.txtpretransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_4.Location = New System.Drawing.Point(121, 50)
        Me.txtpretransporte_4.Name = "txtpretransporte_4"
        Me.txtpretransporte_4.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_4.TabIndex = 2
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
        Me.txtpretransporte_3.Location = New System.Drawing.Point(121, 96)
        Me.txtpretransporte_3.Name = "txtpretransporte_3"
        Me.txtpretransporte_3.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_3.TabIndex = 4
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
        Me.txtpretransporte_2.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtpretransporte_2.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtpretransporte_2.CbUserValues = Nothing
        Me.txtpretransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_2.Location = New System.Drawing.Point(121, 73)
        Me.txtpretransporte_2.Name = "txtpretransporte_2"
        Me.txtpretransporte_2.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_2.TabIndex = 3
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
        Me.txtpretransporte_1.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtpretransporte_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtpretransporte_1.CbUserValues = Nothing
        Me.txtpretransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_1.Location = New System.Drawing.Point(146, 73)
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
        Me.LabelEx32.Location = New System.Drawing.Point(1, 77)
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
        Me.txtpretransporte_0.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtpretransporte_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtpretransporte_0.CbUserValues = Nothing
        Me.txtpretransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_0.Location = New System.Drawing.Point(176, 73)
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
        Me.LabelEx34.Location = New System.Drawing.Point(14, 104)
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
        Me.LabelEx43.Location = New System.Drawing.Point(68, 53)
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
        Me.LabelEx44.Location = New System.Drawing.Point(521, 31)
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
        Me.LabelEx45.Location = New System.Drawing.Point(526, 55)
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
        Me.LabelEx46.Location = New System.Drawing.Point(308, 28)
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
        Me.LabelEx47.Location = New System.Drawing.Point(531, 78)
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
        Me.LabelEx50.Location = New System.Drawing.Point(553, 118)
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
        Me.LabelEx51.Location = New System.Drawing.Point(487, 100)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx51.TabIndex = 174
        Me.LabelEx51.Text = "Nº Contenedores"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5})
        Me.ShapeContainer3.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer3.TabIndex = 10248
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(483, 23)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(186, 115)
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.chkprepersonal_3)
        Me.UiTabPage5.Controls.Add(Me.personal_1)
        Me.UiTabPage5.Controls.Add(Me.txtprepersonal_0)
        Me.UiTabPage5.Controls.Add(Me.txtprepersonal_1)
        Me.UiTabPage5.Controls.Add(Me.personal_2)
        Me.UiTabPage5.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage5.Controls.Add(Me.personal_3)
        Me.UiTabPage5.Controls.Add(Me.txtprepersonal_2)
        Me.UiTabPage5.Controls.Add(Me.LabelEx79)
        Me.UiTabPage5.Controls.Add(Me.LabelEx81)
        Me.UiTabPage5.Controls.Add(Me.LabelEx80)
        Me.UiTabPage5.Controls.Add(Me.LabelEx14)
        Me.UiTabPage5.Controls.Add(Me.ShapeContainer4)
        Me.UiTabPage5.Key = "prepersonal"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "160"
        Me.UiTabPage5.Text = "Personal Relacionado"
        '
        'chkprepersonal_3
        '
        Me.chkprepersonal_3.BackColor = System.Drawing.Color.Transparent
        Me.chkprepersonal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprepersonal_3.Location = New System.Drawing.Point(484, 28)
        Me.chkprepersonal_3.Name = "chkprepersonal_3"
        Me.chkprepersonal_3.Size = New System.Drawing.Size(98, 23)
        Me.chkprepersonal_3.TabIndex = 0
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
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(34, 31)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(140, 20)
        Me.personal_1.TabIndex = 10214
        Me.personal_1.Tag = "4"
        '
        'txtprepersonal_0
        '
        Me.txtprepersonal_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_0.CbBuscarEntidad = Nothing
        Me.txtprepersonal_0.CbBuscarPosicion = 0
        Me.txtprepersonal_0.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprepersonal_0.CbEsRequerido = False
        Me.txtprepersonal_0.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtprepersonal_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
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
        Me.txtprepersonal_1.CbBuscarEntidad = Nothing
        Me.txtprepersonal_1.CbBuscarPosicion = 0
        Me.txtprepersonal_1.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprepersonal_1.CbEsRequerido = False
        Me.txtprepersonal_1.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtprepersonal_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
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
        Me.personal_2.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.personal_2.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.personal_2.CbUserValues = Nothing
        Me.personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_2.ForeColor = System.Drawing.Color.Red
        Me.personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_2.Location = New System.Drawing.Point(180, 31)
        Me.personal_2.Name = "personal_2"
        Me.personal_2.ReadOnly = True
        Me.personal_2.Size = New System.Drawing.Size(140, 20)
        Me.personal_2.TabIndex = 10218
        Me.personal_2.Tag = "5"
        '
        'personal_3
        '
        Me.personal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_3.CbBuscarEntidad = "Personal"
        Me.personal_3.CbBuscarPosicion = 3
        Me.personal_3.CbDecimals = CType(2, Byte)
        Me.personal_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_3.CbEsRequerido = False
        Me.personal_3.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.personal_3.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.personal_3.CbUserValues = Nothing
        Me.personal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_3.ForeColor = System.Drawing.Color.Red
        Me.personal_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_3.Location = New System.Drawing.Point(326, 31)
        Me.personal_3.Name = "personal_3"
        Me.personal_3.ReadOnly = True
        Me.personal_3.Size = New System.Drawing.Size(140, 20)
        Me.personal_3.TabIndex = 10215
        Me.personal_3.Tag = "6"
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
        Me.txtprepersonal_2.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtprepersonal_2.CbTipoTexto = CLPTextBox.TipTexto.Entero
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
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx79.Location = New System.Drawing.Point(6, 1)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx79.TabIndex = 10211
        Me.LabelEx79.Text = "Personal"
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx81.Location = New System.Drawing.Point(323, 17)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx81.TabIndex = 10211
        Me.LabelEx81.Text = "Apellido 2"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx80.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx80.Location = New System.Drawing.Point(177, 17)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx80.TabIndex = 10211
        Me.LabelEx80.Text = "Apellido 1"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(38, 17)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx14.TabIndex = 10211
        Me.LabelEx14.Text = "Nombre"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6})
        Me.ShapeContainer4.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer4.TabIndex = 10222
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(3, 6)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(468, 49)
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(33, 11)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(140, 20)
        Me.text_1.TabIndex = 0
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
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(226, 48)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(21, 20)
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
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(59, 48)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(21, 20)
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
        Me.text_8.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(5, 123)
        Me.text_8.Multiline = True
        Me.text_8.Name = "text_8"
        Me.text_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_8.Size = New System.Drawing.Size(705, 34)
        Me.text_8.TabIndex = 13
        Me.text_8.Tag = "8"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(34, -2)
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
        Me.LabelEx2.Location = New System.Drawing.Point(7, 107)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx2.TabIndex = 10247
        Me.LabelEx2.Text = "Toma de Datos"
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
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(32, 48)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(226, 20)
        Me.text_4.TabIndex = 4324326
        Me.text_4.Tag = "4"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(31, 33)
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
        Me.LabelEx40.Location = New System.Drawing.Point(410, 71)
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
        Me.LabelEx38.Location = New System.Drawing.Point(537, 71)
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
        Me.text_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        Me.text_6.ContextMenuStrip = Me.CMCombo
        Me.text_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.FormattingEnabled = True
        Me.text_6.Location = New System.Drawing.Point(540, 84)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(170, 21)
        Me.text_6.TabIndex = 12
        Me.text_6.Tag = "6"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(566, 33)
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
        Me.text_5.CbBuscarEntidad = "tipestadopresupuesto"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Entero
        Me.text_5.ContextMenuStrip = Me.CMCombo
        Me.text_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.FormattingEnabled = True
        Me.text_5.Location = New System.Drawing.Point(566, 46)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(144, 21)
        Me.text_5.TabIndex = 9
        Me.text_5.Tag = "5"
        '
        'text_20
        '
        Me.text_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_20.CbBuscarEntidad = "CfgContador"
        Me.text_20.CbBuscarPosicion = 0
        Me.text_20.CbDecimals = CType(2, Byte)
        Me.text_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_20.CbEsRequerido = False
        Me.text_20.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(80, 11)
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(88, 20)
        Me.text_20.TabIndex = 4324308
        Me.text_20.Tag = "20"
        '
        'text_21
        '
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_21.Location = New System.Drawing.Point(200, 11)
        Me.text_21.Name = "text_21"
        Me.text_21.ShowCheckBox = True
    End Sub
End Class
End Namespace
