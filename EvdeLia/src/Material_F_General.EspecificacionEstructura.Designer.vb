Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        Me.cmbmatidioma_2.Size = New System.Drawing.Size(164, 21)
        Me.cmbmatidioma_2.TabIndex = 0
        Me.cmbmatidioma_2.Tag = "2"
        Me.txtmatidioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatidioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatidioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatidioma_1.CbBuscarEntidad = Nothing
        Me.txtmatidioma_1.CbBuscarPosicion = CType(0, Short)
        Me.txtmatidioma_1.CbDecimals = CType(2, Byte)
        Me.txtmatidioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatidioma_1.CbEsRequerido = False
        Me.txtmatidioma_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatidioma_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatidioma_1.CbUserValues = Nothing
        Me.txtmatidioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatidioma_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatidioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatidioma_1.Location = New System.Drawing.Point(78, 69)
        Me.txtmatidioma_1.Name = "txtmatidioma_1"
        Me.txtmatidioma_1.ReadOnly = True
        Me.txtmatidioma_1.Size = New System.Drawing.Size(37, 20)
        Me.txtmatidioma_1.TabIndex = 12121212
        Me.txtmatidioma_1.Tag = "1"
        Me.txtmatidioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatidioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatidioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatidioma_0.CbBuscarEntidad = Nothing
        Me.txtmatidioma_0.CbBuscarPosicion = CType(0, Short)
        Me.txtmatidioma_0.CbDecimals = CType(2, Byte)
        Me.txtmatidioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatidioma_0.CbEsRequerido = False
        Me.txtmatidioma_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatidioma_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatidioma_0.CbUserValues = Nothing
        Me.txtmatidioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatidioma_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatidioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatidioma_0.Location = New System.Drawing.Point(14, 69)
        Me.txtmatidioma_0.Name = "txtmatidioma_0"
        Me.txtmatidioma_0.ReadOnly = True
        Me.txtmatidioma_0.Size = New System.Drawing.Size(37, 20)
        Me.txtmatidioma_0.TabIndex = 121212
        Me.txtmatidioma_0.Tag = "0"
        Me.UiTabPage12.Controls.Add(Me.LabelEx38)
        Me.UiTabPage12.Controls.Add(Me.LabelEx37)
        Me.UiTabPage12.Controls.Add(Me.txtmatespecificacion_3)
        Me.UiTabPage12.Controls.Add(Me.txtmatespecificacion_2)
        Me.UiTabPage12.Controls.Add(Me.txtmatespecificacion_1)
        Me.UiTabPage12.Controls.Add(Me.txtmatespecificacion_0)
        Me.UiTabPage12.Key = "matespecificacion"
        Me.UiTabPage12.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage12.Name = "UiTabPage12"
        Me.UiTabPage12.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage12.TabIndex = 17
        Me.UiTabPage12.Tag = "275"
        Me.UiTabPage12.Text = "Especificaciones"
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(15, 49)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx38.TabIndex = 10053
        Me.LabelEx38.Text = "Descripción"
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(15, 23)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx37.TabIndex = 10052
        Me.LabelEx37.Text = "Orden : "
        Me.txtmatespecificacion_3.BackColor = System.Drawing.Color.White
        Me.txtmatespecificacion_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatespecificacion_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatespecificacion_3.CbBuscarEntidad = Nothing
        Me.txtmatespecificacion_3.CbBuscarPosicion = CType(0, Short)
        Me.txtmatespecificacion_3.CbDecimals = CType(2, Byte)
        Me.txtmatespecificacion_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatespecificacion_3.CbEsRequerido = False
        Me.txtmatespecificacion_3.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatespecificacion_3.CbTipoTexto = CLPTextBox.TipTexto.Descripcion
        Me.txtmatespecificacion_3.CbUserValues = Nothing
        Me.txtmatespecificacion_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatespecificacion_3.ForeColor = System.Drawing.Color.Black
        Me.txtmatespecificacion_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatespecificacion_3.Location = New System.Drawing.Point(15, 65)
        Me.txtmatespecificacion_3.Multiline = True
        Me.txtmatespecificacion_3.Name = "txtmatespecificacion_3"
        Me.txtmatespecificacion_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmatespecificacion_3.Size = New System.Drawing.Size(517, 67)
        Me.txtmatespecificacion_3.TabIndex = 1
        Me.txtmatespecificacion_3.Tag = "3"
        Me.txtmatespecificacion_2.BackColor = System.Drawing.Color.White
        Me.txtmatespecificacion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatespecificacion_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatespecificacion_2.CbBuscarEntidad = Nothing
        Me.txtmatespecificacion_2.CbBuscarPosicion = CType(0, Short)
        Me.txtmatespecificacion_2.CbDecimals = CType(2, Byte)
        Me.txtmatespecificacion_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatespecificacion_2.CbEsRequerido = False
        Me.txtmatespecificacion_2.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatespecificacion_2.CbTipoTexto = CLPTextBox.TipTexto.Descripcion
        Me.txtmatespecificacion_2.CbUserValues = Nothing
        Me.txtmatespecificacion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatespecificacion_2.ForeColor = System.Drawing.Color.Black
        Me.txtmatespecificacion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatespecificacion_2.Location = New System.Drawing.Point(67, 20)
        Me.txtmatespecificacion_2.Name = "txtmatespecificacion_2"
        Me.txtmatespecificacion_2.Size = New System.Drawing.Size(100, 20)
        Me.txtmatespecificacion_2.TabIndex = 0
        Me.txtmatespecificacion_2.Tag = "2"
        Me.txtmatespecificacion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatespecificacion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatespecificacion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatespecificacion_1.CbBuscarEntidad = Nothing
        Me.txtmatespecificacion_1.CbBuscarPosicion = CType(0, Short)
        Me.txtmatespecificacion_1.CbDecimals = CType(2, Byte)
        Me.txtmatespecificacion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatespecificacion_1.CbEsRequerido = False
        Me.txtmatespecificacion_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatespecificacion_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatespecificacion_1.CbUserValues = Nothing
        Me.txtmatespecificacion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatespecificacion_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatespecificacion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatespecificacion_1.Location = New System.Drawing.Point(116, 20)
        Me.txtmatespecificacion_1.Name = "txtmatespecificacion_1"
        Me.txtmatespecificacion_1.ReadOnly = True
        Me.txtmatespecificacion_1.Size = New System.Drawing.Size(41, 20)
        Me.txtmatespecificacion_1.TabIndex = 2112
        Me.txtmatespecificacion_1.Tag = "1"
        Me.txtmatespecificacion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatespecificacion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatespecificacion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatespecificacion_0.CbBuscarEntidad = Nothing
        Me.txtmatespecificacion_0.CbBuscarPosicion = CType(0, Short)
        Me.txtmatespecificacion_0.CbDecimals = CType(2, Byte)
        Me.txtmatespecificacion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatespecificacion_0.CbEsRequerido = False
        Me.txtmatespecificacion_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatespecificacion_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatespecificacion_0.CbUserValues = Nothing
        Me.txtmatespecificacion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatespecificacion_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatespecificacion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatespecificacion_0.Location = New System.Drawing.Point(69, 20)
        Me.txtmatespecificacion_0.Name = "txtmatespecificacion_0"
        Me.txtmatespecificacion_0.ReadOnly = True
        Me.txtmatespecificacion_0.Size = New System.Drawing.Size(41, 20)
        Me.txtmatespecificacion_0.TabIndex = 1212
        Me.txtmatespecificacion_0.Tag = "0"
        Me.UiTabPage13.Key = "matcaracteristicas"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage13.TabIndex = 18
        Me.UiTabPage13.Tag = "-1"
        Me.UiTabPage13.Text = "Caracteristicas"
        Me.text_5.Enabled = False
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.Location = New System.Drawing.Point(588, 4)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(63, 21)
        Me.text_5.TabIndex = 4
        Me.text_5.Tag = "5"
        Me.text_5.Text = "Venta"
        Me.text_5.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        Me.text_6.Enabled = False
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.Location = New System.Drawing.Point(588, 23)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(80, 23)
        Me.text_6.TabIndex = 5
        Me.text_6.Tag = "6"
        Me.text_6.Text = "Compra"
        Me.text_6.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        Me.text_7.Enabled = False
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.Location = New System.Drawing.Point(588, 44)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(104, 23)
        Me.text_7.TabIndex = 6
        Me.text_7.Tag = "7"
        Me.text_7.Text = "Kit de Venta"
        Me.text_7.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        Me.text_8.Enabled = False
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.Location = New System.Drawing.Point(588, 68)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(116, 23)
        Me.text_8.TabIndex = 7
        Me.text_8.Tag = "8"
        Me.text_8.Text = "Gestión de Stock"
        Me.text_8.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        Me.text_9.Enabled = False
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.Location = New System.Drawing.Point(588, 90)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(104, 23)
        Me.text_9.TabIndex = 8
        Me.text_9.Tag = "9"
        Me.text_9.Text = "Subproducto"
        Me.text_9.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        Me.UiTabPage14.Controls.Add(Me.txtmatestructura_5)
        Me.UiTabPage14.Controls.Add(Me.BtnKitVenta)
        Me.UiTabPage14.Controls.Add(Me.txtmatestructura_4)
        Me.UiTabPage14.Controls.Add(Me.LabelEx23)
        Me.UiTabPage14.Controls.Add(Me.LabelEx57)
        Me.UiTabPage14.Controls.Add(Me.LabelEx22)
        Me.UiTabPage14.Controls.Add(Me.cmbmatestructura_3)
        Me.UiTabPage14.Controls.Add(Me.txtmatestructura_2)
        Me.UiTabPage14.Controls.Add(Me.txtmatestructura_1)
        Me.UiTabPage14.Controls.Add(Me.txtmatestructura_0)
        Me.UiTabPage14.Key = "matestructura"
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage14.TabIndex = 19
        Me.UiTabPage14.Tag = "250"
        Me.UiTabPage14.Text = "Estructura"
        Me.txtmatestructura_5.BackColor = System.Drawing.Color.White
        Me.txtmatestructura_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatestructura_5.CbBuscarEntidad = Nothing
        Me.txtmatestructura_5.CbBuscarPosicion = CType(0, Short)
        Me.txtmatestructura_5.CbDecimals = CType(2, Byte)
        Me.txtmatestructura_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatestructura_5.CbEsRequerido = False
        Me.txtmatestructura_5.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatestructura_5.CbTipoTexto = CLPTextBox.TipTexto.Descripcion
        Me.txtmatestructura_5.CbUserValues = Nothing
        Me.txtmatestructura_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatestructura_5.ForeColor = System.Drawing.Color.Black
        Me.txtmatestructura_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatestructura_5.Location = New System.Drawing.Point(486, 56)
        Me.txtmatestructura_5.Name = "txtmatestructura_5"
        Me.txtmatestructura_5.Size = New System.Drawing.Size(66, 20)
        Me.txtmatestructura_5.TabIndex = 423427
        Me.txtmatestructura_5.Tag = "5"
        Me.txtmatestructura_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtmatestructura_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatestructura_4.CbBuscarEntidad = "matkitventa"
        Me.txtmatestructura_4.CbBuscarPosicion = CType(2, Short)
        Me.txtmatestructura_4.CbDecimals = CType(2, Byte)
        Me.txtmatestructura_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatestructura_4.CbEsRequerido = False
        Me.txtmatestructura_4.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatestructura_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatestructura_4.CbUserValues = Nothing
        Me.txtmatestructura_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatestructura_4.ForeColor = System.Drawing.Color.Red
        Me.txtmatestructura_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatestructura_4.Location = New System.Drawing.Point(35, 57)
        Me.txtmatestructura_4.Name = "txtmatestructura_4"
        Me.txtmatestructura_4.ReadOnly = True
        Me.txtmatestructura_4.Size = New System.Drawing.Size(445, 20)
        Me.txtmatestructura_4.TabIndex = 423425
        Me.txtmatestructura_4.Tag = "4"
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(549, 41)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(136, 13)
        Me.LabelEx23.TabIndex = 423424
        Me.LabelEx23.Text = "Unidad Medida Interna"
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(486, 41)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx57.TabIndex = 423424
        Me.LabelEx57.Text = "Cantidad"
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(33, 41)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx22.TabIndex = 423424
        Me.LabelEx22.Text = "Estructura"
        Me.cmbmatestructura_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmatestructura_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmatestructura_3.BackColor = System.Drawing.Color.White
        Me.cmbmatestructura_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatestructura_3.CbBuscarEntidad = "tipunimedint"
        Me.cmbmatestructura_3.CbBuscarPosicion = CType(0, Short)
        Me.cmbmatestructura_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Descripcion
        Me.cmbmatestructura_3.ContextMenuStrip = Me.CMCombo
        Me.cmbmatestructura_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatestructura_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatestructura_3.ForeColor = System.Drawing.Color.Black
        Me.cmbmatestructura_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatestructura_3.FormattingEnabled = True
        Me.cmbmatestructura_3.Location = New System.Drawing.Point(555, 56)
        Me.cmbmatestructura_3.Name = "cmbmatestructura_3"
        Me.cmbmatestructura_3.Size = New System.Drawing.Size(121, 21)
        Me.cmbmatestructura_3.TabIndex = 1
        Me.cmbmatestructura_3.Tag = "3"
        Me.txtmatestructura_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatestructura_2.CbBuscarEntidad = "matkitventa"
        Me.txtmatestructura_2.CbBuscarPosicion = CType(0, Short)
        Me.txtmatestructura_2.CbDecimals = CType(2, Byte)
        Me.txtmatestructura_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatestructura_2.CbEsRequerido = False
        Me.txtmatestructura_2.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatestructura_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatestructura_2.CbUserValues = Nothing
        Me.txtmatestructura_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatestructura_2.ForeColor = System.Drawing.Color.Red
        Me.txtmatestructura_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatestructura_2.Location = New System.Drawing.Point(130, 57)
        Me.txtmatestructura_2.Name = "txtmatestructura_2"
        Me.txtmatestructura_2.ReadOnly = True
        Me.txtmatestructura_2.Size = New System.Drawing.Size(70, 20)
        Me.txtmatestructura_2.TabIndex = 0
        Me.txtmatestructura_2.Tag = "2"
        Me.txtmatestructura_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatestructura_1.CbBuscarEntidad = Nothing
        Me.txtmatestructura_1.CbBuscarPosicion = CType(0, Short)
        Me.txtmatestructura_1.CbDecimals = CType(2, Byte)
        Me.txtmatestructura_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatestructura_1.CbEsRequerido = False
        Me.txtmatestructura_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatestructura_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatestructura_1.CbUserValues = Nothing
        Me.txtmatestructura_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatestructura_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatestructura_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatestructura_1.Location = New System.Drawing.Point(99, 57)
        Me.txtmatestructura_1.Name = "txtmatestructura_1"
        Me.txtmatestructura_1.ReadOnly = True
        Me.txtmatestructura_1.Size = New System.Drawing.Size(25, 20)
        Me.txtmatestructura_1.TabIndex = 423423
        Me.txtmatestructura_1.Tag = "1"
        Me.txtmatestructura_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatestructura_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatestructura_0.CbBuscarEntidad = Nothing
        Me.txtmatestructura_0.CbBuscarPosicion = CType(0, Short)
        Me.txtmatestructura_0.CbDecimals = CType(2, Byte)
        Me.txtmatestructura_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatestructura_0.CbEsRequerido = False
        Me.txtmatestructura_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmatestructura_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatestructura_0.CbUserValues = Nothing
        Me.txtmatestructura_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatestructura_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatestructura_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatestructura_0.Location = New System.Drawing.Point(62, 57)
        Me.txtmatestructura_0.Name = "txtmatestructura_0"
        Me.txtmatestructura_0.ReadOnly = True
        Me.txtmatestructura_0.Size = New System.Drawing.Size(25, 20)
        Me.txtmatestructura_0.TabIndex = 12121
        Me.txtmatestructura_0.Tag = "0"
        Me.BtnCaracteristicasMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnCaracteristicasMaterial.ContextMenuStrip = Me.CMCarMat
        Me.BtnCaracteristicasMaterial.Location = New System.Drawing.Point(585, 1)
        Me.BtnCaracteristicasMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnCaracteristicasMaterial.Name = "BtnCaracteristicasMaterial"
        Me.BtnCaracteristicasMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnCaracteristicasMaterial.Size = New System.Drawing.Size(139, 22)
        Me.BtnCaracteristicasMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnCaracteristicasMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnCaracteristicasMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnCaracteristicasMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnCaracteristicasMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnCaracteristicasMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnCaracteristicasMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCaracteristicasMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnCaracteristicasMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnCaracteristicasMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnCaracteristicasMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnCaracteristicasMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnCaracteristicasMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnCaracteristicasMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnCaracteristicasMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnCaracteristicasMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCaracteristicasMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCaracteristicasMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnCaracteristicasMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnCaracteristicasMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnCaracteristicasMaterial.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnCaracteristicasMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnCaracteristicasMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnCaracteristicasMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnCaracteristicasMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnCaracteristicasMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnCaracteristicasMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCaracteristicasMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCaracteristicasMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnCaracteristicasMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnCaracteristicasMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnCaracteristicasMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCaracteristicasMaterial.TabIndex = 1000031
        Me.BtnCaracteristicasMaterial.Values.Text = "Ca&racterísticas Material"
        Me.CMCarMat.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.CMCarMat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TLSNueva, Me.TLSEliminar, Me.TLSEditar, Me.TLSRefrescar})
        Me.CMCarMat.Name = "CMCombo"
        Me.CMCarMat.Size = New System.Drawing.Size(136, 92)
        Me.TLSNueva.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLSNueva.Image = CType(resources.GetObject("TLSNueva.Image"), System.Drawing.Image)
        Me.TLSNueva.Name = "TLSNueva"
        Me.TLSNueva.Size = New System.Drawing.Size(135, 22)
        Me.TLSNueva.Text = "Nueva"
        Me.TLSEliminar.Image = CType(resources.GetObject("TLSEliminar.Image"), System.Drawing.Image)
        Me.TLSEliminar.Name = "TLSEliminar"
        Me.TLSEliminar.Size = New System.Drawing.Size(135, 22)
        Me.TLSEliminar.Text = "Eliminar"
        Me.TLSEditar.Image = CType(resources.GetObject("TLSEditar.Image"), System.Drawing.Image)
        Me.TLSEditar.Name = "TLSEditar"
        Me.TLSEditar.Size = New System.Drawing.Size(135, 22)
        Me.TLSEditar.Text = "Editar"
        Me.TLSRefrescar.Image = CType(resources.GetObject("TLSRefrescar.Image"), System.Drawing.Image)
        Me.TLSRefrescar.Name = "TLSRefrescar"
        Me.TLSRefrescar.Size = New System.Drawing.Size(135, 22)
        Me.TLSRefrescar.Text = "Actualizar "
        Me.RectangleShape12.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape12.Location = New System.Drawing.Point(579, 2)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(127, 111)
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape12})
        Me.ShapeContainer5.Size = New System.Drawing.Size(972, 120)
        Me.ShapeContainer5.TabIndex = 10166
        Me.ShapeContainer5.TabStop = False
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(189, 25)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx33.TabIndex = 10053
        Me.LabelEx33.Text = "Referencia"
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = Nothing
        Me.text_10.CbBuscarPosicion = CType(0, Short)
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Descripcion
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(188, 40)
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(265, 20)
        Me.text_10.TabIndex = 10167
        Me.text_10.Tag = "10"
        Me.BtnGenerarReferencia.Location = New System.Drawing.Point(455, 36)
        Me.BtnGenerarReferencia.Name = "BtnGenerarReferencia"
        Me.BtnGenerarReferencia.Size = New System.Drawing.Size(111, 25)
        Me.BtnGenerarReferencia.TabIndex = 10168
        Me.BtnGenerarReferencia.Values.Text = "Generar Referencia"
        Me.UiTabPage15.Controls.Add(Me.LabelEx62)
        Me.UiTabPage15.Controls.Add(Me.talla_2)
        Me.UiTabPage15.Controls.Add(Me.talla_3)
        Me.UiTabPage15.Controls.Add(Me.KryptonButton2)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_8)
        Me.UiTabPage15.Controls.Add(Me.chkmattalcol_19)
        Me.UiTabPage15.Controls.Add(Me.chkmattalcol_18)
        Me.UiTabPage15.Controls.Add(Me.chkmattalcol_17)
        Me.UiTabPage15.Controls.Add(Me.chkmattalcol_16)
        Me.UiTabPage15.Controls.Add(Me.chkmattalcol_15)
        Me.UiTabPage15.Controls.Add(Me.LabelEx61)
        Me.UiTabPage15.Controls.Add(Me.PictureBox5)
        Me.UiTabPage15.Controls.Add(Me.PictureBox4)
        Me.UiTabPage15.Controls.Add(Me.PictureBox3)
        Me.UiTabPage15.Controls.Add(Me.PictureBox2)
        Me.UiTabPage15.Controls.Add(Me.PictureBox1)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_14)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_13)
        Me.UiTabPage15.Controls.Add(Me.BtnTalla)
        Me.UiTabPage15.Controls.Add(Me.talla_1)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_2)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_7)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_6)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_5)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_4)
        Me.UiTabPage15.Controls.Add(Me.LabelEx46)
        Me.UiTabPage15.Controls.Add(Me.cmbmattalcol_3)
        Me.UiTabPage15.Controls.Add(Me.LabelEx42)
        Me.UiTabPage15.Controls.Add(Me.LabelEx41)
        Me.UiTabPage15.Controls.Add(Me.LabelEx56)
        Me.UiTabPage15.Controls.Add(Me.LabelEx47)
        Me.UiTabPage15.Controls.Add(Me.LabelEx40)
        Me.UiTabPage15.Controls.Add(Me.LabelEx39)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_1)
        Me.UiTabPage15.Controls.Add(Me.txtmattalcol_0)
        Me.UiTabPage15.Controls.Add(Me.ShapeContainer7)
        Me.UiTabPage15.Key = "mattalcol"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage15.TabIndex = 20
        Me.UiTabPage15.Tag = "250"
        Me.UiTabPage15.Text = "Talla y Color"
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = My.Resources.Resources.s_ir_talll
        Me.PictureBox5.Location = New System.Drawing.Point(256, 126)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(46, 41)
        Me.PictureBox5.TabIndex = 423435
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "PLANCHAR A TEMPERATURA SUAVE")
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Image = My.Resources.Resources.s_ir_dontt
        Me.PictureBox4.Location = New System.Drawing.Point(191, 126)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox4.TabIndex = 423434
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "NO PLANCHAR")
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.s_td_donot
        Me.PictureBox3.Location = New System.Drawing.Point(127, 126)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox3.TabIndex = 423433
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "NO LAVAR EN SECO")
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = My.Resources.Resources.s_b_dont_s
        Me.PictureBox2.Location = New System.Drawing.Point(66, 126)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(52, 41)
        Me.PictureBox2.TabIndex = 423432
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "NO LAVAR CON LEJÍA")
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.s_mw30c
        Me.PictureBox1.Location = New System.Drawing.Point(17, 126)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 41)
        Me.PictureBox1.TabIndex = 423431
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "LAVADO A 30º")
        Me.txtmattalcol_14.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_14.CbBuscarEntidad = Nothing
        Me.txtmattalcol_14.CbBuscarPosicion = CType(0, Short)
        Me.txtmattalcol_14.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_14.CbEsRequerido = False
        Me.txtmattalcol_14.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmattalcol_14.CbTipoTexto = CLPTextBox.TipTexto.Descripcion
        Me.txtmattalcol_14.CbUserValues = Nothing
        Me.txtmattalcol_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_14.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_14.Location = New System.Drawing.Point(218, 74)
        Me.txtmattalcol_14.Name = "txtmattalcol_14"
        Me.txtmattalcol_14.Size = New System.Drawing.Size(202, 20)
        Me.txtmattalcol_14.TabIndex = 423430
        Me.txtmattalcol_14.Tag = "14"
        Me.txtmattalcol_13.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_13.CbBuscarEntidad = Nothing
        Me.txtmattalcol_13.CbBuscarPosicion = CType(0, Short)
        Me.txtmattalcol_13.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_13.CbEsRequerido = False
        Me.txtmattalcol_13.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtmattalcol_13.CbTipoTexto = CLPTextBox.TipTexto.Descripcion
        Me.txtmattalcol_13.CbUserValues = Nothing
        Me.txtmattalcol_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_13.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_13.Location = New System.Drawing.Point(11, 74)
        Me.txtmattalcol_13.Name = "txtmattalcol_13"
        Me.txtmattalcol_13.Size = New System.Drawing.Size(202, 20)
        Me.txtmattalcol_13.TabIndex = 423429
        Me.txtmattalcol_13.Tag = "13"
        Me.talla_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.talla_2.CbBuscarEntidad = "mtrtalla"
        Me.talla_2.CbBuscarPosicion = CType(2, Short)
    End Sub

End Class
