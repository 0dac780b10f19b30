Partial Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PryGestion_F_General))
        '
        'BtnVisualizarDocumento
        '
        Me.BtnVisualizarDocumento.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnVisualizarDocumento.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnVisualizarDocumento.StateTracking.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnVisualizarDocumento.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnVisualizarDocumento.TabIndex = 10185
        Me.BtnVisualizarDocumento.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnVisualizarDocumento, "Visualizar Documento Word")
        Me.BtnVisualizarDocumento.Values.Text = "Visualizar Documento"
        '
        'BtnCambiarRuta
        '
        Me.BtnCambiarRuta.Location = New System.Drawing.Point(603, 92)
        Me.BtnCambiarRuta.Name = "BtnCambiarRuta"
        Me.BtnCambiarRuta.Size = New System.Drawing.Size(80, 20)
        Me.BtnCambiarRuta.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCambiarRuta.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCambiarRuta.StateDisabled.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCambiarRuta.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCambiarRuta.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCambiarRuta.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCambiarRuta.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCambiarRuta.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCambiarRuta.StateTracking.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCambiarRuta.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCambiarRuta.TabIndex = 10183
        Me.BtnCambiarRuta.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnCambiarRuta, "Cambiar Ruta Servidor")
        Me.BtnCambiarRuta.Values.Text = "Buscar Ruta"
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(608, 54)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(24, 22)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324298
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar CfgContador")
        '
        'BtnPresupuesto
        '
        Me.BtnPresupuesto.Location = New System.Drawing.Point(6, 16)
        Me.BtnPresupuesto.Name = "BtnPresupuesto"
        Me.BtnPresupuesto.Size = New System.Drawing.Size(24, 22)
        Me.BtnPresupuesto.StateDisabled.Back.Image = CType(resources.GetObject("BtnPresupuesto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnPresupuesto.StateNormal.Back.Image = CType(resources.GetObject("BtnPresupuesto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnPresupuesto.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnPresupuesto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnPresupuesto.StateNormal.Border.Image = CType(resources.GetObject("BtnPresupuesto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnPresupuesto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnPresupuesto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StatePressed.Back.Image = CType(resources.GetObject("BtnPresupuesto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnPresupuesto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnPresupuesto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnPresupuesto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateTracking.Back.Image = CType(resources.GetObject("BtnPresupuesto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnPresupuesto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnPresupuesto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnPresupuesto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPresupuesto.TabIndex = 4324299
        Me.BtnPresupuesto.Tag = "presupuesto"
        Me.ToolTip1.SetToolTip(Me.BtnPresupuesto, "Buscar Presupuesto")
        '
        'GBEstEco
        '
        Me.GBEstEco.BackColor = System.Drawing.Color.White
        Me.GBEstEco.Controls.Add(Me.BtnCerrarEstadistica)
        Me.GBEstEco.Controls.Add(Me.LabelEx43)
        Me.GBEstEco.Controls.Add(Me.txtTotalPorcentaje)
        Me.GBEstEco.Controls.Add(Me.LabelEx23)
        Me.GBEstEco.Controls.Add(Me.LabelEx21)
        Me.GBEstEco.Controls.Add(Me.LabelEx20)
        Me.GBEstEco.Controls.Add(Me.txtTotalEuros)
        Me.GBEstEco.Controls.Add(Me.txtTotHoras)
        Me.GBEstEco.Controls.Add(Me.LabelEx19)
        Me.GBEstEco.Controls.Add(Me.LabelEx13)
        Me.GBEstEco.Controls.Add(Me.LabelEx10)
        Me.GBEstEco.Controls.Add(Me.txtHorasImputadas)
        Me.GBEstEco.Controls.Add(Me.txtPrecioHora)
        Me.GBEstEco.Controls.Add(Me.txtTotFL)
        Me.GBEstEco.Controls.Add(Me.LabelEx9)
        Me.GBEstEco.Controls.Add(Me.LabelEx8)
        Me.GBEstEco.Controls.Add(Me.LabelEx7)
        Me.GBEstEco.Controls.Add(Me.txtFCL)
        Me.GBEstEco.Controls.Add(Me.txtFVL)
        Me.GBEstEco.Controls.Add(Me.ShapeContainer4)
        Me.GBEstEco.Location = New System.Drawing.Point(101, 3)
        Me.GBEstEco.Name = "GBEstEco"
        Me.GBEstEco.Size = New System.Drawing.Size(762, 156)
        Me.GBEstEco.TabIndex = 2
        Me.GBEstEco.TabStop = False
        Me.GBEstEco.Text = "Estadística Económica"
        Me.ToolTip1.SetToolTip(Me.GBEstEco, "Cerrar Estadística")
        Me.GBEstEco.Visible = False
        '
        'BtnCerrarEstadistica
        '
        Me.BtnCerrarEstadistica.Location = New System.Drawing.Point(314, 128)
        Me.BtnCerrarEstadistica.Name = "BtnCerrarEstadistica"
        Me.BtnCerrarEstadistica.Size = New System.Drawing.Size(78, 21)
        Me.BtnCerrarEstadistica.StateDisabled.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCerrarEstadistica.StateDisabled.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCerrarEstadistica.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCerrarEstadistica.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCerrarEstadistica.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCerrarEstadistica.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCerrarEstadistica.TabIndex = 4324366
        Me.BtnCerrarEstadistica.Values.Text = "Cerrar"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(650, 78)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx43.TabIndex = 4324365
        Me.LabelEx43.Text = "TOTAL %"
        Me.LabelEx43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalPorcentaje
        '
        Me.txtTotalPorcentaje.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalPorcentaje.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalPorcentaje.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalPorcentaje.CbBuscarEntidad = "personal"
        Me.txtTotalPorcentaje.CbBuscarPosicion = 4
        Me.txtTotalPorcentaje.CbDecimals = CType(2, Byte)
        Me.txtTotalPorcentaje.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalPorcentaje.CbEsRequerido = False
        Me.txtTotalPorcentaje.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtTotalPorcentaje.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalPorcentaje.CbUserValues = Nothing
        Me.txtTotalPorcentaje.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalPorcentaje.ForeColor = System.Drawing.Color.Red
        Me.txtTotalPorcentaje.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalPorcentaje.Location = New System.Drawing.Point(628, 94)
        Me.txtTotalPorcentaje.Name = "txtTotalPorcentaje"
        Me.txtTotalPorcentaje.ReadOnly = True
        Me.txtTotalPorcentaje.Size = New System.Drawing.Size(87, 20)
        Me.txtTotalPorcentaje.TabIndex = 4324364
        Me.txtTotalPorcentaje.Tag = "4"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(516, 99)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx23.TabIndex = 4324363
        Me.LabelEx23.Text = "="
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(345, 99)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx21.TabIndex = 4324362
        Me.LabelEx21.Text = "+"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(560, 78)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx20.TabIndex = 4324361
        Me.LabelEx20.Text = "TOTAL €"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalEuros
        '
        Me.txtTotalEuros.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalEuros.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalEuros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalEuros.CbBuscarEntidad = "personal"
        Me.txtTotalEuros.CbBuscarPosicion = 4
        Me.txtTotalEuros.CbDecimals = CType(2, Byte)
        Me.txtTotalEuros.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalEuros.CbEsRequerido = False
        Me.txtTotalEuros.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtTotalEuros.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalEuros.CbUserValues = Nothing
        Me.txtTotalEuros.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalEuros.ForeColor = System.Drawing.Color.Red
        Me.txtTotalEuros.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalEuros.Location = New System.Drawing.Point(538, 94)
        Me.txtTotalEuros.Name = "txtTotalEuros"
        Me.txtTotalEuros.ReadOnly = True
        Me.txtTotalEuros.Size = New System.Drawing.Size(87, 20)
        Me.txtTotalEuros.TabIndex = 4324360
        Me.txtTotalEuros.Tag = "4"
        '
        'txtTotHoras
        '
        Me.txtTotHoras.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotHoras.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotHoras.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotHoras.CbBuscarEntidad = "personal"
        Me.txtTotHoras.CbBuscarPosicion = 4
        Me.txtTotHoras.CbDecimals = CType(2, Byte)
        Me.txtTotHoras.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotHoras.CbEsRequerido = False
        Me.txtTotHoras.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtTotHoras.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotHoras.CbUserValues = Nothing
        Me.txtTotHoras.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotHoras.ForeColor = System.Drawing.Color.Red
        Me.txtTotHoras.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotHoras.Location = New System.Drawing.Point(418, 94)
        Me.txtTotHoras.Name = "txtTotHoras"
        Me.txtTotHoras.ReadOnly = True
        Me.txtTotHoras.Size = New System.Drawing.Size(87, 20)
        Me.txtTotHoras.TabIndex = 4324359
        Me.txtTotHoras.Tag = "4"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(401, 50)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx19.TabIndex = 4324358
        Me.LabelEx19.Text = "x"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(293, 62)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx13.TabIndex = 4324357
        Me.LabelEx13.Text = "Horas Imputadas"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(291, 37)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx10.TabIndex = 4324356
        Me.LabelEx10.Text = "Precio Hora"
        '
        'txtHorasImputadas
        '
        Me.txtHorasImputadas.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtHorasImputadas.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtHorasImputadas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHorasImputadas.CbBuscarEntidad = "personal"
        Me.txtHorasImputadas.CbBuscarPosicion = 4
        Me.txtHorasImputadas.CbDecimals = CType(2, Byte)
        Me.txtHorasImputadas.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtHorasImputadas.CbEsRequerido = False
        Me.txtHorasImputadas.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtHorasImputadas.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtHorasImputadas.CbUserValues = Nothing
        Me.txtHorasImputadas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtHorasImputadas.ForeColor = System.Drawing.Color.Red
        Me.txtHorasImputadas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtHorasImputadas.Location = New System.Drawing.Point(418, 60)
        Me.txtHorasImputadas.Name = "txtHorasImputadas"
        Me.txtHorasImputadas.ReadOnly = True
        Me.txtHorasImputadas.Size = New System.Drawing.Size(87, 20)
        Me.txtHorasImputadas.TabIndex = 4324355
        Me.txtHorasImputadas.Tag = "4"
        '
        'txtPrecioHora
        '
        Me.txtPrecioHora.BackColor = System.Drawing.Color.White
        Me.txtPrecioHora.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioHora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioHora.CbBuscarEntidad = "personal"
        Me.txtPrecioHora.CbBuscarPosicion = 4
        Me.txtPrecioHora.CbDecimals = CType(2, Byte)
        Me.txtPrecioHora.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioHora.CbEsRequerido = False
        Me.txtPrecioHora.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtPrecioHora.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtPrecioHora.CbUserValues = Nothing
        Me.txtPrecioHora.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioHora.ForeColor = System.Drawing.Color.Black
        Me.txtPrecioHora.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioHora.Location = New System.Drawing.Point(418, 35)
        Me.txtPrecioHora.Name = "txtPrecioHora"
        Me.txtPrecioHora.Size = New System.Drawing.Size(87, 20)
        Me.txtPrecioHora.TabIndex = 4324354
        Me.txtPrecioHora.Tag = "4"
        '
        'txtTotFL
        '
        Me.txtTotFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotFL.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotFL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotFL.CbBuscarEntidad = "personal"
        Me.txtTotFL.CbBuscarPosicion = 4
        Me.txtTotFL.CbDecimals = CType(2, Byte)
        Me.txtTotFL.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotFL.CbEsRequerido = False
        Me.txtTotFL.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtTotFL.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotFL.CbUserValues = Nothing
        Me.txtTotFL.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotFL.ForeColor = System.Drawing.Color.Red
        Me.txtTotFL.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotFL.Location = New System.Drawing.Point(195, 94)
        Me.txtTotFL.Name = "txtTotFL"
        Me.txtTotFL.ReadOnly = True
        Me.txtTotFL.Size = New System.Drawing.Size(87, 20)
        Me.txtTotFL.TabIndex = 4324353
        Me.txtTotFL.Tag = "4"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(180, 50)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx9.TabIndex = 4324351
        Me.LabelEx9.Text = "-"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 62)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(159, 13)
        Me.LabelEx8.TabIndex = 4324350
        Me.LabelEx8.Text = "Imp. Factura Compra Linea"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(9, 37)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(148, 13)
        Me.LabelEx7.TabIndex = 4324349
        Me.LabelEx7.Text = "Imp. Factura Venta Linea"
        '
        'txtFCL
        '
        Me.txtFCL.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFCL.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFCL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFCL.CbBuscarEntidad = "personal"
        Me.txtFCL.CbBuscarPosicion = 4
        Me.txtFCL.CbDecimals = CType(2, Byte)
        Me.txtFCL.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFCL.CbEsRequerido = False
        Me.txtFCL.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtFCL.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtFCL.CbUserValues = Nothing
        Me.txtFCL.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFCL.ForeColor = System.Drawing.Color.Red
        Me.txtFCL.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFCL.Location = New System.Drawing.Point(195, 60)
        Me.txtFCL.Name = "txtFCL"
        Me.txtFCL.ReadOnly = True
        Me.txtFCL.Size = New System.Drawing.Size(87, 20)
        Me.txtFCL.TabIndex = 4324348
        Me.txtFCL.Tag = "4"
        '
        'txtFVL
        '
        Me.txtFVL.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFVL.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFVL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFVL.CbBuscarEntidad = "personal"
        Me.txtFVL.CbBuscarPosicion = 4
        Me.txtFVL.CbDecimals = CType(2, Byte)
        Me.txtFVL.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFVL.CbEsRequerido = False
        Me.txtFVL.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtFVL.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtFVL.CbUserValues = Nothing
        Me.txtFVL.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFVL.ForeColor = System.Drawing.Color.Red
        Me.txtFVL.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFVL.Location = New System.Drawing.Point(195, 35)
        Me.txtFVL.Name = "txtFVL"
        Me.txtFVL.ReadOnly = True
        Me.txtFVL.Size = New System.Drawing.Size(87, 20)
        Me.txtFVL.TabIndex = 4324347
        Me.txtFVL.Tag = "4"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(3, 17)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer4.Size = New System.Drawing.Size(756, 136)
        Me.ShapeContainer4.TabIndex = 4324352
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(531, 56)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(184, 47)
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 414
        Me.LineShape2.X2 = 502
        Me.LineShape2.Y1 = 69
        Me.LineShape2.Y2 = 69
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 192
        Me.LineShape1.X2 = 280
        Me.LineShape1.Y1 = 69
        Me.LineShape1.Y2 = 69
        '
        'BtnCliente
        '
        Me.BtnCliente.Location = New System.Drawing.Point(149, 15)
        Me.BtnCliente.Name = "BtnCliente"
        Me.BtnCliente.Size = New System.Drawing.Size(24, 22)
        Me.BtnCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCliente.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCliente.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCliente.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCliente.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCliente.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCliente.TabIndex = 4324308
        Me.BtnCliente.Tag = "cliente"
        Me.ToolTip1.SetToolTip(Me.BtnCliente, "Buscar Cliente")
        '
        'UiTabPage11
        '
        Me.UiTabPage11.Controls.Add(Me.cliente_1)
        Me.UiTabPage11.Controls.Add(Me.cliente_2)
        Me.UiTabPage11.Controls.Add(Me.txtrlprycli_0)
        Me.UiTabPage11.Controls.Add(Me.txtrlprycli_1)
        Me.UiTabPage11.Controls.Add(Me.txtrlprycli_2)
        Me.UiTabPage11.Controls.Add(Me.BtnBuscarCliente)
        Me.UiTabPage11.Controls.Add(Me.LabelEx53)
        Me.UiTabPage11.Key = "rlprycli"
        Me.UiTabPage11.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage11.Name = "UiTabPage11"
        Me.UiTabPage11.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage11.TabIndex = 16
        Me.UiTabPage11.Tag = "400"
        Me.UiTabPage11.Text = "Cliente"
        '
        'cliente_1
        '
        Me.cliente_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cliente_1.CbBuscarEntidad = "Cliente"
        Me.cliente_1.CbBuscarPosicion = 1
        Me.cliente_1.CbDecimals = CType(2, Byte)
        Me.cliente_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cliente_1.CbEsRequerido = False
        Me.cliente_1.CbFormat = CLPTextBox.tbFormats.Entero
        Me.cliente_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cliente_1.CbUserValues = Nothing
        Me.cliente_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cliente_1.ForeColor = System.Drawing.Color.Red
        Me.cliente_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.cliente_1.Location = New System.Drawing.Point(98, 53)
        Me.cliente_1.Name = "cliente_1"
        Me.cliente_1.ReadOnly = True
        Me.cliente_1.Size = New System.Drawing.Size(379, 20)
        Me.cliente_1.TabIndex = 10234
        Me.cliente_1.Tag = "3"
        '
        'cliente_2
        '
        Me.cliente_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cliente_2.CbBuscarEntidad = "Cliente"
        Me.cliente_2.CbBuscarPosicion = 2
        Me.cliente_2.CbDecimals = CType(2, Byte)
        Me.cliente_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cliente_2.CbEsRequerido = False
        Me.cliente_2.CbFormat = CLPTextBox.tbFormats.Entero
        Me.cliente_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cliente_2.CbUserValues = Nothing
        Me.cliente_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cliente_2.ForeColor = System.Drawing.Color.Red
        Me.cliente_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cliente_2.Location = New System.Drawing.Point(160, 53)
        Me.cliente_2.Name = "cliente_2"
        Me.cliente_2.ReadOnly = True
        Me.cliente_2.Size = New System.Drawing.Size(317, 20)
        Me.cliente_2.TabIndex = 10234
        Me.cliente_2.Tag = "4"
        '
        'txtrlprycli_0
        '
        Me.txtrlprycli_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprycli_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprycli_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlprycli_0.CbBuscarEntidad = Nothing
        Me.txtrlprycli_0.CbBuscarPosicion = 0
        Me.txtrlprycli_0.CbDecimals = CType(2, Byte)
        Me.txtrlprycli_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlprycli_0.CbEsRequerido = False
        Me.txtrlprycli_0.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtrlprycli_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlprycli_0.CbUserValues = Nothing
        Me.txtrlprycli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlprycli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlprycli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlprycli_0.Location = New System.Drawing.Point(117, 53)
        Me.txtrlprycli_0.Name = "txtrlprycli_0"
        Me.txtrlprycli_0.ReadOnly = True
        Me.txtrlprycli_0.Size = New System.Drawing.Size(26, 20)
        Me.txtrlprycli_0.TabIndex = 10241
        Me.txtrlprycli_0.Tag = "0"
        '
        'txtrlprycli_1
        '
        Me.txtrlprycli_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprycli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprycli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlprycli_1.CbBuscarEntidad = Nothing
        Me.txtrlprycli_1.CbBuscarPosicion = 0
        Me.txtrlprycli_1.CbDecimals = CType(2, Byte)
        Me.txtrlprycli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlprycli_1.CbEsRequerido = False
        Me.txtrlprycli_1.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtrlprycli_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlprycli_1.CbUserValues = Nothing
        Me.txtrlprycli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlprycli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlprycli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlprycli_1.Location = New System.Drawing.Point(162, 53)
        Me.txtrlprycli_1.Name = "txtrlprycli_1"
        Me.txtrlprycli_1.ReadOnly = True
        Me.txtrlprycli_1.Size = New System.Drawing.Size(26, 20)
        Me.txtrlprycli_1.TabIndex = 10240
        Me.txtrlprycli_1.Tag = "1"
        '
        'txtrlprycli_2
        '
        Me.txtrlprycli_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprycli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlprycli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlprycli_2.CbBuscarEntidad = "Cliente"
        Me.txtrlprycli_2.CbBuscarPosicion = 0
        Me.txtrlprycli_2.CbDecimals = CType(2, Byte)
        Me.txtrlprycli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlprycli_2.CbEsRequerido = False
        Me.txtrlprycli_2.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtrlprycli_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlprycli_2.CbUserValues = Nothing
        Me.txtrlprycli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlprycli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlprycli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlprycli_2.Location = New System.Drawing.Point(206, 53)
        Me.txtrlprycli_2.Name = "txtrlprycli_2"
        Me.txtrlprycli_2.ReadOnly = True
        Me.txtrlprycli_2.Size = New System.Drawing.Size(26, 20)
        Me.txtrlprycli_2.TabIndex = 10239
        Me.txtrlprycli_2.Tag = "2"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(95, 35)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx53.TabIndex = 10235
        Me.LabelEx53.Text = "Nombre Cliente"
        '
        'UiTabPage12
        '
        Me.UiTabPage12.Controls.Add(Me.personal_4)
        Me.UiTabPage12.Controls.Add(Me.personal_6)
        Me.UiTabPage12.Controls.Add(Me.personal_5)
        Me.UiTabPage12.Controls.Add(Me.txtrlpryper_0)
        Me.UiTabPage12.Controls.Add(Me.txtrlpryper_1)
        Me.UiTabPage12.Controls.Add(Me.txtrlpryper_2)
        Me.UiTabPage12.Controls.Add(Me.BtnBuscarPersonal1)
        Me.UiTabPage12.Controls.Add(Me.LabelEx22)
        Me.UiTabPage12.Key = "rlpryper"
        Me.UiTabPage12.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage12.Name = "UiTabPage12"
        Me.UiTabPage12.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage12.TabIndex = 17
        Me.UiTabPage12.Tag = "400"
        Me.UiTabPage12.Text = "Personal"
        '
        'personal_4
        '
        Me.personal_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_4.CbBuscarEntidad = "Personal"
        Me.personal_4.CbBuscarPosicion = 1
        Me.personal_4.CbDecimals = CType(2, Byte)
        Me.personal_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_4.CbEsRequerido = False
        Me.personal_4.CbFormat = CLPTextBox.tbFormats.Entero
        Me.personal_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_4.CbUserValues = Nothing
        Me.personal_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_4.ForeColor = System.Drawing.Color.Red
        Me.personal_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_4.Location = New System.Drawing.Point(61, 46)
        Me.personal_4.Name = "personal_4"
        Me.personal_4.ReadOnly = True
        Me.personal_4.Size = New System.Drawing.Size(458, 20)
        Me.personal_4.TabIndex = 10242
        Me.personal_4.Tag = "3"
        '
        'personal_6
        '
        Me.personal_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_6.CbBuscarEntidad = "Personal"
        Me.personal_6.CbBuscarPosicion = 0
        Me.personal_6.CbDecimals = CType(2, Byte)
        Me.personal_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_6.CbEsRequerido = False
        Me.personal_6.CbFormat = CLPTextBox.tbFormats.Entero
        Me.personal_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_6.CbUserValues = Nothing
        Me.personal_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_6.ForeColor = System.Drawing.Color.Red
        Me.personal_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_6.Location = New System.Drawing.Point(396, 46)
        Me.personal_6.Name = "personal_6"
        Me.personal_6.ReadOnly = True
        Me.personal_6.Size = New System.Drawing.Size(100, 20)
        Me.personal_6.TabIndex = 10249
        Me.personal_6.Tag = "5"
        '
        'personal_5
        '
        Me.personal_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_5.CbBuscarEntidad = "Personal"
        Me.personal_5.CbBuscarPosicion = 0
        Me.personal_5.CbDecimals = CType(2, Byte)
        Me.personal_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_5.CbEsRequerido = False
        Me.personal_5.CbFormat = CLPTextBox.tbFormats.Entero
        Me.personal_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_5.CbUserValues = Nothing
        Me.personal_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_5.ForeColor = System.Drawing.Color.Red
        Me.personal_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_5.Location = New System.Drawing.Point(281, 46)
        Me.personal_5.Name = "personal_5"
        Me.personal_5.ReadOnly = True
        Me.personal_5.Size = New System.Drawing.Size(100, 20)
        Me.personal_5.TabIndex = 10248
        Me.personal_5.Tag = "4"
        '
        'txtrlpryper_0
        '
        Me.txtrlpryper_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpryper_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpryper_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpryper_0.CbBuscarEntidad = Nothing
        Me.txtrlpryper_0.CbBuscarPosicion = 0
        Me.txtrlpryper_0.CbDecimals = CType(2, Byte)
        Me.txtrlpryper_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpryper_0.CbEsRequerido = False
        Me.txtrlpryper_0.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtrlpryper_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpryper_0.CbUserValues = Nothing
        Me.txtrlpryper_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpryper_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlpryper_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpryper_0.Location = New System.Drawing.Point(80, 46)
        Me.txtrlpryper_0.Name = "txtrlpryper_0"
        Me.txtrlpryper_0.ReadOnly = True
        Me.txtrlpryper_0.Size = New System.Drawing.Size(26, 20)
        Me.txtrlpryper_0.TabIndex = 10247
        Me.txtrlpryper_0.Tag = "0"
        '
        'txtrlpryper_1
        '
        Me.txtrlpryper_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpryper_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))

    End Sub

End Class
