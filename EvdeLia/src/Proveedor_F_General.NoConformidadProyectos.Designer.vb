Partial Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Proveedor_F_General))
        Me.RectangleShape1.Size = New System.Drawing.Size(291, 285)
        Me.BtnBuscarcritevalprov.Location = New System.Drawing.Point(11, 69)
        Me.BtnBuscarcritevalprov.Name = "BtnBuscarcritevalprov"
        Me.BtnBuscarcritevalprov.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarcritevalprov.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarcritevalprov.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarcritevalprov.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarcritevalprov.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarcritevalprov.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarcritevalprov.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarcritevalprov.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarcritevalprov.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarcritevalprov.TabIndex = 10193
        Me.BtnBuscarcritevalprov.Tag = "critevalrelacionado"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarcritevalprov, "Buscar Evaluación Proveedor")
        Me.BtnBuscarcritevalprov.Values.Text = My.Resources.Resources.cadena
        Me.BtnBuscarcritevalprov.Visible = False
        '
        'UiTabPage7
        '
        Me.UiTabPage7.Key = "profacturarecibida"
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage7.TabIndex = 12
        Me.UiTabPage7.Tag = "-1"
        Me.UiTabPage7.Text = "Facturas Recibidas"
        '
        'UiTabPage8
        '
        Me.UiTabPage8.Key = "progestionpago"
        Me.UiTabPage8.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage8.Name = "UiTabPage8"
        Me.UiTabPage8.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage8.TabIndex = 13
        Me.UiTabPage8.Tag = "-1"
        Me.UiTabPage8.Text = "Gestión Pagos"
        '
        'UiTabPage9
        '
        Me.UiTabPage9.Controls.Add(Me.noconformidad_2)
        Me.UiTabPage9.Controls.Add(Me.LabelEx39)
        Me.UiTabPage9.Controls.Add(Me.noconformidad_1)
        Me.UiTabPage9.Controls.Add(Me.LabelEx38)
        Me.UiTabPage9.Controls.Add(Me.txtrlpronoc_2)
        Me.UiTabPage9.Controls.Add(Me.txtrlpronoc_1)
        Me.UiTabPage9.Controls.Add(Me.txtrlpronoc_0)
        Me.UiTabPage9.Key = "rlpronoc"
        Me.UiTabPage9.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage9.Name = "UiTabPage9"
        Me.UiTabPage9.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage9.TabIndex = 14
        Me.UiTabPage9.Tag = "-1"
        Me.UiTabPage9.Text = "No Conformidad"
        '
        'noconformidad_2
        '
        Me.noconformidad_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.noconformidad_2.CbBuscarEntidad = "noconformidad"
        Me.noconformidad_2.CbBuscarPosicion = 7
        Me.noconformidad_2.CbDecimals = CType(2, Byte)
        Me.noconformidad_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.noconformidad_2.CbEsRequerido = False
        Me.noconformidad_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.noconformidad_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.noconformidad_2.CbUserValues = Nothing
        Me.noconformidad_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.noconformidad_2.ForeColor = System.Drawing.Color.Red
        Me.noconformidad_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.noconformidad_2.Location = New System.Drawing.Point(30, 129)
        Me.noconformidad_2.Multiline = True
        Me.noconformidad_2.Name = "noconformidad_2"
        Me.noconformidad_2.ReadOnly = True
        Me.noconformidad_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noconformidad_2.Size = New System.Drawing.Size(576, 88)
        Me.noconformidad_2.TabIndex = 10228
        Me.noconformidad_2.Tag = "4"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(27, 113)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(146, 13)
        Me.LabelEx39.TabIndex = 10229
        Me.LabelEx39.Text = "Solución No Conformidad"
        '
        'noconformidad_1
        '
        Me.noconformidad_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.noconformidad_1.CbBuscarEntidad = "noconformidad"
        Me.noconformidad_1.CbBuscarPosicion = 1
        Me.noconformidad_1.CbDecimals = CType(2, Byte)
        Me.noconformidad_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.noconformidad_1.CbEsRequerido = False
        Me.noconformidad_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.noconformidad_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.noconformidad_1.CbUserValues = Nothing
        Me.noconformidad_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.noconformidad_1.ForeColor = System.Drawing.Color.Red
        Me.noconformidad_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.noconformidad_1.Location = New System.Drawing.Point(30, 28)
        Me.noconformidad_1.Multiline = True
        Me.noconformidad_1.Name = "noconformidad_1"
        Me.noconformidad_1.ReadOnly = True
        Me.noconformidad_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noconformidad_1.Size = New System.Drawing.Size(576, 82)
        Me.noconformidad_1.TabIndex = 10220
        Me.noconformidad_1.Tag = "3"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(27, 11)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(216, 13)
        Me.LabelEx38.TabIndex = 10221
        Me.LabelEx38.Text = "Descripción / Causas No Conformidad"
        '
        'txtrlpronoc_2
        '
        Me.txtrlpronoc_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpronoc_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpronoc_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpronoc_2.CbBuscarEntidad = "noconformidad"
        Me.txtrlpronoc_2.CbBuscarPosicion = 0
        Me.txtrlpronoc_2.CbDecimals = CType(2, Byte)
        Me.txtrlpronoc_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpronoc_2.CbEsRequerido = False
        Me.txtrlpronoc_2.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlpronoc_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpronoc_2.CbUserValues = Nothing
        Me.txtrlpronoc_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpronoc_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlpronoc_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpronoc_2.Location = New System.Drawing.Point(351, 133)
        Me.txtrlpronoc_2.Name = "txtrlpronoc_2"
        Me.txtrlpronoc_2.ReadOnly = True
        Me.txtrlpronoc_2.Size = New System.Drawing.Size(17, 20)
        Me.txtrlpronoc_2.TabIndex = 180
        Me.txtrlpronoc_2.Tag = "2"
        '
        'txtrlpronoc_1
        '
        Me.txtrlpronoc_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpronoc_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpronoc_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpronoc_1.CbBuscarEntidad = Nothing
        Me.txtrlpronoc_1.CbBuscarPosicion = 0
        Me.txtrlpronoc_1.CbDecimals = CType(2, Byte)
        Me.txtrlpronoc_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpronoc_1.CbEsRequerido = False
        Me.txtrlpronoc_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlpronoc_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpronoc_1.CbUserValues = Nothing
        Me.txtrlpronoc_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpronoc_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlpronoc_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpronoc_1.Location = New System.Drawing.Point(328, 133)
        Me.txtrlpronoc_1.Name = "txtrlpronoc_1"
        Me.txtrlpronoc_1.ReadOnly = True
        Me.txtrlpronoc_1.Size = New System.Drawing.Size(17, 20)
        Me.txtrlpronoc_1.TabIndex = 177
        Me.txtrlpronoc_1.Tag = "1"
        '
        'txtrlpronoc_0
        '
        Me.txtrlpronoc_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpronoc_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpronoc_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpronoc_0.CbBuscarEntidad = Nothing
        Me.txtrlpronoc_0.CbBuscarPosicion = 0
        Me.txtrlpronoc_0.CbDecimals = CType(2, Byte)
        Me.txtrlpronoc_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpronoc_0.CbEsRequerido = False
        Me.txtrlpronoc_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtrlpronoc_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpronoc_0.CbUserValues = Nothing
        Me.txtrlpronoc_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpronoc_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlpronoc_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpronoc_0.Location = New System.Drawing.Point(299, 133)
        Me.txtrlpronoc_0.Name = "txtrlpronoc_0"
        Me.txtrlpronoc_0.ReadOnly = True
        Me.txtrlpronoc_0.Size = New System.Drawing.Size(23, 20)
        Me.txtrlpronoc_0.TabIndex = 179
        Me.txtrlpronoc_0.Tag = "0"
        '
        'UiTabPage10
        '
        Me.UiTabPage10.Key = "propresupuestorecibido"
        Me.UiTabPage10.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage10.Name = "UiTabPage10"
        Me.UiTabPage10.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage10.TabIndex = 15
        Me.UiTabPage10.Tag = "-1"
        Me.UiTabPage10.Text = "Presupuestos Recibidos"
        '
        'UiTabPage11
        '
        Me.UiTabPage11.Controls.Add(Me.proyecto_1)
        Me.UiTabPage11.Controls.Add(Me.BtnBuscarProyecto)
        Me.UiTabPage11.Controls.Add(Me.LabelEx49)
        Me.UiTabPage11.Controls.Add(Me.LabelEx47)
        Me.UiTabPage11.Controls.Add(Me.txtproproyecto_5)
        Me.UiTabPage11.Controls.Add(Me.txtproproyecto_4)
        Me.UiTabPage11.Controls.Add(Me.LabelEx33)
        Me.UiTabPage11.Controls.Add(Me.LabelEx46)
        Me.UiTabPage11.Controls.Add(Me.txtproproyecto_3)
        Me.UiTabPage11.Controls.Add(Me.LabelEx48)
        Me.UiTabPage11.Controls.Add(Me.txtproproyecto_2)
        Me.UiTabPage11.Controls.Add(Me.txtproproyecto_1)
        Me.UiTabPage11.Controls.Add(Me.txtproproyecto_0)
        Me.UiTabPage11.Controls.Add(Me.ShapeContainer4)
        Me.UiTabPage11.Key = "proproyecto"
        Me.UiTabPage11.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage11.Name = "UiTabPage11"
        Me.UiTabPage11.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage11.TabIndex = 16
        Me.UiTabPage11.Tag = "-1"
        Me.UiTabPage11.Text = "Proyectos"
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
        Me.proyecto_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.proyecto_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proyecto_1.CbUserValues = Nothing
        Me.proyecto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proyecto_1.ForeColor = System.Drawing.Color.Red
        Me.proyecto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proyecto_1.Location = New System.Drawing.Point(97, 99)
        Me.proyecto_1.Name = "proyecto_1"
        Me.proyecto_1.ReadOnly = True
        Me.proyecto_1.Size = New System.Drawing.Size(495, 20)
        Me.proyecto_1.TabIndex = 10168
        Me.proyecto_1.Tag = "6"
        '
        'BtnBuscarProyecto
        '
        Me.BtnBuscarProyecto.Location = New System.Drawing.Point(65, 98)
        Me.BtnBuscarProyecto.Name = "BtnBuscarProyecto"
        Me.BtnBuscarProyecto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProyecto.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProyecto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProyecto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProyecto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProyecto.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProyecto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProyecto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProyecto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProyecto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProyecto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProyecto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProyecto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProyecto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProyecto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto.TabIndex = 10167
        Me.BtnBuscarProyecto.Tag = "PryGestion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProyecto, "Buscar Factura Venta")
        Me.BtnBuscarProyecto.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(171, 37)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx49.TabIndex = 196
        Me.LabelEx49.Text = "Fin Prevista :"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(368, 36)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx47.TabIndex = 195
        Me.LabelEx47.Text = "Fin :"
        '
        'txtproproyecto_5
        '
        Me.txtproproyecto_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_5.Checked = False
        Me.txtproproyecto_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproproyecto_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproproyecto_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtproproyecto_5.Location = New System.Drawing.Point(399, 32)
        Me.txtproproyecto_5.Name = "txtproproyecto_5"
        Me.txtproproyecto_5.ShowCheckBox = True
        Me.txtproproyecto_5.Size = New System.Drawing.Size(110, 20)
        Me.txtproproyecto_5.TabIndex = 3
        Me.txtproproyecto_5.Tag = "5"
        '
        'txtproproyecto_4
        '
        Me.txtproproyecto_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_4.Checked = False
        Me.txtproproyecto_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproproyecto_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproproyecto_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtproproyecto_4.Location = New System.Drawing.Point(251, 33)
        Me.txtproproyecto_4.Name = "txtproproyecto_4"
        Me.txtproproyecto_4.ShowCheckBox = True
        Me.txtproproyecto_4.Size = New System.Drawing.Size(111, 20)
        Me.txtproproyecto_4.TabIndex = 2
        Me.txtproproyecto_4.Tag = "4"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(26, 12)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx33.TabIndex = 194
        Me.LabelEx33.Text = "Fecha :"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(26, 37)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx46.TabIndex = 194
        Me.LabelEx46.Text = "Inicio :"
        '
        'txtproproyecto_3
        '
        Me.txtproproyecto_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproproyecto_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproproyecto_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtproproyecto_3.Location = New System.Drawing.Point(71, 33)
        Me.txtproproyecto_3.Name = "txtproproyecto_3"
        Me.txtproproyecto_3.Size = New System.Drawing.Size(93, 20)
        Me.txtproproyecto_3.TabIndex = 1
        Me.txtproproyecto_3.Tag = "3"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(94, 82)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx48.TabIndex = 191
        Me.LabelEx48.Text = "Nombre Proyecto"
        '
        'txtproproyecto_2
        '
        Me.txtproproyecto_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproproyecto_2.CbBuscarEntidad = "PryGestion"
        Me.txtproproyecto_2.CbBuscarPosicion = 0
        Me.txtproproyecto_2.CbDecimals = CType(2, Byte)
        Me.txtproproyecto_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproproyecto_2.CbEsRequerido = False
        Me.txtproproyecto_2.CbFormat = CLPTextBox.tbFormats.Código
        Me.txtproproyecto_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtproproyecto_2.CbUserValues = Nothing
        Me.txtproproyecto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproproyecto_2.ForeColor = System.Drawing.Color.Red
        Me.txtproproyecto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproproyecto_2.Location = New System.Drawing.Point(227, 99)
        Me.txtproproyecto_2.Name = "txtproproyecto_2"
        Me.txtproproyecto_2.ReadOnly = True
        Me.txtproproyecto_2.Size = New System.Drawing.Size(17, 20)
        Me.txtproproyecto_2.TabIndex = 0
        Me.txtproproyecto_2.Tag = "2"
        '
        'txtproproyecto_1
        '
        Me.txtproproyecto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproproyecto_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtproproyecto_1.CbBuscarPosicion = 0
        Me.txtproproyecto_1.CbDecimals = CType(2, Byte)
        Me.txtproproyecto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproproyecto_1.CbEsRequerido = False
        Me.txtproproyecto_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtproproyecto_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtproproyecto_1.CbUserValues = Nothing
        Me.txtproproyecto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproproyecto_1.ForeColor = System.Drawing.Color.Red
        Me.txtproproyecto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproproyecto_1.Location = New System.Drawing.Point(141, 99)
        Me.txtproproyecto_1.Name = "txtproproyecto_1"
        Me.txtproproyecto_1.ReadOnly = True
        Me.txtproproyecto_1.Size = New System.Drawing.Size(17, 20)
        Me.txtproproyecto_1.TabIndex = 190
        Me.txtproproyecto_1.Tag = "1"
        '
        'txtproproyecto_0
        '
        Me.txtproproyecto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproproyecto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproproyecto_0.CbBuscarEntidad = Nothing
        Me.txtproproyecto_0.CbBuscarPosicion = 0
        Me.txtproproyecto_0.CbDecimals = CType(2, Byte)
        Me.txtproproyecto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproproyecto_0.CbEsRequerido = False
        Me.txtproproyecto_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtproproyecto_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtproproyecto_0.CbUserValues = Nothing
        Me.txtproproyecto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproproyecto_0.ForeColor = System.Drawing.Color.Red
        Me.txtproproyecto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproproyecto_0.Location = New System.Drawing.Point(107, 99)
        Me.txtproproyecto_0.Name = "txtproproyecto_0"
        Me.txtproproyecto_0.ReadOnly = True
        Me.txtproproyecto_0.Size = New System.Drawing.Size(28, 20)
        Me.txtproproyecto_0.TabIndex = 192
        Me.txtproproyecto_0.Tag = "0"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6})
        Me.ShapeContainer4.Size = New System.Drawing.Size(970, 416)
        Me.ShapeContainer4.TabIndex = 10169
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(22, 18)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(490, 39)
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(559, 2)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx1.TabIndex = 157
        Me.LabelEx1.Text = "Proveedor"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(306, 2)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx2.TabIndex = 158
        Me.LabelEx2.Text = "Razón Social"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(15, 2)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx3.TabIndex = 159
        Me.LabelEx3.Text = "Nombre"
        '
        'text_3
        '
        Me.text_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipproveedor"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayúsculas
        Me.text_3.ContextMenuStrip = Me.CMCombo
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(562, 15)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(155, 21)
        Me.text_3.TabIndex = 160
        Me.text_3.Tag = "3"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(723, 1)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(167, 13)
        Me.LabelEx50.TabIndex = 162
        Me.LabelEx50.Text = "Estado Homologación Actual"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = Nothing
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Mayúsculas
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(723, 17)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(168, 20)
        Me.text_4.TabIndex = 161
        Me.text_4.Tag = "4"
        '
        'UiTabPage12
        '
        Me.UiTabPage12.Controls.Add(Me.cmbprocriteriorelacionado_3)
        Me.UiTabPage12.Controls.Add(Me.txtprocriteriorelacionado_0)
        Me.UiTabPage12.Controls.Add(Me.txtprocriteriorelacionado_1)
        Me.UiTabPage12.Controls.Add(Me.LabelEx61)
        Me.UiTabPage12.Controls.Add(Me.LabelEx62)
        Me.UiTabPage12.Controls.Add(Me.LabelEx63)
        Me.UiTabPage12.Controls.Add(Me.txtprocriteriorelacionado_5)
        Me.UiTabPage12.Controls.Add(Me.txtprocriteriorelacionado_4)
        Me.UiTabPage12.Controls.Add(Me.LabelEx64)
        Me.UiTabPage12.Controls.Add(Me.txtprocriteriorelacionado_2)
        Me.UiTabPage12.Key = "procriteriorelacionado"
        Me.UiTabPage12.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage12.Name = "UiTabPage12"
        Me.UiTabPage12.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage12.TabIndex = 17
        Me.UiTabPage12.Tag = "350"
        Me.UiTabPage12.Text = "Criterio Relacionado"
        '
        'cmbprocriteriorelacionado_3
        '
        Me.cmbprocriteriorelacionado_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprocriteriorelacionado_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprocriteriorelacionado_3.BackColor = System.Drawing.Color.White
        Me.cmbprocriteriorelacionado_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprocriteriorelacionado_3.CbBuscarEntidad = "tipcriteriorelacionado"
        Me.cmbprocriteriorelacionado_3.CbBuscarPosicion = 0
        Me.cmbprocriteriorelacionado_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayúsculas
        Me.cmbprocriteriorelacionado_3.ContextMenuStrip = Me.CMCombo
        Me.cmbprocriteriorelacionado_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprocriteriorelacionado_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprocriteriorelacionado_3.ForeColor = System.Drawing.Color.Black
        Me.cmbprocriteriorelacionado_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprocriteriorelacionado_3.FormattingEnabled = True
        Me.cmbprocriteriorelacionado_3.Location = New System.Drawing.Point(72, 54)
        Me.cmbprocriteriorelacionado_3.Name = "cmbprocriteriorelacionado_3"
        Me.cmbprocriteriorelacionado_3.Size = New System.Drawing.Size(153, 21)
        Me.cmbprocriteriorelacionado_3.TabIndex = 204
        Me.cmbprocriteriorelacionado_3.Tag = "3"
        '
        'txtprocriteriorelacionado_0
        '
        Me.txtprocriteriorelacionado_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocriteriorelacionado_0.CbBuscarEntidad = Nothing
        Me.txtprocriteriorelacionado_0.CbBuscarPosicion = 0
        Me.txtprocriteriorelacionado_0.CbDecimals = CType(2, Byte)
        Me.txtprocriteriorelacionado_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocriteriorelacionado_0.CbEsRequerido = False
        Me.txtprocriteriorelacionado_0.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtprocriteriorelacionado_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprocriteriorelacionado_0.CbUserValues = Nothing
        Me.txtprocriteriorelacionado_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocriteriorelacionado_0.ForeColor = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_0.Location = New System.Drawing.Point(101, 54)
        Me.txtprocriteriorelacionado_0.Name = "txtprocriteriorelacionado_0"
        Me.txtprocriteriorelacionado_0.ReadOnly = True
        Me.txtprocriteriorelacionado_0.Size = New System.Drawing.Size(23, 20)
        Me.txtprocriteriorelacionado_0.TabIndex = 213
        Me.txtprocriteriorelacionado_0.Tag = "0"
        '
        'txtprocriteriorelacionado_1
        '
        Me.txtprocriteriorelacionado_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocriteriorelacionado_1.CbBuscarEntidad = Nothing
        Me.txtprocriteriorelacionado_1.CbBuscarPosicion = 0
        Me.txtprocriteriorelacionado_1.CbDecimals = CType(2, Byte)
        Me.txtprocriteriorelacionado_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocriteriorelacionado_1.CbEsRequerido = False
        Me.txtprocriteriorelacionado_1.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtprocriteriorelacionado_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprocriteriorelacionado_1.CbUserValues = Nothing
        Me.txtprocriteriorelacionado_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocriteriorelacionado_1.ForeColor = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_1.Location = New System.Drawing.Point(101, 54)
        Me.txtprocriteriorelacionado_1.Name = "txtprocriteriorelacionado_1"
        Me.txtprocriteriorelacionado_1.ReadOnly = True
        Me.txtprocriteriorelacionado_1.Size = New System.Drawing.Size(23, 20)
        Me.txtprocriteriorelacionado_1.TabIndex = 212
        Me.txtprocriteriorelacionado_1.Tag = "1"
        '
        'LabelEx61
        '
        Me.LabelEx61.AutoSize = True
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(349, 40)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx61.TabIndex = 211
        Me.LabelEx61.Text = "Valor Mínimo"
        '
        'LabelEx62
        '
        Me.LabelEx62.AutoSize = True
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(69, 84)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx62.TabIndex = 208
        Me.LabelEx62.Text = "Descripción"
        '
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(259, 39)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx63.TabIndex = 210
        Me.LabelEx63.Text = "Valor Máximo"
        '
        'txtprocriteriorelacionado_5
        '
        Me.txtprocriteriorelacionado_5.BackColor = System.Drawing.Color.White
        Me.txtprocriteriorelacionado_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocriteriorelacionado_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocriteriorelacionado_5.CbBuscarEntidad = Nothing
        Me.txtprocriteriorelacionado_5.CbBuscarPosicion = 0
        Me.txtprocriteriorelacionado_5.CbDecimals = CType(2, Byte)
        Me.txtprocriteriorelacionado_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocriteriorelacionado_5.CbEsRequerido = False
        Me.txtprocriteriorelacionado_5.CbFormat = CLPTextBox.tbFormats.Numérico
        Me.txtprocriteriorelacionado_5.CbTipoTexto = CLPTextBox.TipTexto.Mayúsculas
        Me.txtprocriteriorelacionado_5.CbUserValues = Nothing
        Me.txtprocriteriorelacionado_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocriteriorelacionado_5.ForeColor = System.Drawing.Color.Black
        Me.txtprocriteriorelacionado_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocriteriorelacionado_5.Location = New System.Drawing.Point(352, 55)
        Me.txtprocriteriorelacionado_5.MaxLength = 4
        Me.txtprocriteriorelacionado_5.Name = "txtprocriteriorelacionado_5"
        Me.txtprocriteriorelacionado_5.Size = New System.Drawing.Size(89, 20)
        Me.txtprocriteriorelacionado_5.TabIndex = 206
    End Sub

End Class
