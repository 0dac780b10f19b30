Partial Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlVenta_F_General))
        '
        'BtnBuscarCliente_AlVenta
        '
        Me.BtnBuscarCliente_AlVenta.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarCliente_AlVenta.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.TabIndex = 10193
        Me.BtnBuscarCliente_AlVenta.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente_AlVenta, "Buscar Cliente")
        Me.BtnBuscarCliente_AlVenta.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(198, 13)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324257
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar CfgContador")
        Me.BtnBuscarCfgContador.Values.Text = My.Resources.Resources.cadena
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(353, 50)
        Me.BtnCnPago.Name = "BtnCnPago"
        Me.BtnCnPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnCnPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnCnPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCnPago.StateNormal.Back.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCnPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCnPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCnPago.StateNormal.Border.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCnPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCnPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.TabIndex = 4324260
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición Pago")
        Me.BtnCnPago.Values.Text = My.Resources.Resources.cadena
        '
        'BtnNIFCliVarios
        '
        Me.BtnNIFCliVarios.Location = New System.Drawing.Point(660, 88)
        Me.BtnNIFCliVarios.Name = "BtnNIFCliVarios"
        Me.BtnNIFCliVarios.Size = New System.Drawing.Size(26, 21)
        Me.ToolTip1.SetToolTip(Me.BtnNIFCliVarios, "NIF Cliente Varios")
        Me.BtnNIFCliVarios.Values.Text = ""
        '
        'BtnCliBanco
        '
        Me.BtnCliBanco.Location = New System.Drawing.Point(507, 49)
        Me.BtnCliBanco.Name = "BtnCliBanco"
        Me.BtnCliBanco.Size = New System.Drawing.Size(26, 21)
        Me.BtnCliBanco.StateDisabled.Back.Image = CType(resources.GetObject("BtnCliBanco.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCliBanco.StateNormal.Back.Image = CType(resources.GetObject("BtnCliBanco.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCliBanco.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCliBanco.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCliBanco.StateNormal.Border.Image = CType(resources.GetObject("BtnCliBanco.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCliBanco.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCliBanco.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StatePressed.Back.Image = CType(resources.GetObject("BtnCliBanco.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCliBanco.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCliBanco.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCliBanco.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateTracking.Back.Image = CType(resources.GetObject("BtnCliBanco.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnCliBanco.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCliBanco.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCliBanco.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCliBanco.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCliBanco.TabIndex = 4324264
        Me.BtnCliBanco.Tag = "clibanco"
        Me.ToolTip1.SetToolTip(Me.BtnCliBanco, "Buscar Banco Cliente")
        Me.BtnCliBanco.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarclidomiciliofact
        '
        Me.BtnBuscarclidomiciliofact.Location = New System.Drawing.Point(282, 88)
        Me.BtnBuscarclidomiciliofact.Name = "BtnBuscarclidomiciliofact"
        Me.BtnBuscarclidomiciliofact.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarclidomiciliofact.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarclidomiciliofact.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarclidomiciliofact.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarclidomiciliofact.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarclidomiciliofact.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.TabIndex = 4324331
        Me.BtnBuscarclidomiciliofact.Tag = "clidomiciliofact"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarclidomiciliofact, "Buscar Domicilio")
        Me.BtnBuscarclidomiciliofact.Values.Text = My.Resources.Resources.cadena
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.Btn_Pry)
        Me.UiTabPage1.Controls.Add(Me.chkalventalin_21)
        Me.UiTabPage1.Controls.Add(Me.almacen_1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarAlmacen)
        Me.UiTabPage1.Controls.Add(Me.LabelEx67)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_19)
        Me.UiTabPage1.Controls.Add(Me.cmbalventalin_20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx13)
        Me.UiTabPage1.Controls.Add(Me.LabelEx49)
        Me.UiTabPage1.Controls.Add(Me.LabelEx50)
        Me.UiTabPage1.Controls.Add(Me.LabelEx51)
        Me.UiTabPage1.Controls.Add(Me.LabelEx53)
        Me.UiTabPage1.Controls.Add(Me.LabelEx54)
        Me.UiTabPage1.Controls.Add(Me.LabelEx48)
        Me.UiTabPage1.Controls.Add(Me.LabelEx52)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_17)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_18)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_10)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_6)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx41)
        Me.UiTabPage1.Controls.Add(Me.cmbalventalin_16)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_8)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_13)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_7)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_5)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPedVentaLinea)
        Me.UiTabPage1.Controls.Add(Me.LabelEx31)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_15)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_4)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_12)
        Me.UiTabPage1.Controls.Add(Me.cmbalventalin_11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.LabelEx20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx21)
        Me.UiTabPage1.Controls.Add(Me.LabelEx30)
        Me.UiTabPage1.Controls.Add(Me.LabelEx32)
        Me.UiTabPage1.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage1.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage1.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage1.Controls.Add(Me.LabelEx33)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_3)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx34)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx36)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_1)
        Me.UiTabPage1.Controls.Add(Me.txtalventalin_0)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage1.Key = "alventalin"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "181"
        Me.UiTabPage1.Text = "Líneas "
        '
        'Btn_Pry
        '
        Me.Btn_Pry.Location = New System.Drawing.Point(17, 219)
        Me.Btn_Pry.Name = "Btn_Pry"
        Me.Btn_Pry.Size = New System.Drawing.Size(109, 21)
        Me.Btn_Pry.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.Btn_Pry.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Pry.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.Btn_Pry.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.Btn_Pry.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.Btn_Pry.TabIndex = 4324323
        Me.Btn_Pry.Tag = "CfgContador"
        Me.Btn_Pry.Values.Text = "Asignar Proyecto"
        '
        'chkalventalin_21
        '
        Me.chkalventalin_21.BackColor = System.Drawing.Color.Transparent
        Me.chkalventalin_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkalventalin_21.Location = New System.Drawing.Point(527, 5)
        Me.chkalventalin_21.Name = "chkalventalin_21"
        Me.chkalventalin_21.Size = New System.Drawing.Size(160, 23)
        Me.chkalventalin_21.TabIndex = 74799
        Me.chkalventalin_21.Tag = "21"
        Me.chkalventalin_21.Text = "Etiqueta Generada"
        Me.chkalventalin_21.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'almacen_1
        '
        Me.almacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.almacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.almacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.almacen_1.CbBuscarEntidad = "almacen"
        Me.almacen_1.CbBuscarPosicion = 1
        Me.almacen_1.CbDecimals = CType(2, Byte)
        Me.almacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.almacen_1.CbEsRequerido = False
        Me.almacen_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.almacen_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.almacen_1.CbUserValues = Nothing
        Me.almacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.almacen_1.ForeColor = System.Drawing.Color.Red
        Me.almacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.almacen_1.Location = New System.Drawing.Point(50, 193)
        Me.almacen_1.MaxLength = 50
        Me.almacen_1.Name = "almacen_1"
        Me.almacen_1.ReadOnly = True
        Me.almacen_1.Size = New System.Drawing.Size(279, 20)
        Me.almacen_1.TabIndex = 74797
        Me.almacen_1.Tag = "22"
        '
        'BtnBuscarAlmacen
        '
        Me.BtnBuscarAlmacen.Location = New System.Drawing.Point(20, 192)
        Me.BtnBuscarAlmacen.Name = "BtnBuscarAlmacen"
        Me.BtnBuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.TabIndex = 74795
        Me.BtnBuscarAlmacen.Tag = "almacen"
        Me.BtnBuscarAlmacen.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(47, 177)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx67.TabIndex = 74798
        Me.LabelEx67.Text = "Almacén"
        '
        'txtalventalin_19
        '
        Me.txtalventalin_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_19.CbBuscarEntidad = "almacen"
        Me.txtalventalin_19.CbBuscarPosicion = 0
        Me.txtalventalin_19.CbDecimals = CType(2, Byte)
        Me.txtalventalin_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_19.CbEsRequerido = False
        Me.txtalventalin_19.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtalventalin_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalventalin_19.CbUserValues = Nothing
        Me.txtalventalin_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_19.ForeColor = System.Drawing.Color.Red
        Me.txtalventalin_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_19.Location = New System.Drawing.Point(50, 193)
        Me.txtalventalin_19.MaxLength = 50
        Me.txtalventalin_19.Name = "txtalventalin_19"
        Me.txtalventalin_19.ReadOnly = True
        Me.txtalventalin_19.Size = New System.Drawing.Size(22, 20)
        Me.txtalventalin_19.TabIndex = 74796
        Me.txtalventalin_19.Tag = "19"
        '
        'cmbalventalin_20
        '
        Me.cmbalventalin_20.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalventalin_20.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalventalin_20.BackColor = System.Drawing.Color.White
        Me.cmbalventalin_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalventalin_20.CbBuscarEntidad = "tipestadostock"
        Me.cmbalventalin_20.CbBuscarPosicion = 0
        Me.cmbalventalin_20.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.AutoCompleteInc
        Me.cmbalventalin_20.ContextMenuStrip = Me.CMCombo
        Me.cmbalventalin_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalventalin_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalventalin_20.ForeColor = System.Drawing.Color.Black
        Me.cmbalventalin_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalventalin_20.FormattingEnabled = True
        Me.cmbalventalin_20.Location = New System.Drawing.Point(343, 6)
        Me.cmbalventalin_20.Name = "cmbalventalin_20"
        Me.cmbalventalin_20.Size = New System.Drawing.Size(168, 21)
        Me.cmbalventalin_20.TabIndex = 74794
        Me.cmbalventalin_20.Tag = "20"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(262, 10)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx13.TabIndex = 74793
        Me.LabelEx13.Text = "Estado Stock"
        '
        'LabelEx49
        '
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(701, 59)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx49.TabIndex = 74792
        Me.LabelEx49.Text = "u"
        Me.LabelEx49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx49.Visible = False
        '
        'LabelEx50
        '
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(702, 128)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx50.TabIndex = 74791
        Me.LabelEx50.Text = "€"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx51
        '
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(702, 152)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx51.TabIndex = 74790
        Me.LabelEx51.Text = "€"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx53
        '
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(702, 81)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx53.TabIndex = 74789
        Me.LabelEx53.Text = "€"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx54
        '
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(702, 105)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx54.TabIndex = 74788
        Me.LabelEx54.Text = "€"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(523, 177)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx48.TabIndex = 74786
        Me.LabelEx48.Text = "Seguimiento Precio"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(333, 178)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74785
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtalventalin_17
        '
        Me.txtalventalin_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_17.CbBuscarEntidad = Nothing
        Me.txtalventalin_17.CbBuscarPosicion = 0
        Me.txtalventalin_17.CbDecimals = CType(2, Byte)
        Me.txtalventalin_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_17.CbEsRequerido = False
        Me.txtalventalin_17.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtalventalin_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalventalin_17.CbUserValues = Nothing
        Me.txtalventalin_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_17.ForeColor = System.Drawing.Color.Red
        Me.txtalventalin_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_17.Location = New System.Drawing.Point(335, 193)
        Me.txtalventalin_17.MaxLength = 50
        Me.txtalventalin_17.Name = "txtalventalin_17"
        Me.txtalventalin_17.ReadOnly = True
        Me.txtalventalin_17.Size = New System.Drawing.Size(189, 20)
        Me.txtalventalin_17.TabIndex = 74784
        Me.txtalventalin_17.Tag = "17"
        '
        'txtalventalin_18
        '
        Me.txtalventalin_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_18.CbBuscarEntidad = Nothing
        Me.txtalventalin_18.CbBuscarPosicion = 0
        Me.txtalventalin_18.CbDecimals = CType(2, Byte)
        Me.txtalventalin_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_18.CbEsRequerido = False
        Me.txtalventalin_18.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtalventalin_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalventalin_18.CbUserValues = Nothing
        Me.txtalventalin_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_18.ForeColor = System.Drawing.Color.Red
        Me.txtalventalin_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_18.Location = New System.Drawing.Point(527, 193)
        Me.txtalventalin_18.MaxLength = 50
        Me.txtalventalin_18.Name = "txtalventalin_18"
        Me.txtalventalin_18.ReadOnly = True
        Me.txtalventalin_18.Size = New System.Drawing.Size(189, 20)
        Me.txtalventalin_18.TabIndex = 74783
        Me.txtalventalin_18.Tag = "18"
        '
        'txtalventalin_10
        '
        Me.txtalventalin_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_10.CbBuscarEntidad = Nothing
        Me.txtalventalin_10.CbBuscarPosicion = 0
        Me.txtalventalin_10.CbDecimals = CType(2, Byte)
        Me.txtalventalin_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_10.CbEsRequerido = False
        Me.txtalventalin_10.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtalventalin_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalventalin_10.CbUserValues = Nothing
        Me.txtalventalin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_10.ForeColor = System.Drawing.Color.Red
        Me.txtalventalin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_10.Location = New System.Drawing.Point(619, 127)
        Me.txtalventalin_10.MaxLength = 50
        Me.txtalventalin_10.Name = "txtalventalin_10"
        Me.txtalventalin_10.ReadOnly = True
        Me.txtalventalin_10.Size = New System.Drawing.Size(81, 20)
        Me.txtalventalin_10.TabIndex = 74762
        Me.txtalventalin_10.Tag = "10"
        Me.txtalventalin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalventalin_6
        '
        Me.txtalventalin_6.BackColor = System.Drawing.Color.White
        Me.txtalventalin_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_6.CbBuscarEntidad = Nothing
        Me.txtalventalin_6.CbBuscarPosicion = 0
        Me.txtalventalin_6.CbDecimals = CType(2, Byte)
        Me.txtalventalin_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_6.CbEsRequerido = False
        Me.txtalventalin_6.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtalventalin_6.CbTipoTexto = CLPTextBox.TipTexto.Entero_Positivo
        Me.txtalventalin_6.CbUserValues = Nothing
        Me.txtalventalin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_6.ForeColor = System.Drawing.Color.Black
        Me.txtalventalin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_6.Location = New System.Drawing.Point(619, 58)
        Me.txtalventalin_6.MaxLength = 50
        Me.txtalventalin_6.Name = "txtalventalin_6"
        Me.txtalventalin_6.Size = New System.Drawing.Size(81, 20)
        Me.txtalventalin_6.TabIndex = 2
        Me.txtalventalin_6.Tag = "6"
        Me.txtalventalin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalventalin_9
        '
        Me.txtalventalin_9.BackColor = System.Drawing.Color.White
        Me.txtalventalin_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_9.CbBuscarEntidad = Nothing
        Me.txtalventalin_9.CbBuscarPosicion = 0
        Me.txtalventalin_9.CbDecimals = CType(2, Byte)
        Me.txtalventalin_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_9.CbEsRequerido = False
        Me.txtalventalin_9.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtalventalin_9.CbTipoTexto = CLPTextBox.TipTexto.Entero_Positivo
        Me.txtalventalin_9.CbUserValues = Nothing
        Me.txtalventalin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_9.ForeColor = System.Drawing.Color.Black
        Me.txtalventalin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_9.Location = New System.Drawing.Point(568, 129)
        Me.txtalventalin_9.MaxLength = 50
        Me.txtalventalin_9.Name = "txtalventalin_9"
        Me.txtalventalin_9.Size = New System.Drawing.Size(31, 20)
        Me.txtalventalin_9.TabIndex = 74762
        Me.txtalventalin_9.Tag = "9"
        Me.txtalventalin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(8, 10)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx41.TabIndex = 74750
        Me.LabelEx41.Text = "Estado Línea"
        '
        'cmbalventalin_16
        '
        Me.cmbalventalin_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalventalin_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalventalin_16.BackColor = System.Drawing.Color.White
        Me.cmbalventalin_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalventalin_16.CbBuscarEntidad = "tipestadoalventalin"
        Me.cmbalventalin_16.CbBuscarPosicion = 0
        Me.cmbalventalin_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.AutoCompleteInc
        Me.cmbalventalin_16.ContextMenuStrip = Me.CMCombo
        Me.cmbalventalin_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalventalin_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalventalin_16.ForeColor = System.Drawing.Color.Black
        Me.cmbalventalin_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalventalin_16.FormattingEnabled = True
        Me.cmbalventalin_16.Location = New System.Drawing.Point(87, 7)
        Me.cmbalventalin_16.Name = "cmbalventalin_16"
        Me.cmbalventalin_16.Size = New System.Drawing.Size(168, 21)
        Me.cmbalventalin_16.TabIndex = 74751
        Me.cmbalventalin_16.Tag = "16"
        '
        'txtalventalin_8
        '
        Me.txtalventalin_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_8.CbBuscarEntidad = Nothing
        Me.txtalventalin_8.CbBuscarPosicion = 0
        Me.txtalventalin_8.CbDecimals = CType(4, Byte)
        Me.txtalventalin_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_8.CbEsRequerido = False
        Me.txtalventalin_8.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtalventalin_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalventalin_8.CbUserValues = Nothing
        Me.txtalventalin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_8.ForeColor = System.Drawing.Color.Red
        Me.txtalventalin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_8.Location = New System.Drawing.Point(619, 104)
        Me.txtalventalin_8.MaxLength = 50
        Me.txtalventalin_8.Name = "txtalventalin_8"
        Me.txtalventalin_8.ReadOnly = True
        Me.txtalventalin_8.Size = New System.Drawing.Size(81, 20)
        Me.txtalventalin_8.TabIndex = 10305
        Me.txtalventalin_8.Tag = "8"
        Me.txtalventalin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalventalin_13
        '
        Me.txtalventalin_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_13.CbBuscarEntidad = Nothing
        Me.txtalventalin_13.CbBuscarPosicion = 0
        Me.txtalventalin_13.CbDecimals = CType(4, Byte)
        Me.txtalventalin_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_13.CbEsRequerido = False
        Me.txtalventalin_13.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtalventalin_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalventalin_13.CbUserValues = Nothing
        Me.txtalventalin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_13.ForeColor = System.Drawing.Color.Red
        Me.txtalventalin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_13.Location = New System.Drawing.Point(607, 151)
        Me.txtalventalin_13.MaxLength = 50
        Me.txtalventalin_13.Name = "txtalventalin_13"
        Me.txtalventalin_13.ReadOnly = True
        Me.txtalventalin_13.Size = New System.Drawing.Size(93, 20)
        Me.txtalventalin_13.TabIndex = 10305
        Me.txtalventalin_13.Tag = "13"
        Me.txtalventalin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalventalin_7
        '
        Me.txtalventalin_7.BackColor = System.Drawing.Color.White
        Me.txtalventalin_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_7.CbBuscarEntidad = Nothing
        Me.txtalventalin_7.CbBuscarPosicion = 0
        Me.txtalventalin_7.CbDecimals = CType(2, Byte)
        Me.txtalventalin_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_7.CbEsRequerido = False
        Me.txtalventalin_7.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalventalin_7.CbTipoTexto = CLPTextBox.TipTexto.Entero_Positivo
        Me.txtalventalin_7.CbUserValues = Nothing
        Me.txtalventalin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_7.ForeColor = System.Drawing.Color.Black
        Me.txtalventalin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_7.Location = New System.Drawing.Point(619, 82)
        Me.txtalventalin_7.MaxLength = 50
        Me.txtalventalin_7.Name = "txtalventalin_7"
        Me.txtalventalin_7.Size = New System.Drawing.Size(81, 20)
        Me.txtalventalin_7.TabIndex = 10304
        Me.txtalventalin_7.Tag = "7"
        Me.txtalventalin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalventalin_5
        '
        Me.txtalventalin_5.BackColor = System.Drawing.Color.White
        Me.txtalventalin_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventalin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventalin_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtalventalin_5.CbBuscarPosicion = 3
        Me.txtalventalin_5.CbDecimals = CType(2, Byte)
        Me.txtalventalin_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventalin_5.CbEsRequerido = False
        Me.txtalventalin_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtalventalin_5.CbTipoTexto = CLPTextBox.TipTexto.Entero_Positivo
        Me.txtalventalin_5.CbUserValues = Nothing
        Me.txtalventalin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventalin_5.ForeColor = System.Drawing.Color.Black
        Me.txtalventalin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventalin_5.Location = New System.Drawing.Point(136, 51)
        Me.txtalventalin_5.Multiline = True
        Me.txtalventalin_5.Name = "txtalventalin_5"
        Me.txtalventalin_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtalventalin_5.Size = New System.Drawing.Size(382, 63)
        Me.txtalventalin_5.TabIndex = 10248
        Me.txtalventalin_5.Tag = "5"
        '
        'BtnBuscarPedVentaLinea
        '
        Me.BtnBuscarPedVentaLinea.Location = New System.Drawing.Point(160, 86)
        Me.BtnBuscarPedVentaLinea.Name = "BtnBuscarPedVentaLinea"
        Me.BtnBuscarPedVentaLinea.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPedVentaLinea.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPedVentaLinea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedVentaLinea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterScale
        Me.BtnBuscarPedVentaLinea.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPedVentaLinea.StateNormal.Back.Image"), System.Drawing.Image)

    End Sub

End Class
