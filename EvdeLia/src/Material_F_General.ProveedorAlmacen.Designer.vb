Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

#Region "Código generado por el Diseñador de Windows Forms "
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
        'Se puede modificar usando el Diseñador de Windows Forms.  
        'No lo modifique con el editor de código.
        Me.txtrlmatpro_6.TabIndex = 10185
        Me.txtrlmatpro_6.Tag = "6"
        Me.txtrlmatpro_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx97.Location = New System.Drawing.Point(86, 31)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx97.TabIndex = 10182
        Me.LabelEx97.Text = "€"
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(17, 12)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx89.TabIndex = 10166
        Me.LabelEx89.Text = "Precio"
        Me.txtrlmatpro_3.BackColor = System.Drawing.Color.White
        Me.txtrlmatpro_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_3.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_3.CbBuscarPosicion = 0
        Me.txtrlmatpro_3.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_3.CbEsRequerido = False
        Me.txtrlmatpro_3.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtrlmatpro_3.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtrlmatpro_3.CbUserValues = Nothing
        Me.txtrlmatpro_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_3.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_3.Location = New System.Drawing.Point(18, 28)
        Me.txtrlmatpro_3.Name = "txtrlmatpro_3"
        Me.txtrlmatpro_3.Size = New System.Drawing.Size(66, 20)
        Me.txtrlmatpro_3.TabIndex = 1
        Me.txtrlmatpro_3.Tag = "3"
        Me.txtrlmatpro_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnBuscarProveedor_Material
        '
        Me.BtnBuscarProveedor_Material.Location = New System.Drawing.Point(182, 94)
        Me.BtnBuscarProveedor_Material.Name = "BtnBuscarProveedor_Material"
        Me.BtnBuscarProveedor_Material.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor_Material.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor_Material.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StateNormal.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor_Material.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor_Material.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_Material.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_Material.TabIndex = 10163
        Me.BtnBuscarProveedor_Material.Tag = "promat"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor_Material, "Buscar Proveedor")
        Me.BtnBuscarProveedor_Material.Values.Text = My.Resources.Resources.cadena
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(214, 77)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx73.TabIndex = 10076
        Me.LabelEx73.Text = "Nombre "
        Me.proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_1.CbBuscarEntidad = "promat"
        Me.proveedor_1.CbBuscarPosicion = 1
        Me.proveedor_1.CbDecimals = CType(2, Byte)
        Me.proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_1.CbEsRequerido = False
        Me.proveedor_1.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.proveedor_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.proveedor_1.CbUserValues = Nothing
        Me.proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_1.Location = New System.Drawing.Point(214, 95)
        Me.proveedor_1.Name = "proveedor_1"
        Me.proveedor_1.ReadOnly = True
        Me.proveedor_1.Size = New System.Drawing.Size(470, 20)
        Me.proveedor_1.TabIndex = 10123
        Me.proveedor_1.Tag = "7"
        Me.txtrlmatpro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_2.CbBuscarEntidad = "promat"
        Me.txtrlmatpro_2.CbBuscarPosicion = 0
        Me.txtrlmatpro_2.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_2.CbEsRequerido = False
        Me.txtrlmatpro_2.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtrlmatpro_2.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtrlmatpro_2.CbUserValues = Nothing
        Me.txtrlmatpro_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_2.Location = New System.Drawing.Point(222, 95)
        Me.txtrlmatpro_2.Name = "txtrlmatpro_2"
        Me.txtrlmatpro_2.ReadOnly = True
        Me.txtrlmatpro_2.Size = New System.Drawing.Size(32, 20)
        Me.txtrlmatpro_2.TabIndex = 10122
        Me.txtrlmatpro_2.Tag = "2"
        Me.txtrlmatpro_5.BackColor = System.Drawing.Color.White
        Me.txtrlmatpro_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_5.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_5.CbBuscarPosicion = 0
        Me.txtrlmatpro_5.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_5.CbEsRequerido = False
        Me.txtrlmatpro_5.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtrlmatpro_5.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtrlmatpro_5.CbUserValues = Nothing
        Me.txtrlmatpro_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_5.Location = New System.Drawing.Point(43, 95)
        Me.txtrlmatpro_5.Name = "txtrlmatpro_5"
        Me.txtrlmatpro_5.Size = New System.Drawing.Size(133, 20)
        Me.txtrlmatpro_5.TabIndex = 2
        Me.txtrlmatpro_5.Tag = "5"
        Me.LabelEx88.AutoSize = True
        Me.LabelEx88.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx88.Location = New System.Drawing.Point(40, 57)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx88.TabIndex = 10115
        Me.LabelEx88.Text = "Proveedor : "
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(43, 78)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx27.TabIndex = 10115
        Me.LabelEx27.Text = "Referencia "
        Me.txtrlmatpro_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_4.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_4.CbBuscarPosicion = 0
        Me.txtrlmatpro_4.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_4.CbEsRequerido = False
        Me.txtrlmatpro_4.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtrlmatpro_4.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtrlmatpro_4.CbUserValues = Nothing
        Me.txtrlmatpro_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_4.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_4.Location = New System.Drawing.Point(256, 95)
        Me.txtrlmatpro_4.MaxLength = 1212
        Me.txtrlmatpro_4.Name = "txtrlmatpro_4"
        Me.txtrlmatpro_4.ReadOnly = True
        Me.txtrlmatpro_4.Size = New System.Drawing.Size(86, 20)
        Me.txtrlmatpro_4.TabIndex = 0
        Me.txtrlmatpro_4.Tag = "4"
        Me.txtrlmatpro_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtrlmatpro_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_1.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_1.CbBuscarPosicion = 0
        Me.txtrlmatpro_1.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_1.CbEsRequerido = False
        Me.txtrlmatpro_1.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtrlmatpro_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtrlmatpro_1.CbUserValues = Nothing
        Me.txtrlmatpro_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_1.Location = New System.Drawing.Point(348, 95)
        Me.txtrlmatpro_1.Name = "txtrlmatpro_1"
        Me.txtrlmatpro_1.ReadOnly = True
        Me.txtrlmatpro_1.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatpro_1.TabIndex = 10114
        Me.txtrlmatpro_1.Tag = "1"
        Me.txtrlmatpro_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_0.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_0.CbBuscarPosicion = 0
        Me.txtrlmatpro_0.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_0.CbEsRequerido = False
        Me.txtrlmatpro_0.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtrlmatpro_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtrlmatpro_0.CbUserValues = Nothing
        Me.txtrlmatpro_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_0.Location = New System.Drawing.Point(387, 95)
        Me.txtrlmatpro_0.Name = "txtrlmatpro_0"
        Me.txtrlmatpro_0.ReadOnly = True
        Me.txtrlmatpro_0.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatpro_0.TabIndex = 10110
        Me.txtrlmatpro_0.Tag = "0"
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape9})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 366)
        Me.ShapeContainer2.TabIndex = 10164
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape9
        '
        Me.RectangleShape9.Location = New System.Drawing.Point(32, 64)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(670, 58)
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.txtmatalmacen_10)
        Me.UiTabPage4.Controls.Add(Me.LabelEx32)
        Me.UiTabPage4.Controls.Add(Me.chkmatalmacen_9)
        Me.UiTabPage4.Controls.Add(Me.LabelEx15)
        Me.UiTabPage4.Controls.Add(Me.Almacen_2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx11)
        Me.UiTabPage4.Controls.Add(Me.chkmatalmacen_8)
        Me.UiTabPage4.Controls.Add(Me.chkmatalmacen_7)
        Me.UiTabPage4.Controls.Add(Me.chkmatalmacen_6)
        Me.UiTabPage4.Controls.Add(Me.chkmatalmacen_5)
        Me.UiTabPage4.Controls.Add(Me.almacen_1)
        Me.UiTabPage4.Controls.Add(Me.BtnBuscarAlmacen_Material)
        Me.UiTabPage4.Controls.Add(Me.LabelEx77)
        Me.UiTabPage4.Controls.Add(Me.txtmatalmacen_2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx98)
        Me.UiTabPage4.Controls.Add(Me.LabelEx35)
        Me.UiTabPage4.Controls.Add(Me.txtmatalmacen_4)
        Me.UiTabPage4.Controls.Add(Me.txtmatalmacen_3)
        Me.UiTabPage4.Controls.Add(Me.txtmatalmacen_1)
        Me.UiTabPage4.Controls.Add(Me.txtmatalmacen_0)
        Me.UiTabPage4.Controls.Add(Me.ShapeContainer4)
        Me.UiTabPage4.Key = "matalmacen"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "320"
        Me.UiTabPage4.Text = "Almacén"
        Me.txtmatalmacen_10.BackColor = System.Drawing.Color.White
        Me.txtmatalmacen_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_10.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_10.CbBuscarPosicion = 0
        Me.txtmatalmacen_10.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_10.CbEsRequerido = False
        Me.txtmatalmacen_10.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtmatalmacen_10.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtmatalmacen_10.CbUserValues = Nothing
        Me.txtmatalmacen_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_10.ForeColor = System.Drawing.Color.Black
        Me.txtmatalmacen_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_10.Location = New System.Drawing.Point(516, 73)
        Me.txtmatalmacen_10.MaxLength = 50
        Me.txtmatalmacen_10.Name = "txtmatalmacen_10"
        Me.txtmatalmacen_10.Size = New System.Drawing.Size(98, 20)
        Me.txtmatalmacen_10.TabIndex = 2
        Me.txtmatalmacen_10.Tag = "10"
        Me.txtmatalmacen_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(473, 78)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx32.TabIndex = 10123
        Me.LabelEx32.Text = "Stock "
        Me.chkmatalmacen_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkmatalmacen_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatalmacen_9.Location = New System.Drawing.Point(646, 76)
        Me.chkmatalmacen_9.Name = "chkmatalmacen_9"
        Me.chkmatalmacen_9.Size = New System.Drawing.Size(223, 23)
        Me.chkmatalmacen_9.TabIndex = 6
        Me.chkmatalmacen_9.Tag = "9"
        Me.chkmatalmacen_9.Text = "Gestión Por Punto de Pedido"
        Me.chkmatalmacen_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(16, 34)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx15.TabIndex = 10140
        Me.LabelEx15.Text = "Almacen : "
        Me.Almacen_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_2.CbBuscarEntidad = "almmat"
        Me.Almacen_2.CbBuscarPosicion = 2
        Me.Almacen_2.CbDecimals = CType(2, Byte)
        Me.Almacen_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_2.CbEsRequerido = False
        Me.Almacen_2.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.Almacen_2.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.Almacen_2.CbUserValues = Nothing
        Me.Almacen_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_2.ForeColor = System.Drawing.Color.Red
        Me.Almacen_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_2.Location = New System.Drawing.Point(147, 64)
        Me.Almacen_2.Name = "Almacen_2"
        Me.Almacen_2.ReadOnly = True
        Me.Almacen_2.Size = New System.Drawing.Size(256, 20)
        Me.Almacen_2.TabIndex = 10130
        Me.Almacen_2.Tag = "12"
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(144, 49)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx11.TabIndex = 10140
        Me.LabelEx11.Text = "Descripción"
        Me.chkmatalmacen_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkmatalmacen_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatalmacen_8.Location = New System.Drawing.Point(767, 49)
        Me.chkmatalmacen_8.Name = "chkmatalmacen_8"
        Me.chkmatalmacen_8.Size = New System.Drawing.Size(104, 23)
        Me.chkmatalmacen_8.TabIndex = 5
        Me.chkmatalmacen_8.Tag = "8"
        Me.chkmatalmacen_8.Text = "Stock Negativo"
        Me.chkmatalmacen_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.chkmatalmacen_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkmatalmacen_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatalmacen_7.Location = New System.Drawing.Point(767, 22)
        Me.chkmatalmacen_7.Name = "chkmatalmacen_7"
        Me.chkmatalmacen_7.Size = New System.Drawing.Size(117, 23)
        Me.chkmatalmacen_7.TabIndex = 3
        Me.chkmatalmacen_7.Tag = "7"
        Me.chkmatalmacen_7.Text = "Gestión Nº Serie"
        Me.chkmatalmacen_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.chkmatalmacen_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkmatalmacen_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatalmacen_6.Location = New System.Drawing.Point(646, 49)
        Me.chkmatalmacen_6.Name = "chkmatalmacen_6"
        Me.chkmatalmacen_6.Size = New System.Drawing.Size(104, 23)
        Me.chkmatalmacen_6.TabIndex = 4
        Me.chkmatalmacen_6.Tag = "6"
        Me.chkmatalmacen_6.Text = "Inventariado"
        Me.chkmatalmacen_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.chkmatalmacen_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkmatalmacen_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatalmacen_5.Location = New System.Drawing.Point(646, 22)
        Me.chkmatalmacen_5.Name = "chkmatalmacen_5"
        Me.chkmatalmacen_5.Size = New System.Drawing.Size(113, 23)
        Me.chkmatalmacen_5.TabIndex = 2
        Me.chkmatalmacen_5.Tag = "5"
        Me.chkmatalmacen_5.Text = "Predeterminado"
        Me.chkmatalmacen_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.almacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.almacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.almacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.almacen_1.CbBuscarEntidad = "almmat"
        Me.almacen_1.CbBuscarPosicion = 1
        Me.almacen_1.CbDecimals = CType(2, Byte)
        Me.almacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.almacen_1.CbEsRequerido = False
        Me.almacen_1.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.almacen_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.almacen_1.CbUserValues = Nothing
        Me.almacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.almacen_1.ForeColor = System.Drawing.Color.Red
        Me.almacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.almacen_1.Location = New System.Drawing.Point(42, 64)
        Me.almacen_1.Name = "almacen_1"
        Me.almacen_1.ReadOnly = True
        Me.almacen_1.Size = New System.Drawing.Size(102, 20)
        Me.almacen_1.TabIndex = 10130
        Me.almacen_1.Tag = "11"
        '
        'BtnBuscarAlmacen_Material
        '
        Me.BtnBuscarAlmacen_Material.Location = New System.Drawing.Point(12, 63)
        Me.BtnBuscarAlmacen_Material.Name = "BtnBuscarAlmacen_Material"
        Me.BtnBuscarAlmacen_Material.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen_Material.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StateNormal.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen_Material.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.TabIndex = 10163
        Me.BtnBuscarAlmacen_Material.Tag = "almmat"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarAlmacen_Material, "Buscar Almacen")
        Me.BtnBuscarAlmacen_Material.Values.Text = My.Resources.Resources.cadena
        Me.LabelEx77.AutoSize = True
        Me.LabelEx77.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx77.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx77.Location = New System.Drawing.Point(39, 49)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx77.TabIndex = 10140
        Me.LabelEx77.Text = "Nombre"
        Me.txtmatalmacen_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_2.CbBuscarEntidad = "almmat"
        Me.txtmatalmacen_2.CbBuscarPosicion = 0
        Me.txtmatalmacen_2.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_2.CbEsRequerido = False
        Me.txtmatalmacen_2.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtmatalmacen_2.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtmatalmacen_2.CbUserValues = Nothing
        Me.txtmatalmacen_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_2.ForeColor = System.Drawing.Color.Red
        Me.txtmatalmacen_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_2.Location = New System.Drawing.Point(106, 64)
        Me.txtmatalmacen_2.Name = "txtmatalmacen_2"
        Me.txtmatalmacen_2.ReadOnly = True
        Me.txtmatalmacen_2.Size = New System.Drawing.Size(32, 20)
        Me.txtmatalmacen_2.TabIndex = 10129
        Me.txtmatalmacen_2.Tag = "2"
        Me.LabelEx98.AutoSize = True
        Me.LabelEx98.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx98.Location = New System.Drawing.Point(439, 55)
        Me.LabelEx98.Name = "LabelEx98"
        Me.LabelEx98.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx98.TabIndex = 10123
        Me.LabelEx98.Text = "Lote Mínimo"
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(416, 32)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(99, 13)
        Me.LabelEx35.TabIndex = 10123
        Me.LabelEx35.Text = "Stock Seguridad"
        Me.txtmatalmacen_4.BackColor = System.Drawing.Color.White
        Me.txtmatalmacen_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_4.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_4.CbBuscarPosicion = 0
        Me.txtmatalmacen_4.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_4.CbEsRequerido = False
        Me.txtmatalmacen_4.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtmatalmacen_4.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtmatalmacen_4.CbUserValues = Nothing
        Me.txtmatalmacen_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_4.ForeColor = System.Drawing.Color.Black
        Me.txtmatalmacen_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_4.Location = New System.Drawing.Point(516, 50)
        Me.txtmatalmacen_4.MaxLength = 50
        Me.txtmatalmacen_4.Name = "txtmatalmacen_4"
        Me.txtmatalmacen_4.Size = New System.Drawing.Size(98, 20)
        Me.txtmatalmacen_4.TabIndex = 1
        Me.txtmatalmacen_4.Tag = "4"
        Me.txtmatalmacen_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtmatalmacen_3.BackColor = System.Drawing.Color.White
        Me.txtmatalmacen_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_3.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_3.CbBuscarPosicion = 0
        Me.txtmatalmacen_3.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_3.CbEsRequerido = False
        Me.txtmatalmacen_3.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtmatalmacen_3.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtmatalmacen_3.CbUserValues = Nothing
        Me.txtmatalmacen_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_3.ForeColor = System.Drawing.Color.Black
        Me.txtmatalmacen_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_3.Location = New System.Drawing.Point(516, 27)
        Me.txtmatalmacen_3.MaxLength = 50
        Me.txtmatalmacen_3.Name = "txtmatalmacen_3"
        Me.txtmatalmacen_3.Size = New System.Drawing.Size(98, 20)
        Me.txtmatalmacen_3.TabIndex = 0
        Me.txtmatalmacen_3.Tag = "3"
        Me.txtmatalmacen_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtmatalmacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_1.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_1.CbBuscarPosicion = 0
        Me.txtmatalmacen_1.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_1.CbEsRequerido = False
        Me.txtmatalmacen_1.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtmatalmacen_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtmatalmacen_1.CbUserValues = Nothing
        Me.txtmatalmacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatalmacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_1.Location = New System.Drawing.Point(89, 64)
        Me.txtmatalmacen_1.Name = "txtmatalmacen_1"
        Me.txtmatalmacen_1.ReadOnly = True
        Me.txtmatalmacen_1.Size = New System.Drawing.Size(24, 20)
        Me.txtmatalmacen_1.TabIndex = 10120
        Me.txtmatalmacen_1.Tag = "1"
        Me.txtmatalmacen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_0.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_0.CbBuscarPosicion = 0
        Me.txtmatalmacen_0.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_0.CbEsRequerido = False
        Me.txtmatalmacen_0.CbFormat = CLPTextBox.tbFormats.AlfaNumeric
        Me.txtmatalmacen_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtmatalmacen_0.CbUserValues = Nothing
        Me.txtmatalmacen_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatalmacen_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_0.Location = New System.Drawing.Point(48, 64)
        Me.txtmatalmacen_0.Name = "txtmatalmacen_0"
        Me.txtmatalmacen_0.ReadOnly = True
        Me.txtmatalmacen_0.Size = New System.Drawing.Size(24, 20)
        Me.txtmatalmacen_0.TabIndex = 10118
        Me.txtmatalmacen_0.Tag = "0"
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape13, Me.RectangleShape11})
        Me.ShapeContainer4.Size = New System.Drawing.Size(970, 366)
        Me.ShapeContainer4.TabIndex = 10168
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape13
        '
        Me.RectangleShape13.Location = New System.Drawing.Point(8, 40)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(399, 51)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape11.Location = New System.Drawing.Point(635, 9)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(252, 95)
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Key = "matpeticionoferta"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "-1"
        Me.UiTabPage5.Text = "Petición Oferta"
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Key = "matofertarecibida"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage6.TabIndex = 11
        Me.UiTabPage6.Tag = "-1"
        Me.UiTabPage6.Text = "Oferta Recibida"
        '
        'UiTabPage7
        '
        Me.UiTabPage7.Key = "matpedidocompra"
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage7.TabIndex = 12
        Me.UiTabPage7.Tag = "-1"
        Me.UiTabPage7.Text = "Pedido Compra"
        '
        'UiTabPage8
        '
        Me.UiTabPage8.Key = "matalbarancompra"
        Me.UiTabPage8.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage8.Name = "UiTabPage8"
        Me.UiTabPage8.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage8.TabIndex = 13
        Me.UiTabPage8.Tag = "-1"
        Me.UiTabPage8.Text = "Albarán Compra"
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(186, 89)
        Me.BtnBuscarCliente.Name = "BtnBuscarCliente"
        Me.BtnBuscarCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
    End Sub

#End Region


End Class
