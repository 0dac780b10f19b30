Partial Class OrdenTrabajo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdenTrabajo_F_General))
        Me.txtOrdenTrabajoAnexo_4.Location = New System.Drawing.Point(11, 166)
        Me.txtOrdenTrabajoAnexo_4.Multiline = True
        Me.txtOrdenTrabajoAnexo_4.Name = "txtOrdenTrabajoAnexo_4"
        Me.txtOrdenTrabajoAnexo_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoAnexo_4.Size = New System.Drawing.Size(514, 60)
        Me.txtOrdenTrabajoAnexo_4.TabIndex = 4324391
        Me.txtOrdenTrabajoAnexo_4.Tag = "4"
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(8, 152)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx7.TabIndex = 4324392
        Me.LabelEx7.Text = "Observaciones"
        Me.txtOrdenTrabajoAnexo_3.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoAnexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoAnexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoAnexo_3.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoAnexo_3.CbBuscarPosicion = 3
        Me.txtOrdenTrabajoAnexo_3.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoAnexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoAnexo_3.CbEsRequerido = False
        Me.txtOrdenTrabajoAnexo_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtOrdenTrabajoAnexo_3.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtOrdenTrabajoAnexo_3.CbUserValues = Nothing
        Me.txtOrdenTrabajoAnexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoAnexo_3.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoAnexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoAnexo_3.Location = New System.Drawing.Point(11, 89)
        Me.txtOrdenTrabajoAnexo_3.Multiline = True
        Me.txtOrdenTrabajoAnexo_3.Name = "txtOrdenTrabajoAnexo_3"
        Me.txtOrdenTrabajoAnexo_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoAnexo_3.Size = New System.Drawing.Size(514, 63)
        Me.txtOrdenTrabajoAnexo_3.TabIndex = 4324391
        Me.txtOrdenTrabajoAnexo_3.Tag = "3"
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(8, 76)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(136, 13)
        Me.LabelEx6.TabIndex = 4324392
        Me.LabelEx6.Text = "Accesorios entregados"
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(8, 0)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx5.TabIndex = 4324392
        Me.LabelEx5.Text = "Avería"
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6, Me.LineShape5})
        Me.ShapeContainer2.Size = New System.Drawing.Size(797, 257)
        Me.ShapeContainer2.TabIndex = 4324413
        Me.ShapeContainer2.TabStop = False
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 630
        Me.LineShape6.X2 = 630
        Me.LineShape6.Y1 = 31
        Me.LineShape6.Y2 = 193
        Me.LineShape5.BorderWidth = 2
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 536
        Me.LineShape5.X2 = 727
        Me.LineShape5.Y1 = 30
        Me.LineShape5.Y2 = 30
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "Cliente"
        Me.text_8.CbBuscarPosicion = 2
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(140, 55)
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(125, 20)
        Me.text_8.TabIndex = 4324373
        Me.text_8.Tag = "8"
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = "Cliente"
        Me.text_7.CbBuscarPosicion = 2
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(30, 55)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(105, 20)
        Me.text_7.TabIndex = 4324372
        Me.text_7.Tag = "7"
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "Cliente"
        Me.text_5.CbBuscarPosicion = 2
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(203, 18)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(333, 20)
        Me.text_5.TabIndex = 4324374
        Me.text_5.Tag = "5"
        Me.BtnBuscarCliente_AlVenta.Location = New System.Drawing.Point(174, 17)
        Me.BtnBuscarCliente_AlVenta.Name = "BtnBuscarCliente_AlVenta"
        Me.BtnBuscarCliente_AlVenta.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente_AlVenta.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente_AlVenta.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.TabIndex = 4324376
        Me.BtnBuscarCliente_AlVenta.Tag = "Cliente"
        Me.BtnBuscarCliente_AlVenta.Values.Text = ""
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Cliente"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(203, 18)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(29, 20)
        Me.text_3.TabIndex = 4324375
        Me.text_3.Tag = "3"
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(137, 41)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx3.TabIndex = 4324377
        Me.LabelEx3.Text = "Contacto"
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(199, 4)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx2.TabIndex = 4324378
        Me.LabelEx2.Text = "Cliente"
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(157, 93)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx62.TabIndex = 4324380
        Me.LabelEx62.Text = "€"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_9.BackColor = System.Drawing.Color.White
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "Cliente"
        Me.text_9.CbBuscarPosicion = 2
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Black
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(269, 55)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(267, 20)
        Me.text_9.TabIndex = 4324379
        Me.text_9.Tag = "9"
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(267, 41)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(131, 13)
        Me.LabelEx4.TabIndex = 4324380
        Me.LabelEx4.Text = "Preferencias contacto"
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(540, 3)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx44.TabIndex = 4324386
        Me.LabelEx44.Text = "Fecha entrada"
        Me.text_11.BackColor = System.Drawing.Color.White
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 3
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Black
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(29, 91)
        Me.text_11.Multiline = True
        Me.text_11.Name = "text_11"
        Me.text_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_11.Size = New System.Drawing.Size(510, 65)
        Me.text_11.TabIndex = 4324388
        Me.text_11.Tag = "11"
        Me.BtnBuscarMaterial.Location = New System.Drawing.Point(1, 93)
        Me.BtnBuscarMaterial.Name = "BtnBuscarMaterial"
        Me.BtnBuscarMaterial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.TabIndex = 4324387
        Me.BtnBuscarMaterial.Tag = "material"
        Me.BtnBuscarMaterial.Values.Text = ""
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(29, 77)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx33.TabIndex = 4324390
        Me.LabelEx33.Text = "Material"
        Me.text_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = "MaterialVenta"
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Red
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(34, 99)
        Me.text_10.Name = "text_10"
        Me.text_10.ReadOnly = True
        Me.text_10.Size = New System.Drawing.Size(28, 20)
        Me.text_10.TabIndex = 4324389
        Me.text_10.Tag = "10"
        Me.UiTabPage2.Controls.Add(Me.Almacen_1)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_22)
        Me.UiTabPage2.Controls.Add(Me.Almacen_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx31)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarAlmacen)
        Me.UiTabPage2.Controls.Add(Me.LabelEx25)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_21)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_16)
        Me.UiTabPage2.Controls.Add(Me.GroupBox1)
        Me.UiTabPage2.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_14)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.LabelEx23)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx22)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_18)
        Me.UiTabPage2.Controls.Add(Me.lblProveedor)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.Tecnico_1)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_15)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarTecnico)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_8)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx13)
        Me.UiTabPage2.Controls.Add(Me.Proveedor_1)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_17)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarProveedor)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_12)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_10)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_13)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_9)
        Me.UiTabPage2.Controls.Add(Me.LabelEx49)
        Me.UiTabPage2.Controls.Add(Me.LabelEx50)
        Me.UiTabPage2.Controls.Add(Me.LabelEx51)
        Me.UiTabPage2.Controls.Add(Me.LabelEx54)
        Me.UiTabPage2.Controls.Add(Me.LabelEx19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx20)
        Me.UiTabPage2.Controls.Add(Me.LabelEx30)
        Me.UiTabPage2.Controls.Add(Me.LabelEx12)
        Me.UiTabPage2.Controls.Add(Me.LabelEx11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx10)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_4)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_3)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_2)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_1)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_0)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx21)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_6)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_5)
        Me.UiTabPage2.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage2.Controls.Add(Me.txtOrdenTrabajoLin_20)
        Me.UiTabPage2.Key = "OrdenTrabajoLin"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 257)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "145"
        Me.UiTabPage2.Text = "Lineas"
        Me.Almacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_1.CbBuscarEntidad = "Almacen"
        Me.Almacen_1.CbBuscarPosicion = 1
        Me.Almacen_1.CbDecimals = CType(2, Byte)
        Me.Almacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_1.CbEsRequerido = False
        Me.Almacen_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.Almacen_1.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.Almacen_1.CbUserValues = Nothing
        Me.Almacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_1.ForeColor = System.Drawing.Color.Red
        Me.Almacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_1.Location = New System.Drawing.Point(32, 199)
        Me.Almacen_1.Name = "Almacen_1"
        Me.Almacen_1.ReadOnly = True
        Me.Almacen_1.Size = New System.Drawing.Size(93, 20)
        Me.Almacen_1.TabIndex = 4324424
        Me.Almacen_1.Tag = "25"
        Me.txtOrdenTrabajoLin_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_22.CbBuscarEntidad = "Almacen"
        Me.txtOrdenTrabajoLin_22.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_22.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_22.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_22.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtOrdenTrabajoLin_22.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtOrdenTrabajoLin_22.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_22.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_22.Location = New System.Drawing.Point(32, 199)
        Me.txtOrdenTrabajoLin_22.Name = "txtOrdenTrabajoLin_22"
        Me.txtOrdenTrabajoLin_22.ReadOnly = True
        Me.txtOrdenTrabajoLin_22.Size = New System.Drawing.Size(31, 20)
        Me.txtOrdenTrabajoLin_22.TabIndex = 4324428
        Me.txtOrdenTrabajoLin_22.Tag = "22"
        Me.Almacen_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_2.CbBuscarEntidad = "Almacen"
        Me.Almacen_2.CbBuscarPosicion = 2
        Me.Almacen_2.CbDecimals = CType(2, Byte)
        Me.Almacen_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_2.CbEsRequerido = False
        Me.Almacen_2.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.Almacen_2.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.Almacen_2.CbUserValues = Nothing
        Me.Almacen_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_2.ForeColor = System.Drawing.Color.Red
        Me.Almacen_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_2.Location = New System.Drawing.Point(128, 199)
        Me.Almacen_2.Name = "Almacen_2"
        Me.Almacen_2.ReadOnly = True
        Me.Almacen_2.Size = New System.Drawing.Size(215, 20)
        Me.Almacen_2.TabIndex = 4324427
        Me.Almacen_2.Tag = "26"
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(36, 184)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx31.TabIndex = 4324425
        Me.LabelEx31.Text = "Almacén"
        Me.BtnBuscarAlmacen.Location = New System.Drawing.Point(3, 197)
        Me.BtnBuscarAlmacen.Name = "BtnBuscarAlmacen"
        Me.BtnBuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.TabIndex = 10
        Me.BtnBuscarAlmacen.Tag = "almacen"
        Me.BtnBuscarAlmacen.Values.Text = ""
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(10, 4)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx25.TabIndex = 4324422
        Me.LabelEx25.Text = "Orden"
        Me.txtOrdenTrabajoLin_21.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoLin_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_21.CbBuscarEntidad = "Cliente"
        Me.txtOrdenTrabajoLin_21.CbBuscarPosicion = 2
        Me.txtOrdenTrabajoLin_21.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_21.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_21.CbFormat = CLPTextBox.tbFormats.Numero_Entero
        Me.txtOrdenTrabajoLin_21.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtOrdenTrabajoLin_21.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_21.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoLin_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_21.Location = New System.Drawing.Point(11, 18)
        Me.txtOrdenTrabajoLin_21.Name = "txtOrdenTrabajoLin_21"
        Me.txtOrdenTrabajoLin_21.Size = New System.Drawing.Size(38, 20)
        Me.txtOrdenTrabajoLin_21.TabIndex = 4324421
        Me.txtOrdenTrabajoLin_21.Tag = "21"
        Me.txtOrdenTrabajoLin_16.BackColor = System.Drawing.Color.Transparent
        Me.txtOrdenTrabajoLin_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_16.Location = New System.Drawing.Point(241, 56)
        Me.txtOrdenTrabajoLin_16.Name = "txtOrdenTrabajoLin_16"
        Me.txtOrdenTrabajoLin_16.Size = New System.Drawing.Size(71, 25)
        Me.txtOrdenTrabajoLin_16.TabIndex = 4324418
        Me.txtOrdenTrabajoLin_16.Tag = "16"
        Me.txtOrdenTrabajoLin_16.Text = "Solución Externa"
        Me.txtOrdenTrabajoLin_16.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbConcepto)
        Me.GroupBox1.Controls.Add(Me.rbMaterial)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 113)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(115, 51)
        Me.GroupBox1.TabIndex = 4324409
        Me.GroupBox1.TabStop = False
        Me.rbConcepto.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbConcepto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rbConcepto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConcepto.Location = New System.Drawing.Point(-2, 30)
        Me.rbConcepto.Name = "rbConcepto"
        Me.rbConcepto.Size = New System.Drawing.Size(114, 19)
        Me.rbConcepto.TabIndex = 10256
        Me.rbConcepto.Text = "Conceptos Fact."
        Me.rbConcepto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbConcepto.UseVisualStyleBackColor = True
        Me.rbMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbMaterial.Checked = True
        Me.rbMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rbMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMaterial.Location = New System.Drawing.Point(-2, 9)
        Me.rbMaterial.Name = "rbMaterial"
        Me.rbMaterial.Size = New System.Drawing.Size(114, 19)
        Me.rbMaterial.TabIndex = 10255
        Me.rbMaterial.TabStop = True
        Me.rbMaterial.Text = "Materiales"
        Me.rbMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbMaterial.UseVisualStyleBackColor = True
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(93, 92)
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
        Me.BtnBusquedaEspecial.TabIndex = 5
        Me.BtnBusquedaEspecial.Tag = "material"
        Me.BtnBusquedaEspecial.Values.Text = ""
        Me.txtOrdenTrabajoLin_14.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoLin_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_14.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_14.CbBuscarPosicion = 3
        Me.txtOrdenTrabajoLin_14.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_14.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_14.CbFormat = CLPTextBox.tbFormats.Numero_Entero
        Me.txtOrdenTrabajoLin_14.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtOrdenTrabajoLin_14.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_14.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoLin_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_14.Location = New System.Drawing.Point(291, 18)
        Me.txtOrdenTrabajoLin_14.Name = "txtOrdenTrabajoLin_14"
        Me.txtOrdenTrabajoLin_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoLin_14.Size = New System.Drawing.Size(46, 20)
        Me.txtOrdenTrabajoLin_14.TabIndex = 3
        Me.txtOrdenTrabajoLin_14.Tag = "14"
        Me.txtOrdenTrabajoLin_7.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoLin_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_7.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_7.CbBuscarPosicion = 3
        Me.txtOrdenTrabajoLin_7.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_7.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_7.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtOrdenTrabajoLin_7.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtOrdenTrabajoLin_7.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    End Sub


End Class
