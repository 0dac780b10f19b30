Partial Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PetOferta_F_General))
        Me.BtnBuscarProv2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProv2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProv2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProv2.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProv2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProv2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProv2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProv2.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProv2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProv2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProv2.TabIndex = 10203
        Me.BtnBuscarProv2.Tag = "proveedor2"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProv2, "Buscar Proveedor")
        Me.BtnBuscarProv2.Visible = False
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
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(243, 39)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx1.TabIndex = 10185
        Me.LabelEx1.Text = "Firma Aprobación"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(125, 1)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx2.TabIndex = 10186
        Me.LabelEx2.Text = "F. Realización"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(16, 39)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx3.TabIndex = 10187
        Me.LabelEx3.Text = "F. Entrega"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(14, 1)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx5.TabIndex = 10188
        Me.LabelEx5.Text = "F. Petición"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(429, 39)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx6.TabIndex = 10189
        Me.LabelEx6.Text = "Estado"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(126, 39)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx7.TabIndex = 10190
        Me.LabelEx7.Text = "F. Prev. Entrega"
        '
        'text_1
        '
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.Checked = False
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_1.Location = New System.Drawing.Point(125, 54)
        Me.text_1.Name = "text_1"
        Me.text_1.ShowCheckBox = True
        Me.text_1.Size = New System.Drawing.Size(107, 20)
        Me.text_1.TabIndex = 2
        Me.text_1.Tag = "1"
        '
        'text_3
        '
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_3.Location = New System.Drawing.Point(14, 16)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(105, 20)
        Me.text_3.TabIndex = 0
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_4.Location = New System.Drawing.Point(15, 54)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(105, 20)
        Me.text_4.TabIndex = 1
        Me.text_4.Tag = "4"
        '
        'text_5
        '
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.Checked = False
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_5.Location = New System.Drawing.Point(125, 16)
        Me.text_5.Name = "text_5"
        Me.text_5.ShowCheckBox = True
        Me.text_5.Size = New System.Drawing.Size(107, 20)
        Me.text_5.TabIndex = 3
        Me.text_5.Tag = "5"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(430, 1)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx12.TabIndex = 10198
        Me.LabelEx12.Text = "Firma Resivión"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(243, 1)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx13.TabIndex = 10199
        Me.LabelEx13.Text = "Firma Real"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx42)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_29)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_31)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_30)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_28)
        Me.UiTabPage1.Controls.Add(Me.LabelEx41)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_27)
        Me.UiTabPage1.Controls.Add(Me.LabelEx23)
        Me.UiTabPage1.Controls.Add(Me.LabelEx22)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.chkpetofertalin_26)
        Me.UiTabPage1.Controls.Add(Me.chkpetofertalin_25)
        Me.UiTabPage1.Controls.Add(Me.chkpetofertalin_24)
        Me.UiTabPage1.Controls.Add(Me.chkpetofertalin_23)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_22)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_18)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPro4)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_14)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_21)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_17)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPro3)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_13)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_20)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_16)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPro2)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_12)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_19)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_15)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPro1)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx38)
        Me.UiTabPage1.Controls.Add(Me.LabelEx37)
        Me.UiTabPage1.Controls.Add(Me.LabelEx36)
        Me.UiTabPage1.Controls.Add(Me.LabelEx35)
        Me.UiTabPage1.Controls.Add(Me.LabelEx17)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_6)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_5)
        Me.UiTabPage1.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage1.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage1.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_8)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_10)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_9)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_7)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_4)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_3)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_2)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_1)
        Me.UiTabPage1.Controls.Add(Me.txtpetofertalin_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Key = "petofertalin"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 380)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "250"
        Me.UiTabPage1.Text = "Líneas "
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(563, 84)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx42.TabIndex = 10279
        Me.LabelEx42.Text = "Cantidad"
        '
        'txtpetofertalin_29
        '
        Me.txtpetofertalin_29.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_29.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_29.CbBuscarPosicion = 0
        Me.txtpetofertalin_29.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_29.CbEsRequerido = False
        Me.txtpetofertalin_29.CbFormat = CLPTextBox.tbFormats.decimales
        Me.txtpetofertalin_29.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpetofertalin_29.CbUserValues = Nothing
        Me.txtpetofertalin_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_29.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_29.Location = New System.Drawing.Point(566, 129)
        Me.txtpetofertalin_29.MaxLength = 4
        Me.txtpetofertalin_29.Name = "txtpetofertalin_29"
        Me.txtpetofertalin_29.Size = New System.Drawing.Size(75, 20)
        Me.txtpetofertalin_29.TabIndex = 11
        Me.txtpetofertalin_29.Tag = "29"
        Me.txtpetofertalin_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_31
        '
        Me.txtpetofertalin_31.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_31.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_31.CbBuscarPosicion = 0
        Me.txtpetofertalin_31.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_31.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_31.CbEsRequerido = False
        Me.txtpetofertalin_31.CbFormat = CLPTextBox.tbFormats.decimales
        Me.txtpetofertalin_31.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpetofertalin_31.CbUserValues = Nothing
        Me.txtpetofertalin_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_31.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_31.Location = New System.Drawing.Point(566, 185)
        Me.txtpetofertalin_31.MaxLength = 4
        Me.txtpetofertalin_31.Name = "txtpetofertalin_31"
        Me.txtpetofertalin_31.Size = New System.Drawing.Size(75, 20)
        Me.txtpetofertalin_31.TabIndex = 19
        Me.txtpetofertalin_31.Tag = "31"
        Me.txtpetofertalin_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_30
        '
        Me.txtpetofertalin_30.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_30.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_30.CbBuscarPosicion = 0
        Me.txtpetofertalin_30.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_30.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_30.CbEsRequerido = False
        Me.txtpetofertalin_30.CbFormat = CLPTextBox.tbFormats.decimales
        Me.txtpetofertalin_30.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpetofertalin_30.CbUserValues = Nothing
        Me.txtpetofertalin_30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_30.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_30.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_30.Location = New System.Drawing.Point(566, 157)
        Me.txtpetofertalin_30.MaxLength = 4
        Me.txtpetofertalin_30.Name = "txtpetofertalin_30"
        Me.txtpetofertalin_30.Size = New System.Drawing.Size(75, 20)
        Me.txtpetofertalin_30.TabIndex = 15
        Me.txtpetofertalin_30.Tag = "30"
        Me.txtpetofertalin_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_28
        '
        Me.txtpetofertalin_28.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_28.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_28.CbBuscarPosicion = 0
        Me.txtpetofertalin_28.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_28.CbEsRequerido = False
        Me.txtpetofertalin_28.CbFormat = CLPTextBox.tbFormats.decimales
        Me.txtpetofertalin_28.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpetofertalin_28.CbUserValues = Nothing
        Me.txtpetofertalin_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_28.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_28.Location = New System.Drawing.Point(566, 100)
        Me.txtpetofertalin_28.MaxLength = 4
        Me.txtpetofertalin_28.Name = "txtpetofertalin_28"
        Me.txtpetofertalin_28.Size = New System.Drawing.Size(75, 20)
        Me.txtpetofertalin_28.TabIndex = 7
        Me.txtpetofertalin_28.Tag = "28"
        Me.txtpetofertalin_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(569, 5)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx41.TabIndex = 10274
        Me.LabelEx41.Text = "Observaciones"
        '
        'txtpetofertalin_27
        '
        Me.txtpetofertalin_27.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_27.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_27.CbBuscarPosicion = 0
        Me.txtpetofertalin_27.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_27.CbEsRequerido = False
        Me.txtpetofertalin_27.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_27.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpetofertalin_27.CbUserValues = Nothing
        Me.txtpetofertalin_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_27.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_27.Location = New System.Drawing.Point(572, 22)
        Me.txtpetofertalin_27.Multiline = True
        Me.txtpetofertalin_27.Name = "txtpetofertalin_27"
        Me.txtpetofertalin_27.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpetofertalin_27.Size = New System.Drawing.Size(271, 54)
        Me.txtpetofertalin_27.TabIndex = 5
        Me.txtpetofertalin_27.Tag = "27"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(410, 84)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(133, 13)
        Me.LabelEx23.TabIndex = 10272
        Me.LabelEx23.Text = "Referencia Proveedor "
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(44, 84)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx22.TabIndex = 10271
        Me.LabelEx22.Text = "Proveedor "
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(774, 85)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx14.TabIndex = 10270
        Me.LabelEx14.Text = "Ganador"
        '
        'chkpetofertalin_26
        '
        Me.chkpetofertalin_26.Enabled = False
        Me.chkpetofertalin_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpetofertalin_26.Location = New System.Drawing.Point(777, 182)
        Me.chkpetofertalin_26.Name = "chkpetofertalin_26"
        Me.chkpetofertalin_26.Size = New System.Drawing.Size(69, 23)
        Me.chkpetofertalin_26.TabIndex = 21
        Me.chkpetofertalin_26.Tag = "26"
        Me.chkpetofertalin_26.Text = "---"
        Me.chkpetofertalin_26.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkpetofertalin_25
        '
        Me.chkpetofertalin_25.Enabled = False
        Me.chkpetofertalin_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpetofertalin_25.Location = New System.Drawing.Point(777, 155)
        Me.chkpetofertalin_25.Name = "chkpetofertalin_25"
        Me.chkpetofertalin_25.Size = New System.Drawing.Size(69, 23)
        Me.chkpetofertalin_25.TabIndex = 17
        Me.chkpetofertalin_25.Tag = "25"
        Me.chkpetofertalin_25.Text = "---"
        Me.chkpetofertalin_25.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkpetofertalin_24
        '
        Me.chkpetofertalin_24.Enabled = False
        Me.chkpetofertalin_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpetofertalin_24.Location = New System.Drawing.Point(777, 128)
        Me.chkpetofertalin_24.Name = "chkpetofertalin_24"
        Me.chkpetofertalin_24.Size = New System.Drawing.Size(69, 23)
        Me.chkpetofertalin_24.TabIndex = 13
        Me.chkpetofertalin_24.Tag = "24"
        Me.chkpetofertalin_24.Text = "---"
        Me.chkpetofertalin_24.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkpetofertalin_23
        '
        Me.chkpetofertalin_23.Enabled = False
        Me.chkpetofertalin_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpetofertalin_23.Location = New System.Drawing.Point(777, 101)
        Me.chkpetofertalin_23.Name = "chkpetofertalin_23"
        Me.chkpetofertalin_23.Size = New System.Drawing.Size(69, 23)
        Me.chkpetofertalin_23.TabIndex = 9
        Me.chkpetofertalin_23.Tag = "23"
        Me.chkpetofertalin_23.Text = "---"
        Me.chkpetofertalin_23.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtpetofertalin_22
        '
        Me.txtpetofertalin_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_22.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_22.CbBuscarPosicion = 0
        Me.txtpetofertalin_22.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_22.CbEsRequerido = False
        Me.txtpetofertalin_22.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_22.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_22.CbUserValues = Nothing
        Me.txtpetofertalin_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_22.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_22.Location = New System.Drawing.Point(413, 185)
        Me.txtpetofertalin_22.MaxLength = 4
        Me.txtpetofertalin_22.Name = "txtpetofertalin_22"
        Me.txtpetofertalin_22.ReadOnly = True
        Me.txtpetofertalin_22.Size = New System.Drawing.Size(149, 20)
        Me.txtpetofertalin_22.TabIndex = 10265
        Me.txtpetofertalin_22.Tag = "22"
        Me.txtpetofertalin_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_18
        '
        Me.txtpetofertalin_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_18.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_18.CbBuscarPosicion = 0
        Me.txtpetofertalin_18.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_18.CbEsRequerido = False
        Me.txtpetofertalin_18.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_18.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_18.CbUserValues = Nothing
        Me.txtpetofertalin_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_18.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_18.Location = New System.Drawing.Point(47, 185)
        Me.txtpetofertalin_18.MaxLength = 4
        Me.txtpetofertalin_18.Name = "txtpetofertalin_18"
        Me.txtpetofertalin_18.ReadOnly = True
        Me.txtpetofertalin_18.Size = New System.Drawing.Size(362, 20)
        Me.txtpetofertalin_18.TabIndex = 10264
        Me.txtpetofertalin_18.Tag = "18"
        '
        'BtnBuscarPro4
        '
        Me.BtnBuscarPro4.Location = New System.Drawing.Point(15, 184)
        Me.BtnBuscarPro4.Name = "BtnBuscarPro4"
        Me.BtnBuscarPro4.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPro4.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPro4.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro4.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPro4.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPro4.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro4.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPro4.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPro4.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro4.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro4.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPro4.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro4.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro4.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro4.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPro4.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro4.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro4.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro4.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro4.TabIndex = 18
        Me.BtnBuscarPro4.Values.Text = ""
        '
        'txtpetofertalin_14
        '
        Me.txtpetofertalin_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_14.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_14.CbBuscarPosicion = 0
        Me.txtpetofertalin_14.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_14.CbEsRequerido = False
        Me.txtpetofertalin_14.CbFormat = CLPTextBox.tbFormats.decimales
        Me.txtpetofertalin_14.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_14.CbUserValues = Nothing
        Me.txtpetofertalin_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_14.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_14.Location = New System.Drawing.Point(47, 185)
        Me.txtpetofertalin_14.MaxLength = 4
        Me.txtpetofertalin_14.Name = "txtpetofertalin_14"
        Me.txtpetofertalin_14.ReadOnly = True
        Me.txtpetofertalin_14.Size = New System.Drawing.Size(64, 20)
        Me.txtpetofertalin_14.TabIndex = 10263
        Me.txtpetofertalin_14.Tag = "14"
        Me.txtpetofertalin_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_21
        '
        Me.txtpetofertalin_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_21.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_21.CbBuscarPosicion = 0
        Me.txtpetofertalin_21.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_21.CbEsRequerido = False
        Me.txtpetofertalin_21.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_21.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_21.CbUserValues = Nothing
        Me.txtpetofertalin_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_21.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_21.Location = New System.Drawing.Point(413, 158)
        Me.txtpetofertalin_21.MaxLength = 4
        Me.txtpetofertalin_21.Name = "txtpetofertalin_21"
        Me.txtpetofertalin_21.ReadOnly = True
        Me.txtpetofertalin_21.Size = New System.Drawing.Size(149, 20)
        Me.txtpetofertalin_21.TabIndex = 10261
        Me.txtpetofertalin_21.Tag = "21"
        Me.txtpetofertalin_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_17
        '
        Me.txtpetofertalin_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_17.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_17.CbBuscarPosicion = 0
        Me.txtpetofertalin_17.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_17.CbEsRequerido = False
        Me.txtpetofertalin_17.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_17.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_17.CbUserValues = Nothing
        Me.txtpetofertalin_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_17.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_17.Location = New System.Drawing.Point(47, 158)
        Me.txtpetofertalin_17.MaxLength = 4
        Me.txtpetofertalin_17.Name = "txtpetofertalin_17"
        Me.txtpetofertalin_17.ReadOnly = True
        Me.txtpetofertalin_17.Size = New System.Drawing.Size(362, 20)
        Me.txtpetofertalin_17.TabIndex = 10260
        Me.txtpetofertalin_17.Tag = "17"
        '
        'BtnBuscarPro3
        '
        Me.BtnBuscarPro3.Location = New System.Drawing.Point(15, 157)
        Me.BtnBuscarPro3.Name = "BtnBuscarPro3"
        Me.BtnBuscarPro3.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPro3.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPro3.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro3.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPro3.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPro3.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro3.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPro3.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPro3.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro3.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro3.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPro3.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro3.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro3.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro3.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPro3.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro3.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro3.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro3.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro3.TabIndex = 14
        Me.BtnBuscarPro3.Values.Text = ""
        '
        'txtpetofertalin_13
        '
        Me.txtpetofertalin_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_13.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_13.CbBuscarPosicion = 0
        Me.txtpetofertalin_13.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_13.CbEsRequerido = False
        Me.txtpetofertalin_13.CbFormat = CLPTextBox.tbFormats.decimales
        Me.txtpetofertalin_13.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_13.CbUserValues = Nothing
        Me.txtpetofertalin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_13.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_13.Location = New System.Drawing.Point(47, 158)
        Me.txtpetofertalin_13.MaxLength = 4
        Me.txtpetofertalin_13.Name = "txtpetofertalin_13"
        Me.txtpetofertalin_13.ReadOnly = True
        Me.txtpetofertalin_13.Size = New System.Drawing.Size(64, 20)
        Me.txtpetofertalin_13.TabIndex = 10259
        Me.txtpetofertalin_13.Tag = "13"
        Me.txtpetofertalin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_20
        '
        Me.txtpetofertalin_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_20.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_20.CbBuscarPosicion = 0
        Me.txtpetofertalin_20.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_20.CbEsRequerido = False
        Me.txtpetofertalin_20.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_20.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpetofertalin_20.CbUserValues = Nothing
        Me.txtpetofertalin_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_20.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_20.Location = New System.Drawing.Point(413, 129)
        Me.txtpetofertalin_20.MaxLength = 4
        Me.txtpetofertalin_20.Name = "txtpetofertalin_20"
        Me.txtpetofertalin_20.ReadOnly = True
        Me.txtpetofertalin_20.Size = New System.Drawing.Size(149, 20)
        Me.txtpetofertalin_20.TabIndex = 10257
        Me.txtpetofertalin_20.Tag = "20"
        Me.txtpetofertalin_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_16
        '
        Me.txtpetofertalin_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_16.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_16.CbBuscarPosicion = 0
        Me.txtpetofertalin_16.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_16.CbEsRequerido = False
        Me.txtpetofertalin_16.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpetofertalin_16.CbTipoTexto = CLPTextBox.TipTexto.Numeros
    End Sub

End Class
