Partial Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Proveedor_F_General))
        '
        'LabelEx15
        '
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(250, 119)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx15.TabIndex = 184
        Me.LabelEx15.Text = "CP"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(69, 81)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx20.TabIndex = 183
        Me.LabelEx20.Text = "Población"
        '
        'txtprodomicilio_3
        '
        Me.txtprodomicilio_3.BackColor = System.Drawing.Color.White
        Me.txtprodomicilio_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodomicilio_3.CbBuscarEntidad = Nothing
        Me.txtprodomicilio_3.CbBuscarPosicion = 0
        Me.txtprodomicilio_3.CbDecimals = CType(2, Byte)
        Me.txtprodomicilio_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodomicilio_3.CbEsRequerido = False
        Me.txtprodomicilio_3.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtprodomicilio_3.CbTipoTexto = CLPTextBox.TipTexto.AcceptaTodo
        Me.txtprodomicilio_3.CbUserValues = Nothing
        Me.txtprodomicilio_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodomicilio_3.ForeColor = System.Drawing.Color.Black
        Me.txtprodomicilio_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodomicilio_3.Location = New System.Drawing.Point(72, 97)
        Me.txtprodomicilio_3.Name = "txtprodomicilio_3"
        Me.txtprodomicilio_3.Size = New System.Drawing.Size(591, 20)
        Me.txtprodomicilio_3.TabIndex = 1
        Me.txtprodomicilio_3.Tag = "3"
        '
        'txtprodomicilio_1
        '
        Me.txtprodomicilio_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodomicilio_1.CbBuscarEntidad = Nothing
        Me.txtprodomicilio_1.CbBuscarPosicion = 0
        Me.txtprodomicilio_1.CbDecimals = CType(2, Byte)
        Me.txtprodomicilio_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodomicilio_1.CbEsRequerido = False
        Me.txtprodomicilio_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprodomicilio_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtprodomicilio_1.CbUserValues = Nothing
        Me.txtprodomicilio_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodomicilio_1.ForeColor = System.Drawing.Color.Red
        Me.txtprodomicilio_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodomicilio_1.Location = New System.Drawing.Point(403, 136)
        Me.txtprodomicilio_1.Name = "txtprodomicilio_1"
        Me.txtprodomicilio_1.ReadOnly = True
        Me.txtprodomicilio_1.Size = New System.Drawing.Size(17, 20)
        Me.txtprodomicilio_1.TabIndex = 177
        Me.txtprodomicilio_1.Tag = "1"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(72, 119)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx23.TabIndex = 178
        Me.LabelEx23.Text = "Provincia"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(350, 119)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx24.TabIndex = 182
        Me.LabelEx24.Text = "Domicilio"
        '
        'txtprodomicilio_0
        '
        Me.txtprodomicilio_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodomicilio_0.CbBuscarEntidad = Nothing
        Me.txtprodomicilio_0.CbBuscarPosicion = 0
        Me.txtprodomicilio_0.CbDecimals = CType(2, Byte)
        Me.txtprodomicilio_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodomicilio_0.CbEsRequerido = False
        Me.txtprodomicilio_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprodomicilio_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtprodomicilio_0.CbUserValues = Nothing
        Me.txtprodomicilio_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodomicilio_0.ForeColor = System.Drawing.Color.Red
        Me.txtprodomicilio_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodomicilio_0.Location = New System.Drawing.Point(368, 135)
        Me.txtprodomicilio_0.Name = "txtprodomicilio_0"
        Me.txtprodomicilio_0.ReadOnly = True
        Me.txtprodomicilio_0.Size = New System.Drawing.Size(23, 20)
        Me.txtprodomicilio_0.TabIndex = 179
        Me.txtprodomicilio_0.Tag = "0"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(69, 46)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx25.TabIndex = 181
        Me.LabelEx25.Text = "Domicilio"
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Controls.Add(Me.LabelEx32)
        Me.UiTabPage6.Controls.Add(Me.ButCritProv)
        Me.UiTabPage6.Controls.Add(Me.ButCriMod)
        Me.UiTabPage6.Controls.Add(Me.BtnCanCrit)
        Me.UiTabPage6.Controls.Add(Me.LabelEx8)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_3)
        Me.UiTabPage6.Controls.Add(Me.critevalprov_2)
        Me.UiTabPage6.Controls.Add(Me.critevalprov_4)
        Me.UiTabPage6.Controls.Add(Me.critevalprov_3)
        Me.UiTabPage6.Controls.Add(Me.lbl4)
        Me.UiTabPage6.Controls.Add(Me.lbl1)
        Me.UiTabPage6.Controls.Add(Me.lbl2)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_2)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_5)
        Me.UiTabPage6.Controls.Add(Me.lbl3)
        Me.UiTabPage6.Controls.Add(Me.BtnEliCrit)
        Me.UiTabPage6.Controls.Add(Me.BtnModCrit)
        Me.UiTabPage6.Controls.Add(Me.BtnNewCrit)
        Me.UiTabPage6.Controls.Add(Me.TBDGRIDCRIT)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_1)
        Me.UiTabPage6.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage6.Controls.Add(Me.personal_1)
        Me.UiTabPage6.Controls.Add(Me.l1)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_6)
        Me.UiTabPage6.Controls.Add(Me.l2)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_7)
        Me.UiTabPage6.Controls.Add(Me.l3)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_8)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_4)
        Me.UiTabPage6.Controls.Add(Me.LabelEx55)
        Me.UiTabPage6.Controls.Add(Me.LabelEx54)
        Me.UiTabPage6.Controls.Add(Me.txtproevaluacionproveedor_0)
        Me.UiTabPage6.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage6.Controls.Add(Me.BtnBuscarcritevalprov)
        Me.UiTabPage6.Key = "proevaluacionproveedor"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage6.TabIndex = 11
        Me.UiTabPage6.Tag = "200"
        Me.UiTabPage6.Text = "Evaluación Proveedor"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(15, 5)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx32.TabIndex = 10175
        Me.LabelEx32.Text = "Fecha :"
        '
        'ButCritProv
        '
        Me.ButCritProv.Location = New System.Drawing.Point(600, 40)
        Me.ButCritProv.Name = "ButCritProv"
        Me.ButCritProv.Size = New System.Drawing.Size(90, 25)
        Me.ButCritProv.TabIndex = 10199
        Me.ButCritProv.Values.Text = "Enviar Criterios"
        Me.ButCritProv.Visible = False
        '
        'ButCriMod
        '
        Me.ButCriMod.Location = New System.Drawing.Point(600, 39)
        Me.ButCriMod.Name = "ButCriMod"
        Me.ButCriMod.Size = New System.Drawing.Size(90, 25)
        Me.ButCriMod.TabIndex = 10210
        Me.ButCriMod.Values.Text = "Guardar "
        Me.ButCriMod.Visible = False
        '
        'BtnCanCrit
        '
        Me.BtnCanCrit.Location = New System.Drawing.Point(692, 40)
        Me.BtnCanCrit.Name = "BtnCanCrit"
        Me.BtnCanCrit.Size = New System.Drawing.Size(90, 25)
        Me.BtnCanCrit.TabIndex = 10200
        Me.BtnCanCrit.Values.Text = "Cancelar"
        Me.BtnCanCrit.Visible = False
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(609, 15)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(180, 13)
        Me.LabelEx8.TabIndex = 10203
        Me.LabelEx8.Text = "Criterios Evaluación Proveedor"
        '
        'txtproevaluacionproveedor_3
        '
        Me.txtproevaluacionproveedor_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtproevaluacionproveedor_3.Location = New System.Drawing.Point(90, 23)
        Me.txtproevaluacionproveedor_3.Name = "txtproevaluacionproveedor_3"
        Me.txtproevaluacionproveedor_3.Size = New System.Drawing.Size(96, 20)
        Me.txtproevaluacionproveedor_3.TabIndex = 0
        Me.txtproevaluacionproveedor_3.Tag = "3"
        '
        'critevalprov_2
        '
        Me.critevalprov_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.critevalprov_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.critevalprov_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.critevalprov_2.CbBuscarEntidad = "critevalrelacionado"
        Me.critevalprov_2.CbBuscarPosicion = 3
        Me.critevalprov_2.CbDecimals = CType(2, Byte)
        Me.critevalprov_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.critevalprov_2.CbEsRequerido = False
        Me.critevalprov_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.critevalprov_2.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.critevalprov_2.CbUserValues = Nothing
        Me.critevalprov_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.critevalprov_2.ForeColor = System.Drawing.Color.Red
        Me.critevalprov_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.critevalprov_2.Location = New System.Drawing.Point(40, 105)
        Me.critevalprov_2.Multiline = True
        Me.critevalprov_2.Name = "critevalprov_2"
        Me.critevalprov_2.ReadOnly = True
        Me.critevalprov_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.critevalprov_2.Size = New System.Drawing.Size(545, 126)
        Me.critevalprov_2.TabIndex = 10206
        Me.critevalprov_2.Tag = "9"
        Me.critevalprov_2.Visible = False
        '
        'critevalprov_4
        '
        Me.critevalprov_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.critevalprov_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.critevalprov_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.critevalprov_4.CbBuscarEntidad = "critevalrelacionado"
        Me.critevalprov_4.CbBuscarPosicion = 2
        Me.critevalprov_4.CbDecimals = CType(2, Byte)
        Me.critevalprov_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.critevalprov_4.CbEsRequerido = False
        Me.critevalprov_4.CbFormat = CLPTextBox.tbFormats.Texto
        Me.critevalprov_4.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.critevalprov_4.CbUserValues = Nothing
        Me.critevalprov_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.critevalprov_4.ForeColor = System.Drawing.Color.Red
        Me.critevalprov_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.critevalprov_4.Location = New System.Drawing.Point(239, 70)
        Me.critevalprov_4.Name = "critevalprov_4"
        Me.critevalprov_4.ReadOnly = True
        Me.critevalprov_4.Size = New System.Drawing.Size(171, 20)
        Me.critevalprov_4.TabIndex = 10208
        Me.critevalprov_4.Tag = "11"
        Me.critevalprov_4.Visible = False
        '
        'critevalprov_3
        '
        Me.critevalprov_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.critevalprov_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.critevalprov_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.critevalprov_3.CbBuscarEntidad = "critevalrelacionado"
        Me.critevalprov_3.CbBuscarPosicion = 1
        Me.critevalprov_3.CbDecimals = CType(2, Byte)
        Me.critevalprov_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.critevalprov_3.CbEsRequerido = False
        Me.critevalprov_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.critevalprov_3.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.critevalprov_3.CbUserValues = Nothing
        Me.critevalprov_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.critevalprov_3.ForeColor = System.Drawing.Color.Red
        Me.critevalprov_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.critevalprov_3.Location = New System.Drawing.Point(39, 70)
        Me.critevalprov_3.Name = "critevalprov_3"
        Me.critevalprov_3.ReadOnly = True
        Me.critevalprov_3.Size = New System.Drawing.Size(197, 20)
        Me.critevalprov_3.TabIndex = 10207
        Me.critevalprov_3.Tag = "10"
        Me.critevalprov_3.Visible = False
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl4.Location = New System.Drawing.Point(39, 92)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(210, 13)
        Me.lbl4.TabIndex = 10205
        Me.lbl4.Text = "Descripción Evaluación Proveedores"
        Me.lbl4.Visible = False
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl1.Location = New System.Drawing.Point(36, 55)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(187, 13)
        Me.lbl1.TabIndex = 10202
        Me.lbl1.Text = "Criterio Evaluación Proveedores"
        Me.lbl1.Visible = False
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl2.Location = New System.Drawing.Point(238, 55)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(172, 13)
        Me.lbl2.TabIndex = 10204
        Me.lbl2.Text = "Peso Evaluación Proveedores"
        Me.lbl2.Visible = False
        '
        'txtproevaluacionproveedor_2
        '
        Me.txtproevaluacionproveedor_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_2.CbBuscarEntidad = "critevalrelacionado"
        Me.txtproevaluacionproveedor_2.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_2.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_2.CbEsRequerido = False
        Me.txtproevaluacionproveedor_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproevaluacionproveedor_2.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtproevaluacionproveedor_2.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_2.ForeColor = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_2.Location = New System.Drawing.Point(115, 23)
        Me.txtproevaluacionproveedor_2.Name = "txtproevaluacionproveedor_2"
        Me.txtproevaluacionproveedor_2.ReadOnly = True
        Me.txtproevaluacionproveedor_2.Size = New System.Drawing.Size(65, 20)
        Me.txtproevaluacionproveedor_2.TabIndex = 10209
        Me.txtproevaluacionproveedor_2.Tag = "2"
        Me.txtproevaluacionproveedor_2.Visible = False
        '
        'txtproevaluacionproveedor_5
        '
        Me.txtproevaluacionproveedor_5.BackColor = System.Drawing.Color.White
        Me.txtproevaluacionproveedor_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtproevaluacionproveedor_5.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_5.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_5.CbEsRequerido = False
        Me.txtproevaluacionproveedor_5.CbFormat = CLPTextBox.tbFormats.Numerico_Miles
        Me.txtproevaluacionproveedor_5.CbTipoTexto = CLPTextBox.TipTexto.AcceptaTodo
        Me.txtproevaluacionproveedor_5.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_5.ForeColor = System.Drawing.Color.Black
        Me.txtproevaluacionproveedor_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_5.Location = New System.Drawing.Point(415, 70)
        Me.txtproevaluacionproveedor_5.Name = "txtproevaluacionproveedor_5"
        Me.txtproevaluacionproveedor_5.Size = New System.Drawing.Size(171, 20)
        Me.txtproevaluacionproveedor_5.TabIndex = 10201
        Me.txtproevaluacionproveedor_5.Tag = "5"
        Me.txtproevaluacionproveedor_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtproevaluacionproveedor_5.Visible = False
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl3.Location = New System.Drawing.Point(412, 56)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(174, 13)
        Me.lbl3.TabIndex = 10203
        Me.lbl3.Text = "Valor Evaluación Proveedores"
        Me.lbl3.Visible = False
        '
        'BtnEliCrit
        '
        Me.BtnEliCrit.Location = New System.Drawing.Point(789, 41)
        Me.BtnEliCrit.Name = "BtnEliCrit"
        Me.BtnEliCrit.Size = New System.Drawing.Size(90, 25)
        Me.BtnEliCrit.TabIndex = 10200
        Me.BtnEliCrit.Values.Text = "Eliminar"
        '
        'BtnModCrit
        '
        Me.BtnModCrit.Location = New System.Drawing.Point(692, 40)
        Me.BtnModCrit.Name = "BtnModCrit"
        Me.BtnModCrit.Size = New System.Drawing.Size(90, 25)
        Me.BtnModCrit.TabIndex = 10200
        Me.BtnModCrit.Values.Text = "Modificar"
        '
        'BtnNewCrit
        '
        Me.BtnNewCrit.Location = New System.Drawing.Point(600, 40)
        Me.BtnNewCrit.Name = "BtnNewCrit"
        Me.BtnNewCrit.Size = New System.Drawing.Size(90, 25)
        Me.BtnNewCrit.TabIndex = 10200
        Me.BtnNewCrit.Values.Text = " Nuevo"
        '
        'TBDGRIDCRIT
        '
        Me.TBDGRIDCRIT.AllowArrows = False
        Me.TBDGRIDCRIT.AllowColSelect = False
        Me.TBDGRIDCRIT.AllowUpdate = False
        Me.TBDGRIDCRIT.AllowUpdateOnBlur = False
        Me.TBDGRIDCRIT.CaptionHeight = 17
        Me.TBDGRIDCRIT.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TBDGRIDCRIT.CellTipsDelay = 5
        Me.TBDGRIDCRIT.ColumnFooters = True
        Me.TBDGRIDCRIT.ExtendRightColumn = True
        Me.TBDGRIDCRIT.FetchRowStyles = True
        Me.TBDGRIDCRIT.FilterBar = True
        Me.TBDGRIDCRIT.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TBDGRIDCRIT.Images.Add(CType(resources.GetObject("TBDGRIDCRIT.Images"), System.Drawing.Image))
        Me.TBDGRIDCRIT.LinesPerRow = 1
        Me.TBDGRIDCRIT.Location = New System.Drawing.Point(600, 70)
        Me.TBDGRIDCRIT.MaintainRowCurrency = True
        Me.TBDGRIDCRIT.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TBDGRIDCRIT.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TBDGRIDCRIT.Name = "TBDGRIDCRIT"
        Me.TBDGRIDCRIT.PictureHeaderRow = CType(resources.GetObject("TBDGRIDCRIT.PictureHeaderRow"), System.Drawing.Image)
        Me.TBDGRIDCRIT.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TBDGRIDCRIT.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TBDGRIDCRIT.PreviewInfo.ZoomFactor = 75.0R
        Me.TBDGRIDCRIT.PrintInfo.PageSettings = CType(resources.GetObject("TBDGRIDCRIT.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TBDGRIDCRIT.RowHeight = 15
        Me.TBDGRIDCRIT.Size = New System.Drawing.Size(280, 230)
        Me.TBDGRIDCRIT.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TBDGRIDCRIT.TabIndex = 10190
        Me.TBDGRIDCRIT.Text = "C1TrueDBGrid1"
        Me.TBDGRIDCRIT.PropBag = resources.GetString("TBDGRIDCRIT.PropBag")
        '
        'txtproevaluacionproveedor_1
        '
        Me.txtproevaluacionproveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_1.CbBuscarEntidad = Nothing
        Me.txtproevaluacionproveedor_1.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_1.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_1.CbEsRequerido = False
        Me.txtproevaluacionproveedor_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproevaluacionproveedor_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtproevaluacionproveedor_1.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_1.ForeColor = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_1.Location = New System.Drawing.Point(155, 23)
        Me.txtproevaluacionproveedor_1.Name = "txtproevaluacionproveedor_1"
        Me.txtproevaluacionproveedor_1.ReadOnly = True
        Me.txtproevaluacionproveedor_1.Size = New System.Drawing.Size(17, 20)
        Me.txtproevaluacionproveedor_1.TabIndex = 10189
        Me.txtproevaluacionproveedor_1.Tag = "1"
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(11, 69)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 10189
        Me.BtnBuscarPersonal.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal, "Buscar Personal")
        Me.BtnBuscarPersonal.Values.Text = My.Resources.Resources.cadena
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
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(40, 70)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(546, 20)
        Me.personal_1.TabIndex = 10188
        Me.personal_1.Tag = "12"
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.BackColor = System.Drawing.Color.Transparent
        Me.l1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.l1.Location = New System.Drawing.Point(38, 54)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(125, 13)
        Me.l1.TabIndex = 10183
        Me.l1.Text = "Evaluación Realizada"
        '
        'txtproevaluacionproveedor_6
        '
        Me.txtproevaluacionproveedor_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_6.CbBuscarEntidad = "Personal"
        Me.txtproevaluacionproveedor_6.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_6.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_6.CbEsRequerido = False
        Me.txtproevaluacionproveedor_6.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproevaluacionproveedor_6.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtproevaluacionproveedor_6.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_6.ForeColor = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_6.Location = New System.Drawing.Point(130, 23)
        Me.txtproevaluacionproveedor_6.Name = "txtproevaluacionproveedor_6"
        Me.txtproevaluacionproveedor_6.ReadOnly = True
        Me.txtproevaluacionproveedor_6.Size = New System.Drawing.Size(49, 20)
        Me.txtproevaluacionproveedor_6.TabIndex = 2
        Me.txtproevaluacionproveedor_6.Tag = "6"
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.BackColor = System.Drawing.Color.Transparent
        Me.l2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.l2.Location = New System.Drawing.Point(38, 89)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(128, 13)
        Me.l2.TabIndex = 10181
        Me.l2.Text = "Evaluación Realizada "
        '
        'txtproevaluacionproveedor_7
        '
        Me.txtproevaluacionproveedor_7.BackColor = System.Drawing.Color.White
        Me.txtproevaluacionproveedor_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_7.CbBuscarEntidad = Nothing
        Me.txtproevaluacionproveedor_7.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_7.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_7.CbEsRequerido = False
        Me.txtproevaluacionproveedor_7.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproevaluacionproveedor_7.CbTipoTexto = CLPTextBox.TipTexto.AcceptaTodo
        Me.txtproevaluacionproveedor_7.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_7.ForeColor = System.Drawing.Color.Black
        Me.txtproevaluacionproveedor_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_7.Location = New System.Drawing.Point(40, 105)
        Me.txtproevaluacionproveedor_7.Name = "txtproevaluacionproveedor_7"
        Me.txtproevaluacionproveedor_7.Size = New System.Drawing.Size(545, 20)
        Me.txtproevaluacionproveedor_7.TabIndex = 3
        Me.txtproevaluacionproveedor_7.Tag = "7"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.BackColor = System.Drawing.Color.Transparent
        Me.l3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.l3.Location = New System.Drawing.Point(41, 127)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(90, 13)
        Me.l3.TabIndex = 10180
        Me.l3.Text = "Observaciones"
        '
        'txtproevaluacionproveedor_8
        '
        Me.txtproevaluacionproveedor_8.BackColor = System.Drawing.Color.White
        Me.txtproevaluacionproveedor_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_8.CbBuscarEntidad = Nothing
        Me.txtproevaluacionproveedor_8.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_8.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_8.CbEsRequerido = False
        Me.txtproevaluacionproveedor_8.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproevaluacionproveedor_8.CbTipoTexto = CLPTextBox.TipTexto.AcceptaTodo
        Me.txtproevaluacionproveedor_8.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_8.ForeColor = System.Drawing.Color.Black
        Me.txtproevaluacionproveedor_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_8.Location = New System.Drawing.Point(41, 143)
        Me.txtproevaluacionproveedor_8.Multiline = True
        Me.txtproevaluacionproveedor_8.Name = "txtproevaluacionproveedor_8"
        Me.txtproevaluacionproveedor_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtproevaluacionproveedor_8.Size = New System.Drawing.Size(545, 156)
        Me.txtproevaluacionproveedor_8.TabIndex = 4
        Me.txtproevaluacionproveedor_8.Tag = "8"
        '
        'txtproevaluacionproveedor_4
        '
        Me.txtproevaluacionproveedor_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_4.Checked = False
        Me.txtproevaluacionproveedor_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtproevaluacionproveedor_4.Location = New System.Drawing.Point(268, 23)
        Me.txtproevaluacionproveedor_4.Name = "txtproevaluacionproveedor_4"
        Me.txtproevaluacionproveedor_4.ShowCheckBox = True
        Me.txtproevaluacionproveedor_4.Size = New System.Drawing.Size(115, 20)
        Me.txtproevaluacionproveedor_4.TabIndex = 1
        Me.txtproevaluacionproveedor_4.Tag = "4"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(192, 27)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx55.TabIndex = 10177
        Me.LabelEx55.Text = "Realización : "
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(16, 25)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx54.TabIndex = 10175
        Me.LabelEx54.Text = "Evaluación :"
        '
        'txtproevaluacionproveedor_0
        '
        Me.txtproevaluacionproveedor_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproevaluacionproveedor_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproevaluacionproveedor_0.CbBuscarEntidad = Nothing
        Me.txtproevaluacionproveedor_0.CbBuscarPosicion = 0
        Me.txtproevaluacionproveedor_0.CbDecimals = CType(2, Byte)
        Me.txtproevaluacionproveedor_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproevaluacionproveedor_0.CbEsRequerido = False
        Me.txtproevaluacionproveedor_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproevaluacionproveedor_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtproevaluacionproveedor_0.CbUserValues = Nothing
        Me.txtproevaluacionproveedor_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproevaluacionproveedor_0.ForeColor = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproevaluacionproveedor_0.Location = New System.Drawing.Point(120, 161)
        Me.txtproevaluacionproveedor_0.Name = "txtproevaluacionproveedor_0"
        Me.txtproevaluacionproveedor_0.ReadOnly = True
        Me.txtproevaluacionproveedor_0.Size = New System.Drawing.Size(46, 20)
        Me.txtproevaluacionproveedor_0.TabIndex = 173
        Me.txtproevaluacionproveedor_0.Tag = "0"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 416)
        Me.ShapeContainer1.TabIndex = 10211
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(12, 13)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(375, 33)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(596, 25)
        Me.RectangleShape1.Name = "RectangleShape1"
    End Sub

End Class
