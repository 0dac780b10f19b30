Partial Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaCompra_F_General))
        '
        'txtfacompralin_18
        '
        Me.txtfacompralin_18.Location = New System.Drawing.Point(9, 169)
        Me.txtfacompralin_18.MaxLength = 50
        Me.txtfacompralin_18.Name = "txtfacompralin_18"
        Me.txtfacompralin_18.ReadOnly = True
        Me.txtfacompralin_18.Size = New System.Drawing.Size(386, 20)
        Me.txtfacompralin_18.TabIndex = 74775
        Me.txtfacompralin_18.Tag = "18"
        '
        'txtfacompralin_5
        '
        Me.txtfacompralin_5.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_5.CbBuscarEntidad = Nothing
        Me.txtfacompralin_5.CbBuscarPosicion = 3
        Me.txtfacompralin_5.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_5.CbEsRequerido = False
        Me.txtfacompralin_5.CbFormat = CLPTextBox.tbFormats.Value
        Me.txtfacompralin_5.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtfacompralin_5.CbUserValues = Nothing
        Me.txtfacompralin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_5.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_5.Location = New System.Drawing.Point(128, 22)
        Me.txtfacompralin_5.Multiline = True
        Me.txtfacompralin_5.Name = "txtfacompralin_5"
        Me.txtfacompralin_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtfacompralin_5.Size = New System.Drawing.Size(385, 67)
        Me.txtfacompralin_5.TabIndex = 4
        Me.txtfacompralin_5.Tag = "5"
        '
        'txtfacompralin_7
        '
        Me.txtfacompralin_7.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_7.CbBuscarEntidad = Nothing
        Me.txtfacompralin_7.CbBuscarPosicion = 0
        Me.txtfacompralin_7.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_7.CbEsRequerido = False
        Me.txtfacompralin_7.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfacompralin_7.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtfacompralin_7.CbUserValues = Nothing
        Me.txtfacompralin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_7.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_7.Location = New System.Drawing.Point(607, 76)
        Me.txtfacompralin_7.MaxLength = 50
        Me.txtfacompralin_7.Name = "txtfacompralin_7"
        Me.txtfacompralin_7.Size = New System.Drawing.Size(81, 20)
        Me.txtfacompralin_7.TabIndex = 8
        Me.txtfacompralin_7.Tag = "7"
        Me.txtfacompralin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompralin_13
        '
        Me.txtfacompralin_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_13.CbBuscarEntidad = Nothing
        Me.txtfacompralin_13.CbBuscarPosicion = 0
        Me.txtfacompralin_13.CbDecimals = CType(4, Byte)
        Me.txtfacompralin_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_13.CbEsRequerido = False
        Me.txtfacompralin_13.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtfacompralin_13.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_13.CbUserValues = Nothing
        Me.txtfacompralin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_13.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_13.Location = New System.Drawing.Point(595, 167)
        Me.txtfacompralin_13.MaxLength = 50
        Me.txtfacompralin_13.Name = "txtfacompralin_13"
        Me.txtfacompralin_13.ReadOnly = True
        Me.txtfacompralin_13.Size = New System.Drawing.Size(93, 20)
        Me.txtfacompralin_13.TabIndex = 74756
        Me.txtfacompralin_13.Tag = "13"
        Me.txtfacompralin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompralin_8
        '
        Me.txtfacompralin_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_8.CbBuscarEntidad = Nothing
        Me.txtfacompralin_8.CbBuscarPosicion = 0
        Me.txtfacompralin_8.CbDecimals = CType(4, Byte)
        Me.txtfacompralin_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_8.CbEsRequerido = False
        Me.txtfacompralin_8.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtfacompralin_8.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_8.CbUserValues = Nothing
        Me.txtfacompralin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_8.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_8.Location = New System.Drawing.Point(607, 100)
        Me.txtfacompralin_8.MaxLength = 50
        Me.txtfacompralin_8.Name = "txtfacompralin_8"
        Me.txtfacompralin_8.ReadOnly = True
        Me.txtfacompralin_8.Size = New System.Drawing.Size(81, 20)
        Me.txtfacompralin_8.TabIndex = 74755
        Me.txtfacompralin_8.Tag = "8"
        Me.txtfacompralin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompralin_6
        '
        Me.txtfacompralin_6.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_6.CbBuscarEntidad = Nothing
        Me.txtfacompralin_6.CbBuscarPosicion = 0
        Me.txtfacompralin_6.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_6.CbEsRequerido = False
        Me.txtfacompralin_6.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtfacompralin_6.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtfacompralin_6.CbUserValues = Nothing
        Me.txtfacompralin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_6.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_6.Location = New System.Drawing.Point(607, 53)
        Me.txtfacompralin_6.MaxLength = 50
        Me.txtfacompralin_6.Name = "txtfacompralin_6"
        Me.txtfacompralin_6.Size = New System.Drawing.Size(81, 20)
        Me.txtfacompralin_6.TabIndex = 6
        Me.txtfacompralin_6.Tag = "6"
        Me.txtfacompralin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompralin_10
        '
        Me.txtfacompralin_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_10.CbBuscarEntidad = Nothing
        Me.txtfacompralin_10.CbBuscarPosicion = 0
        Me.txtfacompralin_10.CbDecimals = CType(4, Byte)
        Me.txtfacompralin_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_10.CbEsRequerido = False
        Me.txtfacompralin_10.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtfacompralin_10.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_10.CbUserValues = Nothing
        Me.txtfacompralin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_10.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_10.Location = New System.Drawing.Point(606, 122)
        Me.txtfacompralin_10.MaxLength = 50
        Me.txtfacompralin_10.Name = "txtfacompralin_10"
        Me.txtfacompralin_10.ReadOnly = True
        Me.txtfacompralin_10.Size = New System.Drawing.Size(82, 20)
        Me.txtfacompralin_10.TabIndex = 10303
        Me.txtfacompralin_10.Tag = "10"
        Me.txtfacompralin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfacompralin_9
        '
        Me.txtfacompralin_9.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_9.CbBuscarEntidad = Nothing
        Me.txtfacompralin_9.CbBuscarPosicion = 0
        Me.txtfacompralin_9.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_9.CbEsRequerido = False
        Me.txtfacompralin_9.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtfacompralin_9.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtfacompralin_9.CbUserValues = Nothing
        Me.txtfacompralin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_9.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_9.Location = New System.Drawing.Point(555, 121)
        Me.txtfacompralin_9.MaxLength = 50
        Me.txtfacompralin_9.Name = "txtfacompralin_9"
        Me.txtfacompralin_9.Size = New System.Drawing.Size(31, 20)
        Me.txtfacompralin_9.TabIndex = 9
        Me.txtfacompralin_9.Tag = "9"
        Me.txtfacompralin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(212, 77)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx22.TabIndex = 74752
        Me.LabelEx22.Text = "Estado Línea"
        '
        'cmbfacompralin_16
        '
        Me.cmbfacompralin_16.BackColor = System.Drawing.Color.White
        Me.cmbfacompralin_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfacompralin_16.CbBuscarEntidad = "tipestadofacompralin"
        Me.cmbfacompralin_16.CbBuscarPosicion = 0
        Me.cmbfacompralin_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.AlfaNumerico
        Me.cmbfacompralin_16.ContextMenuStrip = Me.CMCombo
        Me.cmbfacompralin_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfacompralin_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfacompralin_16.ForeColor = System.Drawing.Color.Black
        Me.cmbfacompralin_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfacompralin_16.FormattingEnabled = True
        Me.cmbfacompralin_16.Location = New System.Drawing.Point(276, 63)
        Me.cmbfacompralin_16.Name = "cmbfacompralin_16"
        Me.cmbfacompralin_16.Size = New System.Drawing.Size(168, 21)
        Me.cmbfacompralin_16.TabIndex = 74753
        Me.cmbfacompralin_16.Tag = "16"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(222, 63)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx17.TabIndex = 10280
        Me.LabelEx17.Text = "Alb. Compra"
        '
        'BtnBuscarAlCompra
        '
        Me.BtnBuscarAlCompra.Location = New System.Drawing.Point(180, 51)
        Me.BtnBuscarAlCompra.Name = "BtnBuscarAlCompra"
        Me.BtnBuscarAlCompra.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlCompra.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarAlCompra.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarAlCompra.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarAlCompra.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlCompra.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlCompra.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarAlCompra.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlCompra.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlCompra.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarAlCompra.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlCompra.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlCompra.TabIndex = 10285
        Me.BtnBuscarAlCompra.Tag = "alcompralin"
        '
        'txtfacompralin_15
        '
        Me.txtfacompralin_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_15.CbBuscarEntidad = "alcompralin"
        Me.txtfacompralin_15.CbBuscarPosicion = 0
        Me.txtfacompralin_15.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_15.CbEsRequerido = False
        Me.txtfacompralin_15.CbFormat = CLPTextBox.tbFormats.Value
        Me.txtfacompralin_15.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_15.CbUserValues = Nothing
        Me.txtfacompralin_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_15.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_15.Location = New System.Drawing.Point(218, 70)
        Me.txtfacompralin_15.Name = "txtfacompralin_15"
        Me.txtfacompralin_15.ReadOnly = True
        Me.txtfacompralin_15.Size = New System.Drawing.Size(72, 20)
        Me.txtfacompralin_15.TabIndex = 10301
        Me.txtfacompralin_15.Tag = "15"
        '
        'txtfacompralin_4
        '
        Me.txtfacompralin_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_4.CbBuscarEntidad = "CntFacturable"
        Me.txtfacompralin_4.CbBuscarPosicion = 0
        Me.txtfacompralin_4.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_4.CbEsRequerido = False
        Me.txtfacompralin_4.CbFormat = CLPTextBox.tbFormats.Value
        Me.txtfacompralin_4.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_4.CbUserValues = Nothing
        Me.txtfacompralin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_4.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_4.Location = New System.Drawing.Point(276, 57)
        Me.txtfacompralin_4.Name = "txtfacompralin_4"
        Me.txtfacompralin_4.ReadOnly = True
        Me.txtfacompralin_4.Size = New System.Drawing.Size(28, 20)
        Me.txtfacompralin_4.TabIndex = 10299
        Me.txtfacompralin_4.Tag = "4"
        '
        'txtfacompralin_12
        '
        Me.txtfacompralin_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_12.CbBuscarEntidad = Nothing
        Me.txtfacompralin_12.CbBuscarPosicion = 0
        Me.txtfacompralin_12.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_12.CbEsRequerido = False
        Me.txtfacompralin_12.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtfacompralin_12.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_12.CbUserValues = Nothing
        Me.txtfacompralin_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_12.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_12.Location = New System.Drawing.Point(606, 144)
        Me.txtfacompralin_12.MaxLength = 5
        Me.txtfacompralin_12.Name = "txtfacompralin_12"
        Me.txtfacompralin_12.ReadOnly = True
        Me.txtfacompralin_12.Size = New System.Drawing.Size(82, 20)
        Me.txtfacompralin_12.TabIndex = 10290
        Me.txtfacompralin_12.Tag = "12"
        Me.txtfacompralin_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx14
        '
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(520, 57)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx14.TabIndex = 10297
        Me.LabelEx14.Text = "C.P.C.:"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(520, 82)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10298
        Me.LabelEx15.Text = "Precio Unit.:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx20
        '
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(520, 104)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx20.TabIndex = 10292
        Me.LabelEx20.Text = "SubTotal:"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx21
        '
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(520, 127)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx21.TabIndex = 10293
        Me.LabelEx21.Text = "Desc.            %:"
        '
        'LabelEx30
        '
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(520, 171)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx30.TabIndex = 10294
        Me.LabelEx30.Text = "Total Línea"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(10, 67)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(114, 19)
        Me.RadioButConceptosFacturables.TabIndex = 2
        Me.RadioButConceptosFacturables.Text = "Conceptos Fact."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = True
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(10, 46)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 1
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(131, 7)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx33.TabIndex = 10284
        Me.LabelEx33.Text = "Descripción Línea"
        '
        'txtfacompralin_3
        '
        Me.txtfacompralin_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_3.CbBuscarEntidad = "MaterialCompra"
        Me.txtfacompralin_3.CbBuscarPosicion = 0
        Me.txtfacompralin_3.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_3.CbEsRequerido = False
        Me.txtfacompralin_3.CbFormat = CLPTextBox.tbFormats.Value
        Me.txtfacompralin_3.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_3.CbUserValues = Nothing
        Me.txtfacompralin_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_3.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_3.Location = New System.Drawing.Point(252, 62)
        Me.txtfacompralin_3.Name = "txtfacompralin_3"
        Me.txtfacompralin_3.ReadOnly = True
        Me.txtfacompralin_3.Size = New System.Drawing.Size(28, 20)
        Me.txtfacompralin_3.TabIndex = 10283
        Me.txtfacompralin_3.Tag = "3"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(12, 93)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx34.TabIndex = 10282
        Me.LabelEx34.Text = "Observaciones"
        '
        'txtfacompralin_2
        '
        Me.txtfacompralin_2.BackColor = System.Drawing.Color.White
        Me.txtfacompralin_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_2.CbBuscarEntidad = Nothing
        Me.txtfacompralin_2.CbBuscarPosicion = 0
        Me.txtfacompralin_2.CbDecimals = CType(0, Byte)
        Me.txtfacompralin_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_2.CbEsRequerido = False
        Me.txtfacompralin_2.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtfacompralin_2.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtfacompralin_2.CbUserValues = Nothing
        Me.txtfacompralin_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_2.ForeColor = System.Drawing.Color.Black
        Me.txtfacompralin_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_2.Location = New System.Drawing.Point(9, 24)
        Me.txtfacompralin_2.MaxLength = 50
        Me.txtfacompralin_2.Name = "txtfacompralin_2"
        Me.txtfacompralin_2.Size = New System.Drawing.Size(51, 20)
        Me.txtfacompralin_2.TabIndex = 0
        Me.txtfacompralin_2.Tag = "2"
        Me.txtfacompralin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(12, 9)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx36.TabIndex = 10280
        Me.LabelEx36.Text = "Orden"
        '
        'txtfacompralin_1
        '
        Me.txtfacompralin_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_1.CbBuscarEntidad = Nothing
        Me.txtfacompralin_1.CbBuscarPosicion = 0
        Me.txtfacompralin_1.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_1.CbEsRequerido = False
        Me.txtfacompralin_1.CbFormat = CLPTextBox.tbFormats.Value
        Me.txtfacompralin_1.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_1.CbUserValues = Nothing
        Me.txtfacompralin_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_1.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_1.Location = New System.Drawing.Point(225, 60)
        Me.txtfacompralin_1.Name = "txtfacompralin_1"
        Me.txtfacompralin_1.ReadOnly = True
        Me.txtfacompralin_1.Size = New System.Drawing.Size(24, 20)
        Me.txtfacompralin_1.TabIndex = 10281
        Me.txtfacompralin_1.Tag = "1"
        '
        'txtfacompralin_0
        '
        Me.txtfacompralin_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfacompralin_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacompralin_0.CbBuscarEntidad = Nothing
        Me.txtfacompralin_0.CbBuscarPosicion = 0
        Me.txtfacompralin_0.CbDecimals = CType(2, Byte)
        Me.txtfacompralin_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfacompralin_0.CbEsRequerido = False
        Me.txtfacompralin_0.CbFormat = CLPTextBox.tbFormats.Value
        Me.txtfacompralin_0.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtfacompralin_0.CbUserValues = Nothing
        Me.txtfacompralin_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfacompralin_0.ForeColor = System.Drawing.Color.Red
        Me.txtfacompralin_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfacompralin_0.Location = New System.Drawing.Point(213, 51)
        Me.txtfacompralin_0.Name = "txtfacompralin_0"
        Me.txtfacompralin_0.ReadOnly = True
        Me.txtfacompralin_0.Size = New System.Drawing.Size(24, 20)
        Me.txtfacompralin_0.TabIndex = 10279
        Me.txtfacompralin_0.Tag = "0"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape3})
        Me.ShapeContainer2.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer2.TabIndex = 74779
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(518, 22)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(193, 168)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(9, 45)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(116, 43)
        '
        'GBFactor
        '
        Me.GBFactor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBFactor.Controls.Add(Me.LabelEx90)
        Me.GBFactor.Controls.Add(Me.LabelEx89)
        Me.GBFactor.Controls.Add(Me.LabelEx87)
        Me.GBFactor.Controls.Add(Me.LabelEx86)
        Me.GBFactor.Controls.Add(Me.LabelEx85)
        Me.GBFactor.Controls.Add(Me.LabelEx84)
        Me.GBFactor.Controls.Add(Me.FactorB_2)
        Me.GBFactor.Controls.Add(Me.FactorA_2)
        Me.GBFactor.Controls.Add(Me.FactorB_1)
        Me.GBFactor.Controls.Add(Me.FactorA_1)
        Me.GBFactor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFactor.Location = New System.Drawing.Point(519, 76)
        Me.GBFactor.Name = "GBFactor"
        Me.GBFactor.Size = New System.Drawing.Size(192, 114)
        Me.GBFactor.TabIndex = 4324364
        Me.GBFactor.TabStop = False
        Me.GBFactor.Text = "Factor"
        Me.GBFactor.Visible = False
        '
        'LabelEx90
        '
        Me.LabelEx90.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx90.Location = New System.Drawing.Point(157, 63)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx90.TabIndex = 4324345
        Me.LabelEx90.Text = "U"
        Me.LabelEx90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx90.Visible = False
        '
        'LabelEx89
        '
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(45, 36)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx89.TabIndex = 4324344
        Me.LabelEx89.Text = "U"
        Me.LabelEx89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx89.Visible = False
        '
        'LabelEx87
        '
        Me.LabelEx87.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx87.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx87.Location = New System.Drawing.Point(45, 63)
        Me.LabelEx87.Name = "LabelEx87"
        Me.LabelEx87.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx87.TabIndex = 4324343
        Me.LabelEx87.Text = "U"
        Me.LabelEx87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx87.Visible = False
        '
        'LabelEx86
        '
        Me.LabelEx86.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx86.Location = New System.Drawing.Point(157, 36)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx86.TabIndex = 4324342
        Me.LabelEx86.Text = "U"
        Me.LabelEx86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx86.Visible = False
        '
        'LabelEx85
        '
        Me.LabelEx85.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx85.Location = New System.Drawing.Point(77, 20)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx85.TabIndex = 4324341
        Me.LabelEx85.Text = "C.V."
        Me.LabelEx85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx84
        '
        Me.LabelEx84.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx84.Location = New System.Drawing.Point(12, 20)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx84.TabIndex = 4324340
        Me.LabelEx84.Text = "C. I."
        Me.LabelEx84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FactorB_2
        '
        Me.FactorB_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorB_2.CbBuscarEntidad = Nothing
        Me.FactorB_2.CbBuscarPosicion = 0
        Me.FactorB_2.CbDecimals = CType(2, Byte)
        Me.FactorB_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorB_2.CbEsRequerido = False
        Me.FactorB_2.CbFormat = CLPTextBox.tbFormats.Percent
        Me.FactorB_2.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.FactorB_2.CbUserValues = Nothing
        Me.FactorB_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorB_2.ForeColor = System.Drawing.Color.Red
        Me.FactorB_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorB_2.Location = New System.Drawing.Point(77, 59)
        Me.FactorB_2.MaxLength = 50
        Me.FactorB_2.Name = "FactorB_2"
        Me.FactorB_2.ReadOnly = True
        Me.FactorB_2.Size = New System.Drawing.Size(79, 20)
        Me.FactorB_2.TabIndex = 4324339
        Me.FactorB_2.Tag = "21"
        Me.FactorB_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorA_2
        '
        Me.FactorA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorA_2.CbBuscarEntidad = Nothing
        Me.FactorA_2.CbBuscarPosicion = 0
        Me.FactorA_2.CbDecimals = CType(2, Byte)
        Me.FactorA_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorA_2.CbEsRequerido = False
        Me.FactorA_2.CbFormat = CLPTextBox.tbFormats.Percent
        Me.FactorA_2.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.FactorA_2.CbUserValues = Nothing
        Me.FactorA_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorA_2.ForeColor = System.Drawing.Color.Red
        Me.FactorA_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorA_2.Location = New System.Drawing.Point(11, 59)
        Me.FactorA_2.MaxLength = 50
        Me.FactorA_2.Name = "FactorA_2"
        Me.FactorA_2.ReadOnly = True
        Me.FactorA_2.Size = New System.Drawing.Size(31, 20)
        Me.FactorA_2.TabIndex = 4324338
        Me.FactorA_2.Tag = "21"
        Me.FactorA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorB_1
        '
        Me.FactorB_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorB_1.CbBuscarEntidad = Nothing
        Me.FactorB_1.CbBuscarPosicion = 0
        Me.FactorB_1.CbDecimals = CType(2, Byte)
        Me.FactorB_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorB_1.CbEsRequerido = False
        Me.FactorB_1.CbFormat = CLPTextBox.tbFormats.Percent
        Me.FactorB_1.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.FactorB_1.CbUserValues = Nothing
        Me.FactorB_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorB_1.ForeColor = System.Drawing.Color.Red
        Me.FactorB_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorB_1.Location = New System.Drawing.Point(77, 34)
        Me.FactorB_1.MaxLength = 50
        Me.FactorB_1.Name = "FactorB_1"
        Me.FactorB_1.ReadOnly = True
        Me.FactorB_1.Size = New System.Drawing.Size(79, 20)
        Me.FactorB_1.TabIndex = 4324337
        Me.FactorB_1.Tag = "21"
        Me.FactorB_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorA_1
        '
        Me.FactorA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorA_1.CbBuscarEntidad = Nothing
        Me.FactorA_1.CbBuscarPosicion = 0
        Me.FactorA_1.CbDecimals = CType(2, Byte)
        Me.FactorA_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorA_1.CbEsRequerido = False
        Me.FactorA_1.CbFormat = CLPTextBox.tbFormats.Percent
        Me.FactorA_1.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.FactorA_1.CbUserValues = Nothing
        Me.FactorA_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorA_1.ForeColor = System.Drawing.Color.Red
        Me.FactorA_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorA_1.Location = New System.Drawing.Point(11, 34)
        Me.FactorA_1.MaxLength = 50
        Me.FactorA_1.Name = "FactorA_1"
        Me.FactorA_1.ReadOnly = True
        Me.FactorA_1.Size = New System.Drawing.Size(31, 20)
        Me.FactorA_1.TabIndex = 4324336
        Me.FactorA_1.Tag = "21"
        Me.FactorA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_10)
        Me.UiTabPage3.Controls.Add(Me.txtfacompratransporte_9)

    End Sub

End Class
