Partial Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaVenta_F_General))
        '
        'BtnBuscarTalla
        '
        Me.BtnBuscarTalla.Name = "BtnBuscarTalla"
        Me.BtnBuscarTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarTalla.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.TabIndex = 4324332
        Me.BtnBuscarTalla.Values.Text = ""
        '
        'Btn_Pry
        '
        Me.Btn_Pry.Location = New System.Drawing.Point(485, 167)
        Me.Btn_Pry.Name = "Btn_Pry"
        Me.Btn_Pry.Size = New System.Drawing.Size(26, 24)
        Me.Btn_Pry.StateCommon.Back.Image = CType(resources.GetObject("Btn_Pry.StateCommon.Back.Image"), System.Drawing.Image)
        Me.Btn_Pry.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.Btn_Pry.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Pry.TabIndex = 4324324
        Me.Btn_Pry.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.Btn_Pry, "Asignar Proyecto")
        Me.Btn_Pry.Values.Text = ""
        '
        'LabelEx53
        '
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(687, 80)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx53.TabIndex = 74787
        Me.LabelEx53.Text = "U"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx53.Visible = False
        '
        'LabelEx54
        '
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(687, 147)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx54.TabIndex = 74786
        Me.LabelEx54.Text = "€"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx55
        '
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(687, 172)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx55.TabIndex = 74785
        Me.LabelEx55.Text = "€"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx56
        '
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(687, 101)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx56.TabIndex = 74784
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx57
        '
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(687, 125)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx57.TabIndex = 74783
        Me.LabelEx57.Text = "€"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(14, 174)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx48.TabIndex = 74782
        Me.LabelEx48.Text = "Seguimiento Precio"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(14, 150)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74781
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtfaventalin_17
        '
        Me.txtfaventalin_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_17.CbBuscarEntidad = Nothing
        Me.txtfaventalin_17.CbBuscarPosicion = 0
        Me.txtfaventalin_17.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_17.CbEsRequerido = False
        Me.txtfaventalin_17.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_17.CbUserValues = Nothing
        Me.txtfaventalin_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_17.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_17.Location = New System.Drawing.Point(58, 146)
        Me.txtfaventalin_17.MaxLength = 50
        Me.txtfaventalin_17.Name = "txtfaventalin_17"
        Me.txtfaventalin_17.ReadOnly = True
        Me.txtfaventalin_17.Size = New System.Drawing.Size(269, 20)
        Me.txtfaventalin_17.TabIndex = 74780
        Me.txtfaventalin_17.Tag = "17"
        '
        'txtfaventalin_18
        '
        Me.txtfaventalin_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_18.CbBuscarEntidad = Nothing
        Me.txtfaventalin_18.CbBuscarPosicion = 0
        Me.txtfaventalin_18.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_18.CbEsRequerido = False
        Me.txtfaventalin_18.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_18.CbUserValues = Nothing
        Me.txtfaventalin_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_18.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_18.Location = New System.Drawing.Point(131, 171)
        Me.txtfaventalin_18.MaxLength = 50
        Me.txtfaventalin_18.Name = "txtfaventalin_18"
        Me.txtfaventalin_18.ReadOnly = True
        Me.txtfaventalin_18.Size = New System.Drawing.Size(196, 20)
        Me.txtfaventalin_18.TabIndex = 74779
        Me.txtfaventalin_18.Tag = "18"
        '
        'txtfaventalin_7
        '
        Me.txtfaventalin_7.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_7.CbBuscarEntidad = Nothing
        Me.txtfaventalin_7.CbBuscarPosicion = 0
        Me.txtfaventalin_7.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_7.CbEsRequerido = False
        Me.txtfaventalin_7.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfaventalin_7.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtfaventalin_7.CbUserValues = Nothing
        Me.txtfaventalin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_7.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_7.Location = New System.Drawing.Point(607, 99)
        Me.txtfaventalin_7.MaxLength = 50
        Me.txtfaventalin_7.Name = "txtfaventalin_7"
        Me.txtfaventalin_7.Size = New System.Drawing.Size(79, 20)
        Me.txtfaventalin_7.TabIndex = 4
        Me.txtfaventalin_7.Tag = "7"
        Me.txtfaventalin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventalin_6
        '
        Me.txtfaventalin_6.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_6.CbBuscarEntidad = Nothing
        Me.txtfaventalin_6.CbBuscarPosicion = 0
        Me.txtfaventalin_6.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_6.CbEsRequerido = False
        Me.txtfaventalin_6.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfaventalin_6.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtfaventalin_6.CbUserValues = Nothing
        Me.txtfaventalin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_6.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_6.Location = New System.Drawing.Point(607, 76)
        Me.txtfaventalin_6.MaxLength = 50
        Me.txtfaventalin_6.Name = "txtfaventalin_6"
        Me.txtfaventalin_6.Size = New System.Drawing.Size(79, 20)
        Me.txtfaventalin_6.TabIndex = 3
        Me.txtfaventalin_6.Tag = "6"
        Me.txtfaventalin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventalin_9
        '
        Me.txtfaventalin_9.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_9.CbBuscarEntidad = Nothing
        Me.txtfaventalin_9.CbBuscarPosicion = 0
        Me.txtfaventalin_9.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_9.CbEsRequerido = False
        Me.txtfaventalin_9.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfaventalin_9.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtfaventalin_9.CbUserValues = Nothing
        Me.txtfaventalin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_9.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_9.Location = New System.Drawing.Point(555, 145)
        Me.txtfaventalin_9.MaxLength = 50
        Me.txtfaventalin_9.Name = "txtfaventalin_9"
        Me.txtfaventalin_9.Size = New System.Drawing.Size(31, 20)
        Me.txtfaventalin_9.TabIndex = 5
        Me.txtfaventalin_9.Tag = "9"
        Me.txtfaventalin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventalin_5
        '
        Me.txtfaventalin_5.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_5.CbBuscarEntidad = Nothing
        Me.txtfaventalin_5.CbBuscarPosicion = 0
        Me.txtfaventalin_5.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_5.CbEsRequerido = False
        Me.txtfaventalin_5.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_5.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtfaventalin_5.CbUserValues = Nothing
        Me.txtfaventalin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_5.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_5.Location = New System.Drawing.Point(131, 19)
        Me.txtfaventalin_5.Multiline = True
        Me.txtfaventalin_5.Name = "txtfaventalin_5"
        Me.txtfaventalin_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtfaventalin_5.Size = New System.Drawing.Size(380, 66)
        Me.txtfaventalin_5.TabIndex = 10000
        Me.txtfaventalin_5.Tag = "5"
        '
        'BtnBuscarAlVenta
        '
        Me.BtnBuscarAlVenta.Location = New System.Drawing.Point(157, 59)
        Me.BtnBuscarAlVenta.Name = "BtnBuscarAlVenta"
        Me.BtnBuscarAlVenta.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlVenta.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlVenta.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlVenta.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlVenta.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlVenta.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlVenta.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlVenta.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlVenta.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlVenta.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlVenta.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlVenta.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlVenta.TabIndex = 10285
        Me.BtnBuscarAlVenta.Tag = "alventalin"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(245, 45)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx14.TabIndex = 10280
        Me.LabelEx14.Text = "Alb. Venta"
        '
        'txtfaventalin_15
        '
        Me.txtfaventalin_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_15.CbBuscarEntidad = "alventalin"
        Me.txtfaventalin_15.CbBuscarPosicion = 0
        Me.txtfaventalin_15.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_15.CbEsRequerido = False
        Me.txtfaventalin_15.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_15.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_15.CbUserValues = Nothing
        Me.txtfaventalin_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_15.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_15.Location = New System.Drawing.Point(191, 62)
        Me.txtfaventalin_15.Name = "txtfaventalin_15"
        Me.txtfaventalin_15.ReadOnly = True
        Me.txtfaventalin_15.Size = New System.Drawing.Size(67, 20)
        Me.txtfaventalin_15.TabIndex = 10303
        Me.txtfaventalin_15.Tag = "15"
        '
        'txtfaventalin_4
        '
        Me.txtfaventalin_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_4.CbBuscarEntidad = "CntFacturable"
        Me.txtfaventalin_4.CbBuscarPosicion = 0
        Me.txtfaventalin_4.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_4.CbEsRequerido = False
        Me.txtfaventalin_4.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_4.CbUserValues = Nothing
        Me.txtfaventalin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_4.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_4.Location = New System.Drawing.Point(252, 37)
        Me.txtfaventalin_4.Name = "txtfaventalin_4"
        Me.txtfaventalin_4.ReadOnly = True
        Me.txtfaventalin_4.Size = New System.Drawing.Size(28, 20)
        Me.txtfaventalin_4.TabIndex = 10301
        Me.txtfaventalin_4.Tag = "4"
        '
        'txtfaventalin_13
        '
        Me.txtfaventalin_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_13.CbBuscarEntidad = Nothing
        Me.txtfaventalin_13.CbBuscarPosicion = 0
        Me.txtfaventalin_13.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_13.CbEsRequerido = False
        Me.txtfaventalin_13.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfaventalin_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_13.CbUserValues = Nothing
        Me.txtfaventalin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_13.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_13.Location = New System.Drawing.Point(595, 169)
        Me.txtfaventalin_13.MaxLength = 50
        Me.txtfaventalin_13.Name = "txtfaventalin_13"
        Me.txtfaventalin_13.ReadOnly = True
        Me.txtfaventalin_13.Size = New System.Drawing.Size(91, 20)
        Me.txtfaventalin_13.TabIndex = 10293
        Me.txtfaventalin_13.Tag = "13"
        Me.txtfaventalin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbfaventalin_11
        '
        Me.cmbfaventalin_11.BackColor = System.Drawing.Color.White
        Me.cmbfaventalin_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventalin_11.CbBuscarEntidad = "tipiva"
        Me.cmbfaventalin_11.CbBuscarPosicion = 0
        Me.cmbfaventalin_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbfaventalin_11.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventalin_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventalin_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventalin_11.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventalin_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventalin_11.FormattingEnabled = True
        Me.cmbfaventalin_11.Location = New System.Drawing.Point(322, 27)
        Me.cmbfaventalin_11.Name = "cmbfaventalin_11"
        Me.cmbfaventalin_11.Size = New System.Drawing.Size(95, 21)
        Me.cmbfaventalin_11.TabIndex = 5
        Me.cmbfaventalin_11.Tag = "11"
        '
        'txtfaventalin_8
        '
        Me.txtfaventalin_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_8.CbBuscarEntidad = Nothing
        Me.txtfaventalin_8.CbBuscarPosicion = 0
        Me.txtfaventalin_8.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_8.CbEsRequerido = False
        Me.txtfaventalin_8.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfaventalin_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_8.CbUserValues = Nothing
        Me.txtfaventalin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_8.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_8.Location = New System.Drawing.Point(607, 122)
        Me.txtfaventalin_8.MaxLength = 50
        Me.txtfaventalin_8.Name = "txtfaventalin_8"
        Me.txtfaventalin_8.ReadOnly = True
        Me.txtfaventalin_8.Size = New System.Drawing.Size(79, 20)
        Me.txtfaventalin_8.TabIndex = 10288
        Me.txtfaventalin_8.Tag = "8"
        Me.txtfaventalin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventalin_10
        '
        Me.txtfaventalin_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_10.CbBuscarEntidad = Nothing
        Me.txtfaventalin_10.CbBuscarPosicion = 0
        Me.txtfaventalin_10.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_10.CbEsRequerido = False
        Me.txtfaventalin_10.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtfaventalin_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_10.CbUserValues = Nothing
        Me.txtfaventalin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_10.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_10.Location = New System.Drawing.Point(607, 145)
        Me.txtfaventalin_10.MaxLength = 50
        Me.txtfaventalin_10.Name = "txtfaventalin_10"
        Me.txtfaventalin_10.ReadOnly = True
        Me.txtfaventalin_10.Size = New System.Drawing.Size(79, 20)
        Me.txtfaventalin_10.TabIndex = 10290
        Me.txtfaventalin_10.Tag = "10"
        Me.txtfaventalin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(520, 171)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10296
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(520, 150)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10295
        Me.LabelEx17.Text = "Desc.            %:"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(520, 124)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10294
        Me.LabelEx15.Text = "SubTotal:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx22
        '
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(520, 100)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx22.TabIndex = 10300
        Me.LabelEx22.Text = "Precio Unit.:"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx23
        '
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(532, 80)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx23.TabIndex = 10299
        Me.LabelEx23.Text = "C. V.:"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(12, 63)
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
        Me.RadioButMaterial.Location = New System.Drawing.Point(12, 42)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 10287
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(100, 15)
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
        Me.BtnBusquedaEspecial.TabIndex = 1
        Me.BtnBusquedaEspecial.Values.Text = ""
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(134, 3)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx33.TabIndex = 10284
        Me.LabelEx33.Text = "Descripción Línea"
        '
        'txtfaventalin_3
        '
        Me.txtfaventalin_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_3.CbBuscarEntidad = "MaterialVenta"
        Me.txtfaventalin_3.CbBuscarPosicion = 0
        Me.txtfaventalin_3.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_3.CbEsRequerido = False
        Me.txtfaventalin_3.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_3.CbUserValues = Nothing
        Me.txtfaventalin_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_3.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_3.Location = New System.Drawing.Point(218, 37)
        Me.txtfaventalin_3.Name = "txtfaventalin_3"
        Me.txtfaventalin_3.ReadOnly = True
        Me.txtfaventalin_3.Size = New System.Drawing.Size(28, 20)
        Me.txtfaventalin_3.TabIndex = 10283
        Me.txtfaventalin_3.Tag = "3"
        '
        'txtfaventalin_14
        '
        Me.txtfaventalin_14.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_14.CbBuscarEntidad = Nothing
        Me.txtfaventalin_14.CbBuscarPosicion = 0
        Me.txtfaventalin_14.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_14.CbEsRequerido = False
        Me.txtfaventalin_14.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_14.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtfaventalin_14.CbUserValues = Nothing
        Me.txtfaventalin_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_14.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_14.Location = New System.Drawing.Point(13, 103)
        Me.txtfaventalin_14.Multiline = True
        Me.txtfaventalin_14.Name = "txtfaventalin_14"
        Me.txtfaventalin_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtfaventalin_14.Size = New System.Drawing.Size(314, 40)
        Me.txtfaventalin_14.TabIndex = 6
        Me.txtfaventalin_14.Tag = "14"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(16, 88)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx25.TabIndex = 10282
        Me.LabelEx25.Text = "Observaciones"
        '
        'txtfaventalin_2
        '
        Me.txtfaventalin_2.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_2.CbBuscarEntidad = Nothing
        Me.txtfaventalin_2.CbBuscarPosicion = 0
        Me.txtfaventalin_2.CbDecimals = CType(0, Byte)
        Me.txtfaventalin_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_2.CbEsRequerido = False
        Me.txtfaventalin_2.CbFormat = CLPTextBox.tbFormats.Int09
        Me.txtfaventalin_2.CbTipoTexto = CLPTextBox.TipTexto.Decimal
        Me.txtfaventalin_2.CbUserValues = Nothing
        Me.txtfaventalin_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_2.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_2.Location = New System.Drawing.Point(13, 16)
        Me.txtfaventalin_2.MaxLength = 50
        Me.txtfaventalin_2.Name = "txtfaventalin_2"
        Me.txtfaventalin_2.Size = New System.Drawing.Size(51, 20)
        Me.txtfaventalin_2.TabIndex = 0
        Me.txtfaventalin_2.Tag = "2"
        Me.txtfaventalin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(10, 0)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx36.TabIndex = 10280
        Me.LabelEx36.Text = "Orden"
        '
        'txtfaventalin_1
        '
        Me.txtfaventalin_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_1.CbBuscarEntidad = Nothing
        Me.txtfaventalin_1.CbBuscarPosicion = 0
        Me.txtfaventalin_1.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_1.CbEsRequerido = False
        Me.txtfaventalin_1.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_1.CbUserValues = Nothing
        Me.txtfaventalin_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_1.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_1.Location = New System.Drawing.Point(188, 37)
        Me.txtfaventalin_1.Name = "txtfaventalin_1"
        Me.txtfaventalin_1.ReadOnly = True
        Me.txtfaventalin_1.Size = New System.Drawing.Size(24, 20)
        Me.txtfaventalin_1.TabIndex = 192
        Me.txtfaventalin_1.Tag = "1"
        '
        'txtfaventalin_0
        '
        Me.txtfaventalin_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_0.CbBuscarEntidad = Nothing
        Me.txtfaventalin_0.CbBuscarPosicion = 0
        Me.txtfaventalin_0.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_0.CbEsRequerido = False
        Me.txtfaventalin_0.CbFormat = CLPTextBox.tbFormats.General
        Me.txtfaventalin_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfaventalin_0.CbUserValues = Nothing
        Me.txtfaventalin_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_0.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_0.Location = New System.Drawing.Point(162, 37)
        Me.txtfaventalin_0.Name = "txtfaventalin_0"
        Me.txtfaventalin_0.ReadOnly = True
        Me.txtfaventalin_0.Size = New System.Drawing.Size(24, 20)
        Me.txtfaventalin_0.TabIndex = 188
        Me.txtfaventalin_0.Tag = "0"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer1.TabIndex = 10302
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(11, 39)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(116, 44)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(516, 50)

    End Sub

End Class
