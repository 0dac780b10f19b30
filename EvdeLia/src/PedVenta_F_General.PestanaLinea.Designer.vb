Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        'txtpedventalinea_6
        '
        Me.txtpedventalinea_6.Size = New System.Drawing.Size(82, 20)
        Me.txtpedventalinea_6.TabIndex = 2
        Me.txtpedventalinea_6.Tag = "6"
        Me.txtpedventalinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_9
        '
        Me.txtpedventalinea_9.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_9.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_9.CbBuscarPosicion = 0
        Me.txtpedventalinea_9.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_9.CbEsRequerido = False
        Me.txtpedventalinea_9.CbFormat = CLPTextBox.tbFormats.Numérico
        Me.txtpedventalinea_9.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventalinea_9.CbUserValues = Nothing
        Me.txtpedventalinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_9.Location = New System.Drawing.Point(558, 134)
        Me.txtpedventalinea_9.MaxLength = 50
        Me.txtpedventalinea_9.Name = "txtpedventalinea_9"
        Me.txtpedventalinea_9.Size = New System.Drawing.Size(31, 20)
        Me.txtpedventalinea_9.TabIndex = 74759
        Me.txtpedventalinea_9.Tag = "9"
        Me.txtpedventalinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbpedventalinea_16
        '
        Me.cmbpedventalinea_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventalinea_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventalinea_16.BackColor = System.Drawing.Color.White
        Me.cmbpedventalinea_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventalinea_16.CbBuscarEntidad = "tipestadopedventalinea"
        Me.cmbpedventalinea_16.CbBuscarPosicion = 0
        Me.cmbpedventalinea_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumérico
        Me.cmbpedventalinea_16.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventalinea_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventalinea_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventalinea_16.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventalinea_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventalinea_16.FormattingEnabled = True
        Me.cmbpedventalinea_16.Location = New System.Drawing.Point(91, 8)
        Me.cmbpedventalinea_16.Name = "cmbpedventalinea_16"
        Me.cmbpedventalinea_16.Size = New System.Drawing.Size(168, 21)
        Me.cmbpedventalinea_16.TabIndex = 0
        Me.cmbpedventalinea_16.Tag = "16"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(7, 11)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx15.TabIndex = 74758
        Me.LabelEx15.Text = "Estado Línea"
        '
        'txtpedventalinea_5
        '
        Me.txtpedventalinea_5.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtpedventalinea_5.CbBuscarPosicion = 0
        Me.txtpedventalinea_5.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_5.CbEsRequerido = False
        Me.txtpedventalinea_5.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_5.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventalinea_5.CbUserValues = Nothing
        Me.txtpedventalinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_5.Location = New System.Drawing.Point(126, 59)
        Me.txtpedventalinea_5.Multiline = True
        Me.txtpedventalinea_5.Name = "txtpedventalinea_5"
        Me.txtpedventalinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventalinea_5.Size = New System.Drawing.Size(385, 65)
        Me.txtpedventalinea_5.TabIndex = 10277
        Me.txtpedventalinea_5.Tag = "5"
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(95, 54)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 10285
        Me.BtnBusquedaEspecial.Tag = "Material"
        Me.BtnBusquedaEspecial.Values.Text = My.Resources.Resources.cadena
        '
        'txtpedventalinea_15
        '
        Me.txtpedventalinea_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_15.CbBuscarEntidad = "prelinea"
        Me.txtpedventalinea_15.CbBuscarPosicion = 0
        Me.txtpedventalinea_15.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_15.CbEsRequerido = False
        Me.txtpedventalinea_15.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_15.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_15.CbUserValues = Nothing
        Me.txtpedventalinea_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_15.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_15.Location = New System.Drawing.Point(232, 82)
        Me.txtpedventalinea_15.Name = "txtpedventalinea_15"
        Me.txtpedventalinea_15.ReadOnly = True
        Me.txtpedventalinea_15.Size = New System.Drawing.Size(59, 20)
        Me.txtpedventalinea_15.TabIndex = 10303
        Me.txtpedventalinea_15.Tag = "15"
        '
        'txtpedventalinea_4
        '
        Me.txtpedventalinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_4.CbBuscarEntidad = "CntFacturable"
        Me.txtpedventalinea_4.CbBuscarPosicion = 0
        Me.txtpedventalinea_4.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_4.CbEsRequerido = False
        Me.txtpedventalinea_4.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_4.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_4.CbUserValues = Nothing
        Me.txtpedventalinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_4.Location = New System.Drawing.Point(298, 60)
        Me.txtpedventalinea_4.Name = "txtpedventalinea_4"
        Me.txtpedventalinea_4.ReadOnly = True
        Me.txtpedventalinea_4.Size = New System.Drawing.Size(28, 20)
        Me.txtpedventalinea_4.TabIndex = 10301
        Me.txtpedventalinea_4.Tag = "4"
        '
        'txtpedventalinea_12
        '
        Me.txtpedventalinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_12.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_12.CbBuscarPosicion = 0
        Me.txtpedventalinea_12.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(46)
        Me.txtpedventalinea_12.CbEsRequerido = False
        Me.txtpedventalinea_12.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtpedventalinea_12.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_12.CbUserValues = Nothing
        Me.txtpedventalinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_12.Location = New System.Drawing.Point(279, 83)
        Me.txtpedventalinea_12.MaxLength = 50
        Me.txtpedventalinea_12.Name = "txtpedventalinea_12"
        Me.txtpedventalinea_12.ReadOnly = True
        Me.txtpedventalinea_12.Size = New System.Drawing.Size(95, 20)
        Me.txtpedventalinea_12.TabIndex = 10292
        Me.txtpedventalinea_12.Tag = "12"
        Me.txtpedventalinea_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbpedventalinea_11
        '
        Me.cmbpedventalinea_11.BackColor = System.Drawing.Color.White
        Me.cmbpedventalinea_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventalinea_11.CbBuscarEntidad = "tipiva"
        Me.cmbpedventalinea_11.CbBuscarPosicion = 0
        Me.cmbpedventalinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumérico
        Me.cmbpedventalinea_11.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventalinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventalinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventalinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventalinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventalinea_11.FormattingEnabled = True
        Me.cmbpedventalinea_11.Location = New System.Drawing.Point(325, 85)
        Me.cmbpedventalinea_11.Name = "cmbpedventalinea_11"
        Me.cmbpedventalinea_11.Size = New System.Drawing.Size(64, 21)
        Me.cmbpedventalinea_11.TabIndex = 5
        Me.cmbpedventalinea_11.Tag = "11"
        '
        'LabelEx3
        '
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(300, 102)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx3.TabIndex = 10298
        Me.LabelEx3.Text = "IVA €:"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpedventalinea_10
        '
        Me.txtpedventalinea_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_10.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_10.CbBuscarPosicion = 0
        Me.txtpedventalinea_10.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_10.CbEsRequerido = False
        Me.txtpedventalinea_10.CbFormat = CLPTextBox.tbFormats.Numérico
        Me.txtpedventalinea_10.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_10.CbUserValues = Nothing
        Me.txtpedventalinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_10.Location = New System.Drawing.Point(610, 133)
        Me.txtpedventalinea_10.MaxLength = 50
        Me.txtpedventalinea_10.Name = "txtpedventalinea_10"
        Me.txtpedventalinea_10.ReadOnly = True
        Me.txtpedventalinea_10.Size = New System.Drawing.Size(82, 20)
        Me.txtpedventalinea_10.TabIndex = 10290
        Me.txtpedventalinea_10.Tag = "10"
        Me.txtpedventalinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(523, 158)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10296
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx6
        '
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(523, 138)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx6.TabIndex = 10295
        Me.LabelEx6.Text = "Desc.            %:"
        '
        'LabelEx12
        '
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(523, 114)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx12.TabIndex = 10294
        Me.LabelEx12.Text = "SubTotal:"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(523, 92)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx19.TabIndex = 10300
        Me.LabelEx19.Text = "Precio Unit.:"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx22
        '
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(524, 19)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx22.TabIndex = 10299
        Me.LabelEx22.Text = "Pedida : "
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(7, 102)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(114, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10286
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
        Me.RadioButMaterial.Location = New System.Drawing.Point(7, 81)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 10287
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'BtnBuscarPreLinea
        '
        Me.BtnBuscarPreLinea.Location = New System.Drawing.Point(200, 81)
        Me.BtnBuscarPreLinea.Name = "BtnBuscarPreLinea"
        Me.BtnBuscarPreLinea.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPreLinea.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPreLinea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPreLinea.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.TabIndex = 10285
        Me.BtnBuscarPreLinea.Tag = "prelinea"
        Me.BtnBuscarPreLinea.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(129, 42)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx33.TabIndex = 10284
        Me.LabelEx33.Text = "Descripción Línea"
        '
        'txtpedventalinea_3
        '
        Me.txtpedventalinea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_3.CbBuscarEntidad = "MaterialVenta"
        Me.txtpedventalinea_3.CbBuscarPosicion = 0
        Me.txtpedventalinea_3.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_3.CbEsRequerido = False
        Me.txtpedventalinea_3.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_3.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_3.CbUserValues = Nothing
        Me.txtpedventalinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_3.Location = New System.Drawing.Point(262, 61)
        Me.txtpedventalinea_3.Name = "txtpedventalinea_3"
        Me.txtpedventalinea_3.ReadOnly = True
        Me.txtpedventalinea_3.Size = New System.Drawing.Size(28, 20)
        Me.txtpedventalinea_3.TabIndex = 10283
        Me.txtpedventalinea_3.Tag = "3"
        '
        'txtpedventalinea_14
        '
        Me.txtpedventalinea_14.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_14.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_14.CbBuscarPosicion = 0
        Me.txtpedventalinea_14.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_14.CbEsRequerido = False
        Me.txtpedventalinea_14.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_14.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventalinea_14.CbUserValues = Nothing
        Me.txtpedventalinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_14.Location = New System.Drawing.Point(8, 140)
        Me.txtpedventalinea_14.Multiline = True
        Me.txtpedventalinea_14.Name = "txtpedventalinea_14"
        Me.txtpedventalinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventalinea_14.Size = New System.Drawing.Size(504, 40)
        Me.txtpedventalinea_14.TabIndex = 1
        Me.txtpedventalinea_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(6, 124)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx35.TabIndex = 10282
        Me.LabelEx35.Text = "Observaciones"
        '
        'txtpedventalinea_2
        '
        Me.txtpedventalinea_2.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_2.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_2.CbBuscarPosicion = 0
        Me.txtpedventalinea_2.CbDecimals = CType(0, Byte)
        Me.txtpedventalinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_2.CbEsRequerido = False
        Me.txtpedventalinea_2.CbFormat = CLPTextBox.tbFormats.AutoIncremento
        Me.txtpedventalinea_2.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventalinea_2.CbUserValues = Nothing
        Me.txtpedventalinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_2.Location = New System.Drawing.Point(8, 54)
        Me.txtpedventalinea_2.MaxLength = 50
        Me.txtpedventalinea_2.Name = "txtpedventalinea_2"
        Me.txtpedventalinea_2.Size = New System.Drawing.Size(51, 20)
        Me.txtpedventalinea_2.TabIndex = 0
        Me.txtpedventalinea_2.Tag = "2"
        Me.txtpedventalinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(229, 66)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx36.TabIndex = 10280
        Me.LabelEx36.Text = "Pre. Línea"
        '
        'txtpedventalinea_1
        '
        Me.txtpedventalinea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_1.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_1.CbBuscarPosicion = 0
        Me.txtpedventalinea_1.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_1.CbEsRequerido = False
        Me.txtpedventalinea_1.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_1.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_1.CbUserValues = Nothing
        Me.txtpedventalinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_1.Location = New System.Drawing.Point(232, 61)
        Me.txtpedventalinea_1.Name = "txtpedventalinea_1"
        Me.txtpedventalinea_1.ReadOnly = True
        Me.txtpedventalinea_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_1.TabIndex = 222
        Me.txtpedventalinea_1.Tag = "1"
        '
        'txtpedventalinea_0
        '
        Me.txtpedventalinea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_0.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_0.CbBuscarPosicion = 0
        Me.txtpedventalinea_0.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_0.CbEsRequerido = False
        Me.txtpedventalinea_0.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventalinea_0.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventalinea_0.CbUserValues = Nothing
        Me.txtpedventalinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_0.Location = New System.Drawing.Point(206, 61)
        Me.txtpedventalinea_0.Name = "txtpedventalinea_0"
        Me.txtpedventalinea_0.ReadOnly = True
        Me.txtpedventalinea_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_0.TabIndex = 218
        Me.txtpedventalinea_0.Tag = "0"
        '
        'LabelEx25
        '
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(361, 82)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx25.TabIndex = 74784
        Me.LabelEx25.Text = "u"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx25.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 366)
        Me.ShapeContainer1.TabIndex = 74785
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(5, 78)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(117, 45)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(517, 8)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(191, 74)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(517, 85)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(191, 93)
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_10)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_9)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_8)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_7)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_6)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_5)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_4)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_3)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_2)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_1)
        Me.UiTabPage4.Controls.Add(Me.LabelEx39)
        Me.UiTabPage4.Controls.Add(Me.txtpedventatransporte_0)
        Me.UiTabPage4.Controls.Add(Me.LabelEx40)
        Me.UiTabPage4.Controls.Add(Me.LabelEx41)
        Me.UiTabPage4.Controls.Add(Me.LabelEx42)
        Me.UiTabPage4.Controls.Add(Me.LabelEx43)
        Me.UiTabPage4.Controls.Add(Me.LabelEx44)
        Me.UiTabPage4.Controls.Add(Me.LabelEx45)
        Me.UiTabPage4.Controls.Add(Me.LabelEx46)
        Me.UiTabPage4.Controls.Add(Me.LabelEx47)
        Me.UiTabPage4.Key = "pedventatransporte"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "200"
        Me.UiTabPage4.Text = "Transporte"
        '
        'txtpedventatransporte_10
        '
        Me.txtpedventatransporte_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_10.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_10.CbBuscarPosicion = 0
        Me.txtpedventatransporte_10.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_10.CbEsRequerido = False
        Me.txtpedventatransporte_10.CbFormat = CLPTextBox.tbFormats.Alfanumérico
        Me.txtpedventatransporte_10.CbTipoTexto = CLPTextBox.TipTexto.Numérico_enteros
        Me.txtpedventatransporte_10.CbUserValues = Nothing
        Me.txtpedventatransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_10.ForeColor = System.Drawing.Color.Red
        Me.txtpedventatransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_10.Location = New System.Drawing.Point(583, 122)
        Me.txtpedventatransporte_10.MaxLength = 50
        Me.txtpedventatransporte_10.Name = "txtpedventatransporte_10"
        Me.txtpedventatransporte_10.ReadOnly = True
        Me.txtpedventatransporte_10.Size = New System.Drawing.Size(71, 20)
        Me.txtpedventatransporte_10.TabIndex = 173
        Me.txtpedventatransporte_10.Tag = "10"
        Me.txtpedventatransporte_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventatransporte_9
        '
        Me.txtpedventatransporte_9.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_9.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_9.CbBuscarPosicion = 0
        Me.txtpedventatransporte_9.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_9.CbEsRequerido = False
        Me.txtpedventatransporte_9.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtpedventatransporte_9.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventatransporte_9.CbUserValues = Nothing
        Me.txtpedventatransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_9.Location = New System.Drawing.Point(583, 101)
        Me.txtpedventatransporte_9.MaxLength = 50
        Me.txtpedventatransporte_9.Name = "txtpedventatransporte_9"
        Me.txtpedventatransporte_9.Size = New System.Drawing.Size(71, 20)
        Me.txtpedventatransporte_9.TabIndex = 7
        Me.txtpedventatransporte_9.Tag = "9"
        Me.txtpedventatransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventatransporte_8
        '
        Me.txtpedventatransporte_8.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_8.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_8.CbBuscarPosicion = 0
        Me.txtpedventatransporte_8.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_8.CbEsRequerido = False
        Me.txtpedventatransporte_8.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtpedventatransporte_8.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventatransporte_8.CbUserValues = Nothing
        Me.txtpedventatransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_8.Location = New System.Drawing.Point(583, 80)
        Me.txtpedventatransporte_8.MaxLength = 50
        Me.txtpedventatransporte_8.Name = "txtpedventatransporte_8"
        Me.txtpedventatransporte_8.Size = New System.Drawing.Size(71, 20)
        Me.txtpedventatransporte_8.TabIndex = 6
        Me.txtpedventatransporte_8.Tag = "8"
        Me.txtpedventatransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventatransporte_7
        '
        Me.txtpedventatransporte_7.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_7.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_7.CbBuscarPosicion = 0
        Me.txtpedventatransporte_7.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_7.CbEsRequerido = False
        Me.txtpedventatransporte_7.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtpedventatransporte_7.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventatransporte_7.CbUserValues = Nothing
        Me.txtpedventatransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_7.Location = New System.Drawing.Point(583, 59)
        Me.txtpedventatransporte_7.MaxLength = 50
        Me.txtpedventatransporte_7.Name = "txtpedventatransporte_7"
        Me.txtpedventatransporte_7.Size = New System.Drawing.Size(71, 20)
        Me.txtpedventatransporte_7.TabIndex = 5
        Me.txtpedventatransporte_7.Tag = "7"
        Me.txtpedventatransporte_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventatransporte_6
        '
        Me.txtpedventatransporte_6.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_6.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_6.CbBuscarPosicion = 0
        Me.txtpedventatransporte_6.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_6.CbEsRequerido = False
        Me.txtpedventatransporte_6.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtpedventatransporte_6.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.txtpedventatransporte_6.CbUserValues = Nothing
        Me.txtpedventatransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_6.Location = New System.Drawing.Point(583, 38)
        Me.txtpedventatransporte_6.MaxLength = 50
        Me.txtpedventatransporte_6.Name = "txtpedventatransporte_6"
        Me.txtpedventatransporte_6.Size = New System.Drawing.Size(71, 20)
        Me.txtpedventatransporte_6.TabIndex = 4
        Me.txtpedventatransporte_6.Tag = "6"
        Me.txtpedventatransporte_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
    End Sub
End Class
