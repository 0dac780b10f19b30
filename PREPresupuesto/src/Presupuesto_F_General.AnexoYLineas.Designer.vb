Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.cmbpreanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpreanexo_7.ForeColor = System.Drawing.Color.Black
        Me.cmbpreanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpreanexo_7.FormattingEnabled = True
        Me.cmbpreanexo_7.Location = New System.Drawing.Point(9, 54)
        Me.cmbpreanexo_7.Name = "cmbpreanexo_7"
        Me.cmbpreanexo_7.Size = New System.Drawing.Size(228, 21)
        Me.cmbpreanexo_7.TabIndex = 5
        Me.cmbpreanexo_7.Tag = "7"
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(9, 38)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx29.TabIndex = 10238
        Me.LabelEx29.Text = "Firma Realización"
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtpreanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_2.Checked = False
        Me.txtpreanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_2.Location = New System.Drawing.Point(9, 16)
        Me.txtpreanexo_2.Name = "txtpreanexo_2"
        Me.txtpreanexo_2.ShowCheckBox = True
        Me.txtpreanexo_2.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_2.TabIndex = 0
        Me.txtpreanexo_2.Tag = "2"
        Me.txtpreanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_0.CbBuscarEntidad = Nothing
        Me.txtpreanexo_0.CbBuscarPosicion = 0
        Me.txtpreanexo_0.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_0.CbEsRequerido = False
        Me.txtpreanexo_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtpreanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpreanexo_0.CbUserValues = Nothing
        Me.txtpreanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtpreanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_0.Location = New System.Drawing.Point(84, 221)
        Me.txtpreanexo_0.Name = "txtpreanexo_0"
        Me.txtpreanexo_0.ReadOnly = True
        Me.txtpreanexo_0.Size = New System.Drawing.Size(43, 20)
        Me.txtpreanexo_0.TabIndex = 10233
        Me.txtpreanexo_0.Tag = "0"
        Me.txtpreanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_1.CbBuscarEntidad = Nothing
        Me.txtpreanexo_1.CbBuscarPosicion = 0
        Me.txtpreanexo_1.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_1.CbEsRequerido = False
        Me.txtpreanexo_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtpreanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpreanexo_1.CbUserValues = Nothing
        Me.txtpreanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtpreanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_1.Location = New System.Drawing.Point(128, 221)
        Me.txtpreanexo_1.Name = "txtpreanexo_1"
        Me.txtpreanexo_1.ReadOnly = True
        Me.txtpreanexo_1.Size = New System.Drawing.Size(18, 20)
        Me.txtpreanexo_1.TabIndex = 10232
        Me.txtpreanexo_1.Tag = "1"
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 111)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx4.TabIndex = 10230
        Me.LabelEx4.Text = "Observaciones"
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 3)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx8.TabIndex = 10222
        Me.LabelEx8.Text = "Prevista Entrega"
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtpreanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_6.Checked = False
        Me.txtpreanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_6.Location = New System.Drawing.Point(472, 16)
        Me.txtpreanexo_6.Name = "txtpreanexo_6"
        Me.txtpreanexo_6.ShowCheckBox = True
        Me.txtpreanexo_6.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_6.TabIndex = 4
        Me.txtpreanexo_6.Tag = "6"
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(468, 3)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx12.TabIndex = 10227
        Me.LabelEx12.Text = "Fin Validación"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtpreanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_5.Checked = False
        Me.txtpreanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_5.Location = New System.Drawing.Point(124, 16)
        Me.txtpreanexo_5.Name = "txtpreanexo_5"
        Me.txtpreanexo_5.ShowCheckBox = True
        Me.txtpreanexo_5.Size = New System.Drawing.Size(104, 20)
        Me.txtpreanexo_5.TabIndex = 1
        Me.txtpreanexo_5.Tag = "5"
        Me.txtpreanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_4.Checked = False
        Me.txtpreanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_4.Location = New System.Drawing.Point(361, 16)
        Me.txtpreanexo_4.Name = "txtpreanexo_4"
        Me.txtpreanexo_4.ShowCheckBox = True
        Me.txtpreanexo_4.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_4.TabIndex = 3
        Me.txtpreanexo_4.Tag = "4"
        Me.txtpreanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_3.Checked = False
        Me.txtpreanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_3.Location = New System.Drawing.Point(247, 16)
        Me.txtpreanexo_3.Name = "txtpreanexo_3"
        Me.txtpreanexo_3.ShowCheckBox = True
        Me.txtpreanexo_3.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_3.TabIndex = 2
        Me.txtpreanexo_3.Tag = "3"
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(236, 3)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(114, 13)
        Me.LabelEx9.TabIndex = 10221
        Me.LabelEx9.Text = "Real Presentación"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(116, 3)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(117, 13)
        Me.LabelEx10.TabIndex = 10220
        Me.LabelEx10.Text = "Inicio de Validación"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(359, 3)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx11.TabIndex = 10219
        Me.LabelEx11.Text = "Entrega Cliente"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.UiTabPage2.Controls.Add(Me.LabelEx91)
        Me.UiTabPage2.Controls.Add(Me.BtnFactor)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_20)
        Me.UiTabPage2.Controls.Add(Me.LabelEx88)
        Me.UiTabPage2.Controls.Add(Me.BtnUnidades)
        Me.UiTabPage2.Controls.Add(Me.LabelEx53)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_6)
        Me.UiTabPage2.Controls.Add(Me.BtnAsignarProyecto)
        Me.UiTabPage2.Controls.Add(Me.LabelEx72)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx21)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_18)
        Me.UiTabPage2.Controls.Add(Me.LabelEx71)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_5)
        Me.UiTabPage2.Controls.Add(Me.LabelEx55)
        Me.UiTabPage2.Controls.Add(Me.LabelEx56)
        Me.UiTabPage2.Controls.Add(Me.LabelEx57)
        Me.UiTabPage2.Controls.Add(Me.LabelEx58)
        Me.UiTabPage2.Controls.Add(Me.LabelEx59)
        Me.UiTabPage2.Controls.Add(Me.LabelEx49)
        Me.UiTabPage2.Controls.Add(Me.LabelEx52)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_16)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_17)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_7)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_8)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_13)
        Me.UiTabPage2.Controls.Add(Me.LabelEx31)
        Me.UiTabPage2.Controls.Add(Me.LabelEx25)
        Me.UiTabPage2.Controls.Add(Me.cmbprelinea_15)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_4)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_12)
        Me.UiTabPage2.Controls.Add(Me.cmbprelinea_11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx30)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_10)
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_9)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx5)
        Me.UiTabPage2.Controls.Add(Me.LabelEx3)
        Me.UiTabPage2.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage2.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage2.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage2.Controls.Add(Me.lblBusqEsp)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_3)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx35)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx36)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_1)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_0)
        Me.UiTabPage2.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage2.Controls.Add(Me.GBFactor)
        Me.UiTabPage2.Key = "prelinea"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "160"
        Me.UiTabPage2.Text = "Líneas"
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(701, 15)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx91.TabIndex = 4324341
        Me.LabelEx91.Text = "U"
        Me.LabelEx91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx91.Visible = False
        Me.txtprelinea_20.BackColor = System.Drawing.Color.White
        Me.txtprelinea_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_20.CbBuscarEntidad = Nothing
        Me.txtprelinea_20.CbBuscarPosicion = 0
        Me.txtprelinea_20.CbDecimals = CType(2, Byte)
        Me.txtprelinea_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_20.CbEsRequerido = False
        Me.txtprelinea_20.CbFormat = CLPTextBox.tbFormats.[Decimal]
        Me.txtprelinea_20.CbTipoTexto = CLPTextBox.TipTexto.Editable
        Me.txtprelinea_20.CbUserValues = Nothing
        Me.txtprelinea_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_20.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_20.Location = New System.Drawing.Point(621, 11)
        Me.txtprelinea_20.MaxLength = 50
        Me.txtprelinea_20.Name = "txtprelinea_20"
        Me.txtprelinea_20.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_20.TabIndex = 4
        Me.txtprelinea_20.Tag = "20"
        Me.txtprelinea_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx88.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx88.Location = New System.Drawing.Point(547, 15)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx88.TabIndex = 4324340
        Me.LabelEx88.Text = "C.P.I.:"
        Me.LabelEx88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(701, 39)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx53.TabIndex = 4324325
        Me.LabelEx53.Text = "U"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtprelinea_6.BackColor = System.Drawing.Color.White
        Me.txtprelinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_6.CbBuscarEntidad = Nothing
        Me.txtprelinea_6.CbBuscarPosicion = 0
        Me.txtprelinea_6.CbDecimals = CType(2, Byte)
        Me.txtprelinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_6.CbEsRequerido = False
        Me.txtprelinea_6.CbFormat = CLPTextBox.tbFormats.[Decimal]
        Me.txtprelinea_6.CbTipoTexto = CLPTextBox.TipTexto.Editable
        Me.txtprelinea_6.CbUserValues = Nothing
        Me.txtprelinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_6.Location = New System.Drawing.Point(621, 36)
        Me.txtprelinea_6.MaxLength = 50
        Me.txtprelinea_6.Name = "txtprelinea_6"
        Me.txtprelinea_6.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_6.TabIndex = 5
        Me.txtprelinea_6.Tag = "6"
        Me.txtprelinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(524, 1)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx72.TabIndex = 10272
        Me.LabelEx72.Text = "Cantidad:"
        Me.LabelEx72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtprelinea_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_19.CbBuscarEntidad = Nothing
        Me.txtprelinea_19.CbBuscarPosicion = 0
        Me.txtprelinea_19.CbDecimals = CType(2, Byte)
        Me.txtprelinea_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_19.CbEsRequerido = False
        Me.txtprelinea_19.CbFormat = CLPTextBox.tbFormats.[Decimal]
        Me.txtprelinea_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_19.CbUserValues = Nothing
        Me.txtprelinea_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_19.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_19.Location = New System.Drawing.Point(621, 82)
        Me.txtprelinea_19.MaxLength = 50
        Me.txtprelinea_19.Name = "txtprelinea_19"
        Me.txtprelinea_19.ReadOnly = True
        Me.txtprelinea_19.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_19.TabIndex = 74786
        Me.txtprelinea_19.Tag = "19"
        Me.txtprelinea_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(533, 85)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx21.TabIndex = 74788
        Me.LabelEx21.Text = "Pedida :"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtprelinea_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_18.CbBuscarEntidad = Nothing
        Me.txtprelinea_18.CbBuscarPosicion = 0
        Me.txtprelinea_18.CbDecimals = CType(2, Byte)
        Me.txtprelinea_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_18.CbEsRequerido = False
        Me.txtprelinea_18.CbFormat = CLPTextBox.tbFormats.[Decimal]
        Me.txtprelinea_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_18.CbUserValues = Nothing
        Me.txtprelinea_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_18.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_18.Location = New System.Drawing.Point(621, 59)
        Me.txtprelinea_18.MaxLength = 50
        Me.txtprelinea_18.Name = "txtprelinea_18"
        Me.txtprelinea_18.ReadOnly = True
        Me.txtprelinea_18.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_18.TabIndex = 74785
        Me.txtprelinea_18.Tag = "18"
        Me.txtprelinea_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(533, 62)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx71.TabIndex = 74787
        Me.LabelEx71.Text = "Pte. Pedir :"
        Me.LabelEx71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtprelinea_5.BackColor = System.Drawing.Color.White
        Me.txtprelinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_5.CbBuscarEntidad = Nothing
        Me.txtprelinea_5.CbBuscarPosicion = 0
        Me.txtprelinea_5.CbDecimals = CType(2, Byte)
        Me.txtprelinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_5.CbEsRequerido = False
        Me.txtprelinea_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_5.CbTipoTexto = CLPTextBox.TipTexto.Editable
        Me.txtprelinea_5.CbUserValues = Nothing
        Me.txtprelinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_5.Location = New System.Drawing.Point(139, 41)
        Me.txtprelinea_5.Multiline = True
        Me.txtprelinea_5.Name = "txtprelinea_5"
        Me.txtprelinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprelinea_5.Size = New System.Drawing.Size(370, 63)
        Me.txtprelinea_5.TabIndex = 3
        Me.txtprelinea_5.Tag = "5"
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(414, 76)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx55.TabIndex = 74784
        Me.LabelEx55.Text = "u"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx55.Visible = False
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(705, 161)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx56.TabIndex = 74783
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(705, 185)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx57.TabIndex = 74782
        Me.LabelEx57.Text = "€"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(705, 114)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx58.TabIndex = 74781
        Me.LabelEx58.Text = "€"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(705, 138)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx59.TabIndex = 74780
        Me.LabelEx59.Text = "€"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(230, 184)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx49.TabIndex = 74770
        Me.LabelEx49.Text = "Seguimiento Precio"
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(19, 184)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74769
        Me.LabelEx52.Text = "Tarifa"
        Me.txtprelinea_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_16.CbBuscarEntidad = Nothing
        Me.txtprelinea_16.CbBuscarPosicion = 0
        Me.txtprelinea_16.CbDecimals = CType(2, Byte)
        Me.txtprelinea_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_16.CbEsRequerido = False
        Me.txtprelinea_16.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_16.CbUserValues = Nothing
        Me.txtprelinea_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_16.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_16.Location = New System.Drawing.Point(16, 198)
        Me.txtprelinea_16.MaxLength = 50
        Me.txtprelinea_16.Name = "txtprelinea_16"
        Me.txtprelinea_16.ReadOnly = True
        Me.txtprelinea_16.Size = New System.Drawing.Size(208, 20)
        Me.txtprelinea_16.TabIndex = 74768
        Me.txtprelinea_16.Tag = "16"
        Me.txtprelinea_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_17.CbBuscarEntidad = Nothing
        Me.txtprelinea_17.CbBuscarPosicion = 0
        Me.txtprelinea_17.CbDecimals = CType(2, Byte)
        Me.txtprelinea_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_17.CbEsRequerido = False
        Me.txtprelinea_17.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_17.CbUserValues = Nothing
        Me.txtprelinea_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_17.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_17.Location = New System.Drawing.Point(227, 198)
        Me.txtprelinea_17.MaxLength = 50
        Me.txtprelinea_17.Name = "txtprelinea_17"
        Me.txtprelinea_17.ReadOnly = True
        Me.txtprelinea_17.Size = New System.Drawing.Size(248, 20)
        Me.txtprelinea_17.TabIndex = 74767
        Me.txtprelinea_17.Tag = "17"
        Me.txtprelinea_7.BackColor = System.Drawing.Color.White
        Me.txtprelinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_7.CbBuscarEntidad = Nothing
        Me.txtprelinea_7.CbBuscarPosicion = 0
        Me.txtprelinea_7.CbDecimals = CType(2, Byte)
        Me.txtprelinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_7.CbEsRequerido = False
        Me.txtprelinea_7.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_7.CbTipoTexto = CLPTextBox.TipTexto.Editable
        Me.txtprelinea_7.CbUserValues = Nothing
        Me.txtprelinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_7.Location = New System.Drawing.Point(621, 111)
        Me.txtprelinea_7.MaxLength = 50
        Me.txtprelinea_7.Name = "txtprelinea_7"
        Me.txtprelinea_7.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_7.TabIndex = 6
        Me.txtprelinea_7.Tag = "7"
        Me.txtprelinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtprelinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_8.CbBuscarEntidad = Nothing
        Me.txtprelinea_8.CbBuscarPosicion = 0
        Me.txtprelinea_8.CbDecimals = CType(2, Byte)
        Me.txtprelinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_8.CbEsRequerido = False
        Me.txtprelinea_8.CbFormat = CLPTextBox.tbFormats.[Decimal]
        Me.txtprelinea_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_8.CbUserValues = Nothing
        Me.txtprelinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_8.Location = New System.Drawing.Point(621, 134)
        Me.txtprelinea_8.MaxLength = 50
        Me.txtprelinea_8.Name = "txtprelinea_8"
        Me.txtprelinea_8.ReadOnly = True
        Me.txtprelinea_8.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_8.TabIndex = 74763
        Me.txtprelinea_8.Tag = "8"
        Me.txtprelinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtprelinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_13.CbBuscarEntidad = Nothing
        Me.txtprelinea_13.CbBuscarPosicion = 0
        Me.txtprelinea_13.CbDecimals = CType(2, Byte)
        Me.txtprelinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_13.CbEsRequerido = False
        Me.txtprelinea_13.CbFormat = CLPTextBox.tbFormats.[Decimal]
        Me.txtprelinea_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_13.CbUserValues = Nothing
        Me.txtprelinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_13.Location = New System.Drawing.Point(608, 181)
        Me.txtprelinea_13.MaxLength = 50
        Me.txtprelinea_13.Name = "txtprelinea_13"
        Me.txtprelinea_13.ReadOnly = True
        Me.txtprelinea_13.Size = New System.Drawing.Size(92, 20)
        Me.txtprelinea_13.TabIndex = 74762
        Me.txtprelinea_13.Tag = "13"
        Me.txtprelinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(596, 158)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(23, 13)
        Me.LabelEx31.TabIndex = 74753
        Me.LabelEx31.Text = "%"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(3, 5)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx25.TabIndex = 10242
        Me.LabelEx25.Text = "Estado Línea"
        Me.cmbprelinea_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprelinea_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprelinea_15.BackColor = System.Drawing.Color.White
        Me.cmbprelinea_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprelinea_15.CbBuscarEntidad = "tipestadoprelinea"
        Me.cmbprelinea_15.CbBuscarPosicion = 0
        Me.cmbprelinea_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Editable
        Me.cmbprelinea_15.ContextMenuStrip = Me.CMCombo
        Me.cmbprelinea_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprelinea_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprelinea_15.ForeColor = System.Drawing.Color.Black
        Me.cmbprelinea_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprelinea_15.FormattingEnabled = True
        Me.cmbprelinea_15.Location = New System.Drawing.Point(84, 2)
        Me.cmbprelinea_15.Name = "cmbprelinea_15"
        Me.cmbprelinea_15.Size = New System.Drawing.Size(168, 21)
        Me.cmbprelinea_15.TabIndex = 0
        Me.cmbprelinea_15.Tag = "15"
        Me.txtprelinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_4.CbBuscarEntidad = "CntFacturable"
        Me.txtprelinea_4.CbBuscarPosicion = 0
        Me.txtprelinea_4.CbDecimals = CType(2, Byte)
        Me.txtprelinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_4.CbEsRequerido = False
        Me.txtprelinea_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_4.CbUserValues = Nothing
        Me.txtprelinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_4.Location = New System.Drawing.Point(231, 76)
        Me.txtprelinea_4.Name = "txtprelinea_4"
        Me.txtprelinea_4.ReadOnly = True
        Me.txtprelinea_4.Size = New System.Drawing.Size(24, 20)
        Me.txtprelinea_4.TabIndex = 10274
        Me.txtprelinea_4.Tag = "4"
        Me.txtprelinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_12.CbBuscarEntidad = Nothing
        Me.txtprelinea_12.CbBuscarPosicion = 0
        Me.txtprelinea_12.CbDecimals = CType(2, Byte)
        Me.txtprelinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_12.CbEsRequerido = False
        Me.txtprelinea_12.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtprelinea_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_12.CbUserValues = Nothing
        Me.txtprelinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    End Sub

End Class
End Namespace
