Partial Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PetOferta_F_General))
        '
        'txtpetofertalin_16
        '
        Me.txtpetofertalin_16.CbUserValues = Nothing
        Me.txtpetofertalin_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_16.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_16.Location = New System.Drawing.Point(47, 129)
        Me.txtpetofertalin_16.MaxLength = 4
        Me.txtpetofertalin_16.Name = "txtpetofertalin_16"
        Me.txtpetofertalin_16.ReadOnly = True
        Me.txtpetofertalin_16.Size = New System.Drawing.Size(362, 20)
        Me.txtpetofertalin_16.TabIndex = 10256
        Me.txtpetofertalin_16.Tag = "16"
        '
        'BtnBuscarPro2
        '
        Me.BtnBuscarPro2.Location = New System.Drawing.Point(15, 128)
        Me.BtnBuscarPro2.Name = "BtnBuscarPro2"
        Me.BtnBuscarPro2.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPro2.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPro2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro2.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPro2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPro2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPro2.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPro2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPro2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro2.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPro2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro2.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro2.TabIndex = 10
        Me.BtnBuscarPro2.Values.Text = ""
        '
        'txtpetofertalin_12
        '
        Me.txtpetofertalin_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_12.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_12.CbBuscarPosicion = 0
        Me.txtpetofertalin_12.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_12.CbEsRequerido = False
        Me.txtpetofertalin_12.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtpetofertalin_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_12.CbUserValues = Nothing
        Me.txtpetofertalin_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_12.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_12.Location = New System.Drawing.Point(47, 129)
        Me.txtpetofertalin_12.MaxLength = 4
        Me.txtpetofertalin_12.Name = "txtpetofertalin_12"
        Me.txtpetofertalin_12.ReadOnly = True
        Me.txtpetofertalin_12.Size = New System.Drawing.Size(64, 20)
        Me.txtpetofertalin_12.TabIndex = 10255
        Me.txtpetofertalin_12.Tag = "12"
        Me.txtpetofertalin_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_19
        '
        Me.txtpetofertalin_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_19.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_19.CbBuscarPosicion = 0
        Me.txtpetofertalin_19.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_19.CbEsRequerido = False
        Me.txtpetofertalin_19.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_19.CbUserValues = Nothing
        Me.txtpetofertalin_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_19.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_19.Location = New System.Drawing.Point(413, 100)
        Me.txtpetofertalin_19.MaxLength = 4
        Me.txtpetofertalin_19.Name = "txtpetofertalin_19"
        Me.txtpetofertalin_19.ReadOnly = True
        Me.txtpetofertalin_19.Size = New System.Drawing.Size(149, 20)
        Me.txtpetofertalin_19.TabIndex = 10250
        Me.txtpetofertalin_19.Tag = "19"
        Me.txtpetofertalin_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_15
        '
        Me.txtpetofertalin_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_15.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_15.CbBuscarPosicion = 0
        Me.txtpetofertalin_15.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_15.CbEsRequerido = False
        Me.txtpetofertalin_15.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_15.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_15.CbUserValues = Nothing
        Me.txtpetofertalin_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_15.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_15.Location = New System.Drawing.Point(47, 100)
        Me.txtpetofertalin_15.MaxLength = 4
        Me.txtpetofertalin_15.Name = "txtpetofertalin_15"
        Me.txtpetofertalin_15.ReadOnly = True
        Me.txtpetofertalin_15.Size = New System.Drawing.Size(362, 20)
        Me.txtpetofertalin_15.TabIndex = 10249
        Me.txtpetofertalin_15.Tag = "15"
        '
        'BtnBuscarPro1
        '
        Me.BtnBuscarPro1.Location = New System.Drawing.Point(15, 99)
        Me.BtnBuscarPro1.Name = "BtnBuscarPro1"
        Me.BtnBuscarPro1.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPro1.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPro1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro1.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPro1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPro1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPro1.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPro1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPro1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro1.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPro1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPro1.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPro1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPro1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPro1.TabIndex = 6
        Me.BtnBuscarPro1.Values.Text = ""
        '
        'txtpetofertalin_11
        '
        Me.txtpetofertalin_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_11.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_11.CbBuscarPosicion = 0
        Me.txtpetofertalin_11.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_11.CbEsRequerido = False
        Me.txtpetofertalin_11.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtpetofertalin_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_11.CbUserValues = Nothing
        Me.txtpetofertalin_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_11.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_11.Location = New System.Drawing.Point(47, 100)
        Me.txtpetofertalin_11.MaxLength = 4
        Me.txtpetofertalin_11.Name = "txtpetofertalin_11"
        Me.txtpetofertalin_11.ReadOnly = True
        Me.txtpetofertalin_11.Size = New System.Drawing.Size(64, 20)
        Me.txtpetofertalin_11.TabIndex = 10248
        Me.txtpetofertalin_11.Tag = "11"
        Me.txtpetofertalin_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(757, 192)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx38.TabIndex = 10253
        Me.LabelEx38.Text = "€"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(757, 162)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx37.TabIndex = 10252
        Me.LabelEx37.Text = "€"
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(757, 131)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx36.TabIndex = 10251
        Me.LabelEx36.Text = "€"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(757, 107)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx35.TabIndex = 10250
        Me.LabelEx35.Text = "€"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(644, 84)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx17.TabIndex = 10194
        Me.LabelEx17.Text = "Precio Proveedor "
        '
        'txtpetofertalin_6
        '
        Me.txtpetofertalin_6.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_6.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_6.CbBuscarPosicion = 0
        Me.txtpetofertalin_6.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_6.CbEsRequerido = False
        Me.txtpetofertalin_6.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_6.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.txtpetofertalin_6.CbUserValues = Nothing
        Me.txtpetofertalin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_6.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_6.Location = New System.Drawing.Point(136, 21)
        Me.txtpetofertalin_6.Multiline = True
        Me.txtpetofertalin_6.Name = "txtpetofertalin_6"
        Me.txtpetofertalin_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpetofertalin_6.Size = New System.Drawing.Size(432, 55)
        Me.txtpetofertalin_6.TabIndex = 4
        Me.txtpetofertalin_6.Tag = "6"
        '
        'txtpetofertalin_5
        '
        Me.txtpetofertalin_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_5.CbBuscarEntidad = "CntFacturable"
        Me.txtpetofertalin_5.CbBuscarPosicion = 0
        Me.txtpetofertalin_5.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_5.CbEsRequerido = False
        Me.txtpetofertalin_5.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_5.CbUserValues = Nothing
        Me.txtpetofertalin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_5.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_5.Location = New System.Drawing.Point(355, 41)
        Me.txtpetofertalin_5.Name = "txtpetofertalin_5"
        Me.txtpetofertalin_5.ReadOnly = True
        Me.txtpetofertalin_5.Size = New System.Drawing.Size(30, 20)
        Me.txtpetofertalin_5.TabIndex = 4
        Me.txtpetofertalin_5.Tag = "5"
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(17, 55)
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
        Me.RadioButMaterial.Location = New System.Drawing.Point(17, 34)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 1
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(107, 7)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 3
        Me.BtnBusquedaEspecial.Values.Text = ""
        '
        'txtpetofertalin_8
        '
        Me.txtpetofertalin_8.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_8.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_8.CbBuscarPosicion = 0
        Me.txtpetofertalin_8.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_8.CbEsRequerido = False
        Me.txtpetofertalin_8.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtpetofertalin_8.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.txtpetofertalin_8.CbUserValues = Nothing
        Me.txtpetofertalin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_8.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_8.Location = New System.Drawing.Point(645, 129)
        Me.txtpetofertalin_8.MaxLength = 4
        Me.txtpetofertalin_8.Name = "txtpetofertalin_8"
        Me.txtpetofertalin_8.Size = New System.Drawing.Size(106, 20)
        Me.txtpetofertalin_8.TabIndex = 12
        Me.txtpetofertalin_8.Tag = "8"
        Me.txtpetofertalin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_10
        '
        Me.txtpetofertalin_10.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_10.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_10.CbBuscarPosicion = 0
        Me.txtpetofertalin_10.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_10.CbEsRequerido = False
        Me.txtpetofertalin_10.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtpetofertalin_10.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.txtpetofertalin_10.CbUserValues = Nothing
        Me.txtpetofertalin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_10.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_10.Location = New System.Drawing.Point(645, 185)
        Me.txtpetofertalin_10.MaxLength = 4
        Me.txtpetofertalin_10.Name = "txtpetofertalin_10"
        Me.txtpetofertalin_10.Size = New System.Drawing.Size(106, 20)
        Me.txtpetofertalin_10.TabIndex = 20
        Me.txtpetofertalin_10.Tag = "10"
        Me.txtpetofertalin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_9
        '
        Me.txtpetofertalin_9.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_9.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_9.CbBuscarPosicion = 0
        Me.txtpetofertalin_9.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_9.CbEsRequerido = False
        Me.txtpetofertalin_9.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtpetofertalin_9.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.txtpetofertalin_9.CbUserValues = Nothing
        Me.txtpetofertalin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_9.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_9.Location = New System.Drawing.Point(645, 157)
        Me.txtpetofertalin_9.MaxLength = 4
        Me.txtpetofertalin_9.Name = "txtpetofertalin_9"
        Me.txtpetofertalin_9.Size = New System.Drawing.Size(106, 20)
        Me.txtpetofertalin_9.TabIndex = 16
        Me.txtpetofertalin_9.Tag = "9"
        Me.txtpetofertalin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_7
        '
        Me.txtpetofertalin_7.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_7.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_7.CbBuscarPosicion = 0
        Me.txtpetofertalin_7.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_7.CbEsRequerido = False
        Me.txtpetofertalin_7.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtpetofertalin_7.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.txtpetofertalin_7.CbUserValues = Nothing
        Me.txtpetofertalin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_7.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_7.Location = New System.Drawing.Point(645, 100)
        Me.txtpetofertalin_7.MaxLength = 4
        Me.txtpetofertalin_7.Name = "txtpetofertalin_7"
        Me.txtpetofertalin_7.Size = New System.Drawing.Size(106, 20)
        Me.txtpetofertalin_7.TabIndex = 8
        Me.txtpetofertalin_7.Tag = "7"
        Me.txtpetofertalin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertalin_4
        '
        Me.txtpetofertalin_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_4.CbBuscarEntidad = "MaterialVenta"
        Me.txtpetofertalin_4.CbBuscarPosicion = 0
        Me.txtpetofertalin_4.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_4.CbEsRequerido = False
        Me.txtpetofertalin_4.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_4.CbUserValues = Nothing
        Me.txtpetofertalin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_4.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_4.Location = New System.Drawing.Point(356, 35)
        Me.txtpetofertalin_4.Name = "txtpetofertalin_4"
        Me.txtpetofertalin_4.ReadOnly = True
        Me.txtpetofertalin_4.Size = New System.Drawing.Size(30, 20)
        Me.txtpetofertalin_4.TabIndex = 4
        Me.txtpetofertalin_4.Tag = "4"
        '
        'txtpetofertalin_3
        '
        Me.txtpetofertalin_3.BackColor = System.Drawing.Color.White
        Me.txtpetofertalin_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_3.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_3.CbBuscarPosicion = 0
        Me.txtpetofertalin_3.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_3.CbEsRequerido = False
        Me.txtpetofertalin_3.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtpetofertalin_3.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.txtpetofertalin_3.CbUserValues = Nothing
        Me.txtpetofertalin_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_3.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertalin_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_3.Location = New System.Drawing.Point(57, 8)
        Me.txtpetofertalin_3.Name = "txtpetofertalin_3"
        Me.txtpetofertalin_3.Size = New System.Drawing.Size(47, 20)
        Me.txtpetofertalin_3.TabIndex = 0
        Me.txtpetofertalin_3.Tag = "3"
        '
        'txtpetofertalin_2
        '
        Me.txtpetofertalin_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_2.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_2.CbBuscarPosicion = 0
        Me.txtpetofertalin_2.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_2.CbEsRequerido = False
        Me.txtpetofertalin_2.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtpetofertalin_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_2.CbUserValues = Nothing
        Me.txtpetofertalin_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_2.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_2.Location = New System.Drawing.Point(191, 38)
        Me.txtpetofertalin_2.MaxLength = 4
        Me.txtpetofertalin_2.Name = "txtpetofertalin_2"
        Me.txtpetofertalin_2.ReadOnly = True
        Me.txtpetofertalin_2.Size = New System.Drawing.Size(53, 20)
        Me.txtpetofertalin_2.TabIndex = 0
        Me.txtpetofertalin_2.Tag = "2"
        '
        'txtpetofertalin_1
        '
        Me.txtpetofertalin_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_1.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_1.CbBuscarPosicion = 0
        Me.txtpetofertalin_1.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_1.CbEsRequerido = False
        Me.txtpetofertalin_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_1.CbUserValues = Nothing
        Me.txtpetofertalin_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_1.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_1.Location = New System.Drawing.Point(154, 44)
        Me.txtpetofertalin_1.Name = "txtpetofertalin_1"
        Me.txtpetofertalin_1.ReadOnly = True
        Me.txtpetofertalin_1.Size = New System.Drawing.Size(20, 20)
        Me.txtpetofertalin_1.TabIndex = 10202
        Me.txtpetofertalin_1.Tag = "1"
        '
        'txtpetofertalin_0
        '
        Me.txtpetofertalin_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertalin_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertalin_0.CbBuscarEntidad = Nothing
        Me.txtpetofertalin_0.CbBuscarPosicion = 0
        Me.txtpetofertalin_0.CbDecimals = CType(2, Byte)
        Me.txtpetofertalin_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertalin_0.CbEsRequerido = False
        Me.txtpetofertalin_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertalin_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertalin_0.CbUserValues = Nothing
        Me.txtpetofertalin_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertalin_0.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertalin_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertalin_0.Location = New System.Drawing.Point(159, 44)
        Me.txtpetofertalin_0.Name = "txtpetofertalin_0"
        Me.txtpetofertalin_0.ReadOnly = True
        Me.txtpetofertalin_0.Size = New System.Drawing.Size(20, 20)
        Me.txtpetofertalin_0.TabIndex = 10201
        Me.txtpetofertalin_0.Tag = "0"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(12, 10)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx19.TabIndex = 10199
        Me.LabelEx19.Text = "Orden : "
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(134, 5)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(180, 13)
        Me.LabelEx9.TabIndex = 10193
        Me.LabelEx9.Text = "Material / Concepto facturable"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 380)
        Me.ShapeContainer1.TabIndex = 10249
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(16, 33)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(116, 42)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.alventa_1)
        Me.UiTabPage2.Controls.Add(Me.faventa_1)
        Me.UiTabPage2.Controls.Add(Me.pedventa_1)
        Me.UiTabPage2.Controls.Add(Me.txtpetofertaseguimiento_2)
        Me.UiTabPage2.Controls.Add(Me.txtpetofertaseguimiento_1)
        Me.UiTabPage2.Controls.Add(Me.txtpetofertaseguimiento_3)
        Me.UiTabPage2.Controls.Add(Me.txtpetofertaseguimiento_4)
        Me.UiTabPage2.Controls.Add(Me.txtpetofertaseguimiento_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx18)
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.LabelEx25)
        Me.UiTabPage2.Key = "petofertaseguimiento"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 376)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "-1"
        Me.UiTabPage2.Text = "Seguimiento"
        '
        'alventa_1
        '
        Me.alventa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.alventa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.alventa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alventa_1.CbBuscarEntidad = "alventa"
        Me.alventa_1.CbBuscarPosicion = 2
        Me.alventa_1.CbDecimals = CType(2, Byte)
        Me.alventa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.alventa_1.CbEsRequerido = False
        Me.alventa_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.alventa_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.alventa_1.CbUserValues = Nothing
        Me.alventa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.alventa_1.ForeColor = System.Drawing.Color.Red
        Me.alventa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.alventa_1.Location = New System.Drawing.Point(267, 48)
        Me.alventa_1.Multiline = True
        Me.alventa_1.Name = "alventa_1"
        Me.alventa_1.ReadOnly = True
        Me.alventa_1.Size = New System.Drawing.Size(247, 20)
        Me.alventa_1.TabIndex = 10192
        Me.alventa_1.Tag = "7"
        '
        'faventa_1
        '
        Me.faventa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.faventa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.faventa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faventa_1.CbBuscarEntidad = "faventa"
        Me.faventa_1.CbBuscarPosicion = 1
        Me.faventa_1.CbDecimals = CType(2, Byte)
        Me.faventa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.faventa_1.CbEsRequerido = False
        Me.faventa_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.faventa_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.faventa_1.CbUserValues = Nothing
        Me.faventa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.faventa_1.ForeColor = System.Drawing.Color.Red
        Me.faventa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.faventa_1.Location = New System.Drawing.Point(160, 48)
        Me.faventa_1.Name = "faventa_1"
        Me.faventa_1.ReadOnly = True
        Me.faventa_1.Size = New System.Drawing.Size(100, 20)
        Me.faventa_1.TabIndex = 10191
        Me.faventa_1.Tag = "6"
        '
        'pedventa_1
        '
        Me.pedventa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pedventa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pedventa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pedventa_1.CbBuscarEntidad = "pedventa"
        Me.pedventa_1.CbBuscarPosicion = 2
        Me.pedventa_1.CbDecimals = CType(2, Byte)
        Me.pedventa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.pedventa_1.CbEsRequerido = False
        Me.pedventa_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.pedventa_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.pedventa_1.CbUserValues = Nothing
        Me.pedventa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.pedventa_1.ForeColor = System.Drawing.Color.Red
        Me.pedventa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.pedventa_1.Location = New System.Drawing.Point(54, 48)
        Me.pedventa_1.Name = "pedventa_1"
        Me.pedventa_1.ReadOnly = True
        Me.pedventa_1.Size = New System.Drawing.Size(100, 20)
        Me.pedventa_1.TabIndex = 10190
        Me.pedventa_1.Tag = "5"
        '
        'txtpetofertaseguimiento_2
        '
        Me.txtpetofertaseguimiento_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaseguimiento_2.CbBuscarEntidad = "pedventa"
        Me.txtpetofertaseguimiento_2.CbBuscarPosicion = 0
        Me.txtpetofertaseguimiento_2.CbDecimals = CType(2, Byte)
        Me.txtpetofertaseguimiento_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaseguimiento_2.CbEsRequerido = False
        Me.txtpetofertaseguimiento_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertaseguimiento_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertaseguimiento_2.CbUserValues = Nothing
        Me.txtpetofertaseguimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaseguimiento_2.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_2.Location = New System.Drawing.Point(116, 48)
        Me.txtpetofertaseguimiento_2.Name = "txtpetofertaseguimiento_2"
        Me.txtpetofertaseguimiento_2.ReadOnly = True
        Me.txtpetofertaseguimiento_2.Size = New System.Drawing.Size(21, 20)
        Me.txtpetofertaseguimiento_2.TabIndex = 10189
        Me.txtpetofertaseguimiento_2.Tag = "2"
        '
        'txtpetofertaseguimiento_1
        '
        Me.txtpetofertaseguimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaseguimiento_1.CbBuscarEntidad = Nothing
        Me.txtpetofertaseguimiento_1.CbBuscarPosicion = 0
        Me.txtpetofertaseguimiento_1.CbDecimals = CType(2, Byte)
        Me.txtpetofertaseguimiento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaseguimiento_1.CbEsRequerido = False
        Me.txtpetofertaseguimiento_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtpetofertaseguimiento_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpetofertaseguimiento_1.CbUserValues = Nothing
        Me.txtpetofertaseguimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaseguimiento_1.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_1.ForeColorDisabled = System.Drawing.Color.Red

    End Sub

End Class
