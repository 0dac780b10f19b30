Partial Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal_F_General))
        '
        'BtnBuscarCliente_PerCliente
        '
        Me.BtnBuscarCliente_PerCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_PerCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.TabIndex = 3
        Me.BtnBuscarCliente_PerCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente_PerCliente, "Buscar Cliente")
        Me.BtnBuscarCliente_PerCliente.Values.Text = ""
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(40, 91)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx68.TabIndex = 10160
        Me.LabelEx68.Text = "Nombre Proyecto"
        '
        'proyecto_1
        '
        Me.proyecto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proyecto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proyecto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proyecto_1.CbBuscarEntidad = "PryGestion"
        Me.proyecto_1.CbBuscarPosicion = 2
        Me.proyecto_1.CbDecimals = CType(2, Byte)
        Me.proyecto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proyecto_1.CbEsRequerido = False
        Me.proyecto_1.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.proyecto_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.proyecto_1.CbUserValues = Nothing
        Me.proyecto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proyecto_1.ForeColor = System.Drawing.Color.Red
        Me.proyecto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proyecto_1.Location = New System.Drawing.Point(43, 106)
        Me.proyecto_1.Name = "proyecto_1"
        Me.proyecto_1.ReadOnly = True
        Me.proyecto_1.Size = New System.Drawing.Size(502, 20)
        Me.proyecto_1.TabIndex = 10155
        Me.proyecto_1.Tag = "10"
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(40, 53)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx67.TabIndex = 10149
        Me.LabelEx67.Text = "Nombre Cliente"
        '
        'txtpercliente_6
        '
        Me.txtpercliente_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_6.CbBuscarEntidad = Nothing
        Me.txtpercliente_6.CbBuscarPosicion = 0
        Me.txtpercliente_6.CbDecimals = CType(2, Byte)
        Me.txtpercliente_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_6.CbEsRequerido = False
        Me.txtpercliente_6.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpercliente_6.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercliente_6.CbUserValues = Nothing
        Me.txtpercliente_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_6.ForeColor = System.Drawing.Color.Red
        Me.txtpercliente_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_6.Location = New System.Drawing.Point(442, 28)
        Me.txtpercliente_6.MaxLength = 4
        Me.txtpercliente_6.Name = "txtpercliente_6"
        Me.txtpercliente_6.ReadOnly = True
        Me.txtpercliente_6.Size = New System.Drawing.Size(103, 20)
        Me.txtpercliente_6.TabIndex = 20002
        Me.txtpercliente_6.Tag = "6"
        Me.txtpercliente_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpercliente_2
        '
        Me.txtpercliente_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpercliente_2.Location = New System.Drawing.Point(11, 28)
        Me.txtpercliente_2.Name = "txtpercliente_2"
        Me.txtpercliente_2.Size = New System.Drawing.Size(92, 20)
        Me.txtpercliente_2.TabIndex = 0
        Me.txtpercliente_2.Tag = "2"
        '
        'txtpercliente_3
        '
        Me.txtpercliente_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_3.Checked = False
        Me.txtpercliente_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpercliente_3.Location = New System.Drawing.Point(330, 28)
        Me.txtpercliente_3.Name = "txtpercliente_3"
        Me.txtpercliente_3.ShowCheckBox = True
        Me.txtpercliente_3.Size = New System.Drawing.Size(106, 20)
        Me.txtpercliente_3.TabIndex = 2
        Me.txtpercliente_3.Tag = "3"
        '
        'txtpercliente_8
        '
        Me.txtpercliente_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_8.CbBuscarEntidad = "PryGestion"
        Me.txtpercliente_8.CbBuscarPosicion = 0
        Me.txtpercliente_8.CbDecimals = CType(2, Byte)
        Me.txtpercliente_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_8.CbEsRequerido = False
        Me.txtpercliente_8.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercliente_8.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercliente_8.CbUserValues = Nothing
        Me.txtpercliente_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_8.ForeColor = System.Drawing.Color.Red
        Me.txtpercliente_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_8.Location = New System.Drawing.Point(58, 106)
        Me.txtpercliente_8.Name = "txtpercliente_8"
        Me.txtpercliente_8.ReadOnly = True
        Me.txtpercliente_8.Size = New System.Drawing.Size(24, 20)
        Me.txtpercliente_8.TabIndex = 1001
        Me.txtpercliente_8.Tag = "8"
        '
        'txtpercliente_1
        '
        Me.txtpercliente_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_1.CbBuscarEntidad = Nothing
        Me.txtpercliente_1.CbBuscarPosicion = 0
        Me.txtpercliente_1.CbDecimals = CType(2, Byte)
        Me.txtpercliente_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_1.CbEsRequerido = False
        Me.txtpercliente_1.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercliente_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercliente_1.CbUserValues = Nothing
        Me.txtpercliente_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_1.ForeColor = System.Drawing.Color.Red
        Me.txtpercliente_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_1.Location = New System.Drawing.Point(47, 28)
        Me.txtpercliente_1.Name = "txtpercliente_1"
        Me.txtpercliente_1.ReadOnly = True
        Me.txtpercliente_1.Size = New System.Drawing.Size(13, 20)
        Me.txtpercliente_1.TabIndex = 135
        Me.txtpercliente_1.Tag = "1"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(439, 11)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx7.TabIndex = 10155
        Me.LabelEx7.Text = "Real Meses"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(216, 11)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(98, 13)
        Me.LabelEx8.TabIndex = 10155
        Me.LabelEx8.Text = "Previsión Meses"
        '
        'txtpercliente_5
        '
        Me.txtpercliente_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_5.CbBuscarEntidad = Nothing
        Me.txtpercliente_5.CbBuscarPosicion = 0
        Me.txtpercliente_5.CbDecimals = CType(2, Byte)
        Me.txtpercliente_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_5.CbEsRequerido = False
        Me.txtpercliente_5.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpercliente_5.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercliente_5.CbUserValues = Nothing
        Me.txtpercliente_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_5.ForeColor = System.Drawing.Color.Red
        Me.txtpercliente_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_5.Location = New System.Drawing.Point(219, 28)
        Me.txtpercliente_5.MaxLength = 4
        Me.txtpercliente_5.Name = "txtpercliente_5"
        Me.txtpercliente_5.ReadOnly = True
        Me.txtpercliente_5.Size = New System.Drawing.Size(105, 20)
        Me.txtpercliente_5.TabIndex = 10000
        Me.txtpercliente_5.Tag = "5"
        '
        'txtpercliente_4
        '
        Me.txtpercliente_4.BackColor = System.Drawing.Color.White
        Me.txtpercliente_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_4.CbBuscarEntidad = Nothing
        Me.txtpercliente_4.CbBuscarPosicion = 0
        Me.txtpercliente_4.CbDecimals = CType(2, Byte)
        Me.txtpercliente_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_4.CbEsRequerido = False
        Me.txtpercliente_4.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercliente_4.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Extendido
        Me.txtpercliente_4.CbUserValues = Nothing
        Me.txtpercliente_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_4.ForeColor = System.Drawing.Color.Black
        Me.txtpercliente_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_4.Location = New System.Drawing.Point(11, 143)
        Me.txtpercliente_4.Multiline = True
        Me.txtpercliente_4.Name = "txtpercliente_4"
        Me.txtpercliente_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpercliente_4.Size = New System.Drawing.Size(534, 139)
        Me.txtpercliente_4.TabIndex = 5
        Me.txtpercliente_4.Tag = "4"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(8, 11)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx9.TabIndex = 10155
        Me.LabelEx9.Text = "Fecha Inicio "
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(327, 11)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx10.TabIndex = 10155
        Me.LabelEx10.Text = "Fecha Fin "
        '
        'txtpercliente_0
        '
        Me.txtpercliente_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_0.CbBuscarEntidad = Nothing
        Me.txtpercliente_0.CbBuscarPosicion = 0
        Me.txtpercliente_0.CbDecimals = CType(2, Byte)
        Me.txtpercliente_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_0.CbEsRequerido = False
        Me.txtpercliente_0.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercliente_0.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercliente_0.CbUserValues = Nothing
        Me.txtpercliente_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_0.ForeColor = System.Drawing.Color.Red
        Me.txtpercliente_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_0.Location = New System.Drawing.Point(14, 28)
        Me.txtpercliente_0.Name = "txtpercliente_0"
        Me.txtpercliente_0.ReadOnly = True
        Me.txtpercliente_0.Size = New System.Drawing.Size(26, 20)
        Me.txtpercliente_0.TabIndex = 128
        Me.txtpercliente_0.Tag = "0"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(12, 128)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx13.TabIndex = 10156
        Me.LabelEx13.Text = "Descripción"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.txtpercontrato_6)
        Me.UiTabPage3.Controls.Add(Me.cmbpercontrato_2)
        Me.UiTabPage3.Controls.Add(Me.txtpercontrato_3)
        Me.UiTabPage3.Controls.Add(Me.txtpercontrato_4)
        Me.UiTabPage3.Controls.Add(Me.txtpercontrato_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx14)
        Me.UiTabPage3.Controls.Add(Me.LabelEx15)
        Me.UiTabPage3.Controls.Add(Me.txtpercontrato_5)
        Me.UiTabPage3.Controls.Add(Me.LabelEx16)
        Me.UiTabPage3.Controls.Add(Me.LabelEx17)
        Me.UiTabPage3.Controls.Add(Me.txtpercontrato_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx20)
        Me.UiTabPage3.Key = "percontrato"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "330"
        Me.UiTabPage3.Text = "Contrato"
        '
        'txtpercontrato_6
        '
        Me.txtpercontrato_6.BackColor = System.Drawing.Color.White
        Me.txtpercontrato_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontrato_6.CbBuscarEntidad = Nothing
        Me.txtpercontrato_6.CbBuscarPosicion = 0
        Me.txtpercontrato_6.CbDecimals = CType(2, Byte)
        Me.txtpercontrato_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontrato_6.CbEsRequerido = False
        Me.txtpercontrato_6.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercontrato_6.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Extendido
        Me.txtpercontrato_6.CbUserValues = Nothing
        Me.txtpercontrato_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontrato_6.ForeColor = System.Drawing.Color.Black
        Me.txtpercontrato_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontrato_6.Location = New System.Drawing.Point(11, 64)
        Me.txtpercontrato_6.Multiline = True
        Me.txtpercontrato_6.Name = "txtpercontrato_6"
        Me.txtpercontrato_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpercontrato_6.Size = New System.Drawing.Size(673, 105)
        Me.txtpercontrato_6.TabIndex = 3
        Me.txtpercontrato_6.Tag = "6"
        '
        'cmbpercontrato_2
        '
        Me.cmbpercontrato_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpercontrato_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpercontrato_2.BackColor = System.Drawing.Color.White
        Me.cmbpercontrato_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpercontrato_2.CbBuscarEntidad = "tipcontrato"
        Me.cmbpercontrato_2.CbBuscarPosicion = 0
        Me.cmbpercontrato_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbpercontrato_2.ContextMenuStrip = Me.CMCombo
        Me.cmbpercontrato_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpercontrato_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpercontrato_2.ForeColor = System.Drawing.Color.Black
        Me.cmbpercontrato_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpercontrato_2.FormattingEnabled = True
        Me.cmbpercontrato_2.Location = New System.Drawing.Point(11, 23)
        Me.cmbpercontrato_2.Name = "cmbpercontrato_2"
        Me.cmbpercontrato_2.Size = New System.Drawing.Size(210, 21)
        Me.cmbpercontrato_2.TabIndex = 2
        Me.cmbpercontrato_2.Tag = "2"
        '
        'txtpercontrato_3
        '
        Me.txtpercontrato_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontrato_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontrato_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpercontrato_3.Location = New System.Drawing.Point(227, 24)
        Me.txtpercontrato_3.Name = "txtpercontrato_3"
        Me.txtpercontrato_3.Size = New System.Drawing.Size(92, 20)
        Me.txtpercontrato_3.TabIndex = 0
        Me.txtpercontrato_3.Tag = "3"
        '
        'txtpercontrato_4
        '
        Me.txtpercontrato_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_4.Checked = False
        Me.txtpercontrato_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontrato_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontrato_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpercontrato_4.Location = New System.Drawing.Point(325, 24)
        Me.txtpercontrato_4.Name = "txtpercontrato_4"
        Me.txtpercontrato_4.ShowCheckBox = True
        Me.txtpercontrato_4.Size = New System.Drawing.Size(104, 20)
        Me.txtpercontrato_4.TabIndex = 1
        Me.txtpercontrato_4.Tag = "4"
        '
        'txtpercontrato_1
        '
        Me.txtpercontrato_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontrato_1.CbBuscarEntidad = Nothing
        Me.txtpercontrato_1.CbBuscarPosicion = 0
        Me.txtpercontrato_1.CbDecimals = CType(2, Byte)
        Me.txtpercontrato_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontrato_1.CbEsRequerido = False
        Me.txtpercontrato_1.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercontrato_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercontrato_1.CbUserValues = Nothing
        Me.txtpercontrato_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontrato_1.ForeColor = System.Drawing.Color.Red
        Me.txtpercontrato_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontrato_1.Location = New System.Drawing.Point(131, 128)
        Me.txtpercontrato_1.Name = "txtpercontrato_1"
        Me.txtpercontrato_1.ReadOnly = True
        Me.txtpercontrato_1.Size = New System.Drawing.Size(12, 20)
        Me.txtpercontrato_1.TabIndex = 151
        Me.txtpercontrato_1.Tag = "1"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(8, 7)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx14.TabIndex = 150
        Me.LabelEx14.Text = "Contrato"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(432, 8)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx15.TabIndex = 149
        Me.LabelEx15.Text = "Meses "
        '
        'txtpercontrato_5
        '
        Me.txtpercontrato_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontrato_5.CbBuscarEntidad = Nothing
        Me.txtpercontrato_5.CbBuscarPosicion = 0
        Me.txtpercontrato_5.CbDecimals = CType(2, Byte)
        Me.txtpercontrato_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontrato_5.CbEsRequerido = False
        Me.txtpercontrato_5.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpercontrato_5.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercontrato_5.CbUserValues = Nothing
        Me.txtpercontrato_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontrato_5.ForeColor = System.Drawing.Color.Red
        Me.txtpercontrato_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontrato_5.Location = New System.Drawing.Point(435, 24)
        Me.txtpercontrato_5.MaxLength = 4
        Me.txtpercontrato_5.Name = "txtpercontrato_5"
        Me.txtpercontrato_5.ReadOnly = True
        Me.txtpercontrato_5.Size = New System.Drawing.Size(52, 20)
        Me.txtpercontrato_5.TabIndex = 2
        Me.txtpercontrato_5.Tag = "5"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(224, 7)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx16.TabIndex = 148
        Me.LabelEx16.Text = "Fecha Inicio "
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(322, 8)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx17.TabIndex = 147
        Me.LabelEx17.Text = "Fecha Fin "
        '
        'txtpercontrato_0
        '
        Me.txtpercontrato_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontrato_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontrato_0.CbBuscarEntidad = Nothing
        Me.txtpercontrato_0.CbBuscarPosicion = 0
        Me.txtpercontrato_0.CbDecimals = CType(2, Byte)
        Me.txtpercontrato_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontrato_0.CbEsRequerido = False
        Me.txtpercontrato_0.CbFormat = CLPTextBox.tbFormats.TextoSimple
        Me.txtpercontrato_0.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtpercontrato_0.CbUserValues = Nothing
        Me.txtpercontrato_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontrato_0.ForeColor = System.Drawing.Color.Red
        Me.txtpercontrato_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontrato_0.Location = New System.Drawing.Point(100, 71)
        Me.txtpercontrato_0.Name = "txtpercontrato_0"
        Me.txtpercontrato_0.ReadOnly = True
        Me.txtpercontrato_0.Size = New System.Drawing.Size(33, 20)
        Me.txtpercontrato_0.TabIndex = 144
        Me.txtpercontrato_0.Tag = "0"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(8, 48)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(123, 13)
        Me.LabelEx20.TabIndex = 143
        Me.LabelEx20.Text = "Documentos Anexos"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.LabelEx70)
        Me.UiTabPage4.Controls.Add(Me.LabelEx3)
        Me.UiTabPage4.Controls.Add(Me.LabelEx18)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx19)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_5)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_4)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_3)
        Me.UiTabPage4.Controls.Add(Me.LabelEx21)
        Me.UiTabPage4.Controls.Add(Me.LabelEx22)
        Me.UiTabPage4.Controls.Add(Me.LabelEx23)
        Me.UiTabPage4.Controls.Add(Me.cmbperbanco_6)
        Me.UiTabPage4.Controls.Add(Me.chkperbanco_7)
        Me.UiTabPage4.Controls.Add(Me.LabelEx28)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_8)
        Me.UiTabPage4.Controls.Add(Me.LabelEx69)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_0)
        Me.UiTabPage4.Controls.Add(Me.txtperbanco_1)
        Me.UiTabPage4.Key = "perbanco"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "300"
        Me.UiTabPage4.Text = "Banco"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(416, 44)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx70.TabIndex = 2138
        Me.LabelEx70.Text = "-"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(471, 44)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx3.TabIndex = 2137
        Me.LabelEx3.Text = "-"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(330, 43)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx18.TabIndex = 2136
        Me.LabelEx18.Text = "-"
        '
        'txtperbanco_2
        '
        Me.txtperbanco_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_2.CbBuscarEntidad = Nothing
        Me.txtperbanco_2.CbBuscarPosicion = 0
        Me.txtperbanco_2.CbDecimals = CType(2, Byte)
        Me.txtperbanco_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_2.CbEsRequerido = False
        Me.txtperbanco_2.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtperbanco_2.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtperbanco_2.CbUserValues = Nothing
        Me.txtperbanco_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_2.ForeColor = System.Drawing.Color.Red
        Me.txtperbanco_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_2.Location = New System.Drawing.Point(228, 41)
        Me.txtperbanco_2.MaxLength = 4
        Me.txtperbanco_2.Name = "txtperbanco_2"
        Me.txtperbanco_2.ReadOnly = True
        Me.txtperbanco_2.Size = New System.Drawing.Size(96, 20)
        Me.txtperbanco_2.TabIndex = 2139
        Me.txtperbanco_2.Tag = "2"
        Me.txtperbanco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(487, 25)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx19.TabIndex = 2135
        Me.LabelEx19.Text = "Cuenta"
        '
        'txtperbanco_5
        '
        Me.txtperbanco_5.BackColor = System.Drawing.Color.White
        Me.txtperbanco_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_5.CbBuscarEntidad = Nothing
        Me.txtperbanco_5.CbBuscarPosicion = 0
        Me.txtperbanco_5.CbDecimals = CType(2, Byte)
        Me.txtperbanco_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_5.CbEsRequerido = False
        Me.txtperbanco_5.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtperbanco_5.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Extendido
        Me.txtperbanco_5.CbUserValues = Nothing
        Me.txtperbanco_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_5.ForeColor = System.Drawing.Color.Black
        Me.txtperbanco_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_5.Location = New System.Drawing.Point(487, 41)
        Me.txtperbanco_5.MaxLength = 10
        Me.txtperbanco_5.Name = "txtperbanco_5"
        Me.txtperbanco_5.Size = New System.Drawing.Size(132, 20)
        Me.txtperbanco_5.TabIndex = 3
        Me.txtperbanco_5.Tag = "5"
        Me.txtperbanco_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperbanco_4
        '
        Me.txtperbanco_4.BackColor = System.Drawing.Color.White
        Me.txtperbanco_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_4.CbBuscarEntidad = Nothing
        Me.txtperbanco_4.CbBuscarPosicion = 0
        Me.txtperbanco_4.CbDecimals = CType(2, Byte)
        Me.txtperbanco_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_4.CbEsRequerido = False
        Me.txtperbanco_4.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtperbanco_4.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Extendido
        Me.txtperbanco_4.CbUserValues = Nothing
        Me.txtperbanco_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_4.ForeColor = System.Drawing.Color.Black
        Me.txtperbanco_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_4.Location = New System.Drawing.Point(432, 41)
        Me.txtperbanco_4.MaxLength = 2
        Me.txtperbanco_4.Name = "txtperbanco_4"
        Me.txtperbanco_4.Size = New System.Drawing.Size(36, 20)
        Me.txtperbanco_4.TabIndex = 2
        Me.txtperbanco_4.Tag = "4"
        Me.txtperbanco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperbanco_3
        '
        Me.txtperbanco_3.BackColor = System.Drawing.Color.White
        Me.txtperbanco_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_3.CbBuscarEntidad = Nothing
        Me.txtperbanco_3.CbBuscarPosicion = 0
        Me.txtperbanco_3.CbDecimals = CType(2, Byte)
        Me.txtperbanco_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_3.CbEsRequerido = False
        Me.txtperbanco_3.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtperbanco_3.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Extendido
        Me.txtperbanco_3.CbUserValues = Nothing
        Me.txtperbanco_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_3.ForeColor = System.Drawing.Color.Black
        Me.txtperbanco_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_3.Location = New System.Drawing.Point(344, 41)
        Me.txtperbanco_3.MaxLength = 4
        Me.txtperbanco_3.Name = "txtperbanco_3"
        Me.txtperbanco_3.Size = New System.Drawing.Size(68, 20)
        Me.txtperbanco_3.TabIndex = 1
        Me.txtperbanco_3.Tag = "3"
        Me.txtperbanco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(344, 25)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx21.TabIndex = 2134
        Me.LabelEx21.Text = "Sucursal"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(429, 25)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx22.TabIndex = 2133
        Me.LabelEx22.Text = "DC"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(225, 25)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx23.TabIndex = 2132
        Me.LabelEx23.Text = "Entidad"
        '
        'cmbperbanco_6
        '
        Me.cmbperbanco_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperbanco_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperbanco_6.BackColor = System.Drawing.Color.White
        Me.cmbperbanco_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperbanco_6.CbBuscarEntidad = "tipbanco"
        Me.cmbperbanco_6.CbBuscarPosicion = 0
        Me.cmbperbanco_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbperbanco_6.ContextMenuStrip = Me.CMCombo
        Me.cmbperbanco_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperbanco_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperbanco_6.ForeColor = System.Drawing.Color.Black
        Me.cmbperbanco_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperbanco_6.FormattingEnabled = True
        Me.cmbperbanco_6.Location = New System.Drawing.Point(38, 41)
        Me.cmbperbanco_6.Name = "cmbperbanco_6"
        Me.cmbperbanco_6.Size = New System.Drawing.Size(184, 21)
        Me.cmbperbanco_6.TabIndex = 0
        Me.cmbperbanco_6.Tag = "6"
        '
        'chkperbanco_7
        '
        Me.chkperbanco_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkperbanco_7.Location = New System.Drawing.Point(625, 38)
        Me.chkperbanco_7.Name = "chkperbanco_7"
        Me.chkperbanco_7.Size = New System.Drawing.Size(121, 23)
        Me.chkperbanco_7.TabIndex = 4
        Me.chkperbanco_7.Tag = "7"
        Me.chkperbanco_7.Text = "Predeterminado"
        Me.chkperbanco_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(37, 25)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx28.TabIndex = 2131
        Me.LabelEx28.Text = "Nombre Banco"

    End Sub

End Class
