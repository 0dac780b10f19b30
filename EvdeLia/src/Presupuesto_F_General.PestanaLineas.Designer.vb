Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx36)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_1)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_0)
        Me.UiTabPage2.Key = "prelinea"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "160"
        Me.UiTabPage2.Text = "Líneas"
        '
        'Btn_Pry
        '
        Me.Btn_Pry.Location = New System.Drawing.Point(16, 213)
        Me.Btn_Pry.Name = "Btn_Pry"
        Me.Btn_Pry.Size = New System.Drawing.Size(109, 21)
        Me.Btn_Pry.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Pry.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Pry.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Pry.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Pry.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Pry.TabIndex = 4324322
        Me.Btn_Pry.Tag = "CfgContador"
        Me.Btn_Pry.Values.Text = "Asignar Proyecto"
        Me.Btn_Pry.Visible = False
        '
        'LabelEx72
        '
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(524, 1)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx72.TabIndex = 10272
        Me.LabelEx72.Text = "Cantidad:"
        Me.LabelEx72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtprelinea_19
        '
        Me.txtprelinea_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_19.CbBuscarEntidad = Nothing
        Me.txtprelinea_19.CbBuscarPosicion = 0
        Me.txtprelinea_19.CbDecimals = CType(2, Byte)
        Me.txtprelinea_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_19.CbEsRequerido = False
        Me.txtprelinea_19.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_19.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_19.CbUserValues = Nothing
        Me.txtprelinea_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_19.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_19.Location = New System.Drawing.Point(621, 61)
        Me.txtprelinea_19.MaxLength = 50
        Me.txtprelinea_19.Name = "txtprelinea_19"
        Me.txtprelinea_19.ReadOnly = True
        Me.txtprelinea_19.Size = New System.Drawing.Size(82, 20)
        Me.txtprelinea_19.TabIndex = 74786
        Me.txtprelinea_19.Tag = "19"
        Me.txtprelinea_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(533, 64)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx21.TabIndex = 74788
        Me.LabelEx21.Text = "Pedida :"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtprelinea_18
        '
        Me.txtprelinea_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_18.CbBuscarEntidad = Nothing
        Me.txtprelinea_18.CbBuscarPosicion = 0
        Me.txtprelinea_18.CbDecimals = CType(2, Byte)
        Me.txtprelinea_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_18.CbEsRequerido = False
        Me.txtprelinea_18.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_18.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_18.CbUserValues = Nothing
        Me.txtprelinea_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_18.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_18.Location = New System.Drawing.Point(621, 38)
        Me.txtprelinea_18.MaxLength = 50
        Me.txtprelinea_18.Name = "txtprelinea_18"
        Me.txtprelinea_18.ReadOnly = True
        Me.txtprelinea_18.Size = New System.Drawing.Size(82, 20)
        Me.txtprelinea_18.TabIndex = 74785
        Me.txtprelinea_18.Tag = "18"
        Me.txtprelinea_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx71
        '
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(533, 41)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx71.TabIndex = 74787
        Me.LabelEx71.Text = "Pte. Pedir :"
        Me.LabelEx71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtprelinea_5
        '
        Me.txtprelinea_5.BackColor = System.Drawing.Color.White
        Me.txtprelinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtprelinea_5.CbBuscarPosicion = 0
        Me.txtprelinea_5.CbDecimals = CType(2, Byte)
        Me.txtprelinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_5.CbEsRequerido = False
        Me.txtprelinea_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_5.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtprelinea_5.CbUserValues = Nothing
        Me.txtprelinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_5.Location = New System.Drawing.Point(136, 51)
        Me.txtprelinea_5.Multiline = True
        Me.txtprelinea_5.Name = "txtprelinea_5"
        Me.txtprelinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprelinea_5.Size = New System.Drawing.Size(375, 68)
        Me.txtprelinea_5.TabIndex = 10234
        Me.txtprelinea_5.Tag = "5"
        '
        'LabelEx55
        '
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(414, 76)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx55.TabIndex = 74784
        Me.LabelEx55.Text = "u"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx55.Visible = False
        '
        'LabelEx56
        '
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(702, 142)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx56.TabIndex = 74783
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx57
        '
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(702, 166)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx57.TabIndex = 74782
        Me.LabelEx57.Text = "€"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx58
        '
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(702, 95)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx58.TabIndex = 74781
        Me.LabelEx58.Text = "€"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx59
        '
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(702, 119)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx59.TabIndex = 74780
        Me.LabelEx59.Text = "€"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(394, 221)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx49.TabIndex = 74770
        Me.LabelEx49.Text = "Seguimiento Precio"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(470, 196)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74769
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtprelinea_16
        '
        Me.txtprelinea_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_16.CbBuscarEntidad = Nothing
        Me.txtprelinea_16.CbBuscarPosicion = 0
        Me.txtprelinea_16.CbDecimals = CType(2, Byte)
        Me.txtprelinea_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_16.CbEsRequerido = False
        Me.txtprelinea_16.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_16.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_16.CbUserValues = Nothing
        Me.txtprelinea_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_16.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_16.Location = New System.Drawing.Point(513, 191)
        Me.txtprelinea_16.MaxLength = 50
        Me.txtprelinea_16.Name = "txtprelinea_16"
        Me.txtprelinea_16.ReadOnly = True
        Me.txtprelinea_16.Size = New System.Drawing.Size(208, 20)
        Me.txtprelinea_16.TabIndex = 74768
        Me.txtprelinea_16.Tag = "16"
        '
        'txtprelinea_17
        '
        Me.txtprelinea_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_17.CbBuscarEntidad = Nothing
        Me.txtprelinea_17.CbBuscarPosicion = 0
        Me.txtprelinea_17.CbDecimals = CType(2, Byte)
        Me.txtprelinea_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_17.CbEsRequerido = False
        Me.txtprelinea_17.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_17.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_17.CbUserValues = Nothing
        Me.txtprelinea_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_17.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_17.Location = New System.Drawing.Point(513, 214)
        Me.txtprelinea_17.MaxLength = 50
        Me.txtprelinea_17.Name = "txtprelinea_17"
        Me.txtprelinea_17.ReadOnly = True
        Me.txtprelinea_17.Size = New System.Drawing.Size(208, 20)
        Me.txtprelinea_17.TabIndex = 74767
        Me.txtprelinea_17.Tag = "17"
        '
        'txtprelinea_6
        '
        Me.txtprelinea_6.BackColor = System.Drawing.Color.White
        Me.txtprelinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_6.CbBuscarEntidad = Nothing
        Me.txtprelinea_6.CbBuscarPosicion = 0
        Me.txtprelinea_6.CbDecimals = CType(2, Byte)
        Me.txtprelinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_6.CbEsRequerido = False
        Me.txtprelinea_6.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_6.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtprelinea_6.CbUserValues = Nothing
        Me.txtprelinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_6.Location = New System.Drawing.Point(621, 15)
        Me.txtprelinea_6.MaxLength = 50
        Me.txtprelinea_6.Name = "txtprelinea_6"
        Me.txtprelinea_6.Size = New System.Drawing.Size(82, 20)
        Me.txtprelinea_6.TabIndex = 74763
        Me.txtprelinea_6.Tag = "6"
        Me.txtprelinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprelinea_7
        '
        Me.txtprelinea_7.BackColor = System.Drawing.Color.White
        Me.txtprelinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_7.CbBuscarEntidad = Nothing
        Me.txtprelinea_7.CbBuscarPosicion = 0
        Me.txtprelinea_7.CbDecimals = CType(2, Byte)
        Me.txtprelinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_7.CbEsRequerido = False
        Me.txtprelinea_7.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_7.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtprelinea_7.CbUserValues = Nothing
        Me.txtprelinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_7.Location = New System.Drawing.Point(621, 92)
        Me.txtprelinea_7.MaxLength = 50
        Me.txtprelinea_7.Name = "txtprelinea_7"
        Me.txtprelinea_7.Size = New System.Drawing.Size(80, 20)
        Me.txtprelinea_7.TabIndex = 74763
        Me.txtprelinea_7.Tag = "7"
        Me.txtprelinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprelinea_8
        '
        Me.txtprelinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_8.CbBuscarEntidad = Nothing
        Me.txtprelinea_8.CbBuscarPosicion = 0
        Me.txtprelinea_8.CbDecimals = CType(2, Byte)
        Me.txtprelinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_8.CbEsRequerido = False
        Me.txtprelinea_8.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_8.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_8.CbUserValues = Nothing
        Me.txtprelinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_8.Location = New System.Drawing.Point(621, 115)
        Me.txtprelinea_8.MaxLength = 50
        Me.txtprelinea_8.Name = "txtprelinea_8"
        Me.txtprelinea_8.ReadOnly = True
        Me.txtprelinea_8.Size = New System.Drawing.Size(80, 20)
        Me.txtprelinea_8.TabIndex = 74763
        Me.txtprelinea_8.Tag = "8"
        Me.txtprelinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprelinea_13
        '
        Me.txtprelinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_13.CbBuscarEntidad = Nothing
        Me.txtprelinea_13.CbBuscarPosicion = 0
        Me.txtprelinea_13.CbDecimals = CType(2, Byte)
        Me.txtprelinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_13.CbEsRequerido = False
        Me.txtprelinea_13.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_13.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_13.CbUserValues = Nothing
        Me.txtprelinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_13.Location = New System.Drawing.Point(609, 162)
        Me.txtprelinea_13.MaxLength = 50
        Me.txtprelinea_13.Name = "txtprelinea_13"
        Me.txtprelinea_13.ReadOnly = True
        Me.txtprelinea_13.Size = New System.Drawing.Size(92, 20)
        Me.txtprelinea_13.TabIndex = 74762
        Me.txtprelinea_13.Tag = "13"
        Me.txtprelinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx31
        '
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(596, 142)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(23, 13)
        Me.LabelEx31.TabIndex = 74753
        Me.LabelEx31.Text = "%"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(5, 12)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx25.TabIndex = 10242
        Me.LabelEx25.Text = "Estado Línea"
        '
        'cmbprelinea_15
        '
        Me.cmbprelinea_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprelinea_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprelinea_15.BackColor = System.Drawing.Color.White
        Me.cmbprelinea_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprelinea_15.CbBuscarEntidad = "tipestadoprelinea"
        Me.cmbprelinea_15.CbBuscarPosicion = 0
        Me.cmbprelinea_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfabetico
        Me.cmbprelinea_15.ContextMenuStrip = Me.CMCombo
        Me.cmbprelinea_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprelinea_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprelinea_15.ForeColor = System.Drawing.Color.Black
        Me.cmbprelinea_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprelinea_15.FormattingEnabled = True
        Me.cmbprelinea_15.Location = New System.Drawing.Point(89, 9)
        Me.cmbprelinea_15.Name = "cmbprelinea_15"
        Me.cmbprelinea_15.Size = New System.Drawing.Size(168, 21)
        Me.cmbprelinea_15.TabIndex = 74747
        Me.cmbprelinea_15.Tag = "15"
        '
        'txtprelinea_4
        '
        Me.txtprelinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_4.CbBuscarEntidad = "CntFacturable"
        Me.txtprelinea_4.CbBuscarPosicion = 0
        Me.txtprelinea_4.CbDecimals = CType(2, Byte)
        Me.txtprelinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_4.CbEsRequerido = False
        Me.txtprelinea_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_4.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_4.CbUserValues = Nothing
        Me.txtprelinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_4.Location = New System.Drawing.Point(399, 59)
        Me.txtprelinea_4.Name = "txtprelinea_4"
        Me.txtprelinea_4.ReadOnly = True
        Me.txtprelinea_4.Size = New System.Drawing.Size(28, 20)
        Me.txtprelinea_4.TabIndex = 10274
        Me.txtprelinea_4.Tag = "4"
        '
        'txtprelinea_12
        '
        Me.txtprelinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_12.CbBuscarEntidad = Nothing
        Me.txtprelinea_12.CbBuscarPosicion = 0
        Me.txtprelinea_12.CbDecimals = CType(2, Byte)
        Me.txtprelinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_12.CbEsRequerido = False
        Me.txtprelinea_12.CbFormat = CLPTextBox.tbFormats.Importe
        Me.txtprelinea_12.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_12.CbUserValues = Nothing
        Me.txtprelinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_12.Location = New System.Drawing.Point(298, 79)
        Me.txtprelinea_12.MaxLength = 50
        Me.txtprelinea_12.Name = "txtprelinea_12"
        Me.txtprelinea_12.ReadOnly = True
        Me.txtprelinea_12.Size = New System.Drawing.Size(95, 20)
        Me.txtprelinea_12.TabIndex = 10265
        Me.txtprelinea_12.Tag = "12"
        Me.txtprelinea_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbprelinea_11
        '
        Me.cmbprelinea_11.BackColor = System.Drawing.Color.White
        Me.cmbprelinea_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprelinea_11.CbBuscarEntidad = "tipiva"
        Me.cmbprelinea_11.CbBuscarPosicion = 0
        Me.cmbprelinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfabetico
        Me.cmbprelinea_11.ContextMenuStrip = Me.CMCombo
        Me.cmbprelinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprelinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprelinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmbprelinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprelinea_11.FormattingEnabled = True
        Me.cmbprelinea_11.Location = New System.Drawing.Point(318, 73)
        Me.cmbprelinea_11.Name = "cmbprelinea_11"
        Me.cmbprelinea_11.Size = New System.Drawing.Size(95, 21)
        Me.cmbprelinea_11.TabIndex = 5
        Me.cmbprelinea_11.Tag = "11"
        '
        'LabelEx30
        '
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(304, 84)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx30.TabIndex = 10271
        Me.LabelEx30.Text = "IVA €:"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtprelinea_10
        '
        Me.txtprelinea_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_10.CbBuscarEntidad = Nothing
        Me.txtprelinea_10.CbBuscarPosicion = 0
        Me.txtprelinea_10.CbDecimals = CType(2, Byte)
        Me.txtprelinea_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_10.CbEsRequerido = False
        Me.txtprelinea_10.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_10.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_10.CbUserValues = Nothing
        Me.txtprelinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_10.Location = New System.Drawing.Point(621, 139)
        Me.txtprelinea_10.MaxLength = 50
        Me.txtprelinea_10.Name = "txtprelinea_10"
        Me.txtprelinea_10.ReadOnly = True
        Me.txtprelinea_10.Size = New System.Drawing.Size(80, 20)
        Me.txtprelinea_10.TabIndex = 10263
        Me.txtprelinea_10.Tag = "10"
        Me.txtprelinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(529, 165)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10269
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtprelinea_9
        '
        Me.txtprelinea_9.BackColor = System.Drawing.Color.White
        Me.txtprelinea_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_9.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtprelinea_9.CbBuscarPosicion = 0
        Me.txtprelinea_9.CbDecimals = CType(2, Byte)
        Me.txtprelinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_9.CbEsRequerido = False
        Me.txtprelinea_9.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtprelinea_9.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtprelinea_9.CbUserValues = Nothing
        Me.txtprelinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_9.Location = New System.Drawing.Point(558, 138)
        Me.txtprelinea_9.MaxLength = 50
        Me.txtprelinea_9.Name = "txtprelinea_9"
        Me.txtprelinea_9.Size = New System.Drawing.Size(36, 20)
        Me.txtprelinea_9.TabIndex = 4
        Me.txtprelinea_9.Tag = "9"
        Me.txtprelinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(523, 144)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10268
        Me.LabelEx17.Text = "Desc.              %:"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(529, 120)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10267
        Me.LabelEx15.Text = "SubTotal:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx5
        '
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(529, 98)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx5.TabIndex = 10273
        Me.LabelEx5.Text = "Precio Unit.:"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx3
        '
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(525, 18)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(99, 13)
        Me.LabelEx3.TabIndex = 10272
        Me.LabelEx3.Text = "Presupuestada :"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(16, 97)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(114, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10244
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
        Me.RadioButMaterial.Location = New System.Drawing.Point(16, 76)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 10245
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'lblBusqEsp
        '
        Me.lblBusqEsp.AutoSize = True
        Me.lblBusqEsp.BackColor = System.Drawing.Color.Transparent
        Me.lblBusqEsp.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBusqEsp.Location = New System.Drawing.Point(138, 37)
        Me.lblBusqEsp.Name = "lblBusqEsp"
        Me.lblBusqEsp.Size = New System.Drawing.Size(108, 13)
        Me.lblBusqEsp.TabIndex = 10242
        Me.lblBusqEsp.Text = "Descripción Línea "
        '
        'txtprelinea_3
        '
        Me.txtprelinea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_3.CbBuscarEntidad = "MaterialVenta"
        Me.txtprelinea_3.CbBuscarPosicion = 0
        Me.txtprelinea_3.CbDecimals = CType(2, Byte)
        Me.txtprelinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_3.CbEsRequerido = False
        Me.txtprelinea_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_3.CbUserValues = Nothing
        Me.txtprelinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_3.Location = New System.Drawing.Point(365, 59)
        Me.txtprelinea_3.Name = "txtprelinea_3"
        Me.txtprelinea_3.ReadOnly = True
        Me.txtprelinea_3.Size = New System.Drawing.Size(28, 20)
        Me.txtprelinea_3.TabIndex = 10240
        Me.txtprelinea_3.Tag = "3"
        '
        'txtprelinea_14
        '
        Me.txtprelinea_14.BackColor = System.Drawing.Color.White
        Me.txtprelinea_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_14.CbBuscarEntidad = Nothing
        Me.txtprelinea_14.CbBuscarPosicion = 0
        Me.txtprelinea_14.CbDecimals = CType(2, Byte)
        Me.txtprelinea_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_14.CbEsRequerido = False
        Me.txtprelinea_14.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_14.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtprelinea_14.CbUserValues = Nothing
        Me.txtprelinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_14.Location = New System.Drawing.Point(16, 134)
        Me.txtprelinea_14.Multiline = True
        Me.txtprelinea_14.Name = "txtprelinea_14"
        Me.txtprelinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprelinea_14.Size = New System.Drawing.Size(494, 55)
        Me.txtprelinea_14.TabIndex = 1
        Me.txtprelinea_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(15, 119)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx35.TabIndex = 10239
        Me.LabelEx35.Text = "Observaciones"
        '
        'txtprelinea_2
        '
        Me.txtprelinea_2.BackColor = System.Drawing.Color.White
        Me.txtprelinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_2.CbBuscarEntidad = Nothing
        Me.txtprelinea_2.CbBuscarPosicion = 0
        Me.txtprelinea_2.CbDecimals = CType(0, Byte)
        Me.txtprelinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_2.CbEsRequerido = False
        Me.txtprelinea_2.CbFormat = CLPTextBox.tbFormats.EnteroPositivo
        Me.txtprelinea_2.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtprelinea_2.CbUserValues = Nothing
        Me.txtprelinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_2.Location = New System.Drawing.Point(16, 52)
        Me.txtprelinea_2.MaxLength = 50
        Me.txtprelinea_2.Name = "txtprelinea_2"
        Me.txtprelinea_2.Size = New System.Drawing.Size(51, 20)
        Me.txtprelinea_2.TabIndex = 0
        Me.txtprelinea_2.Tag = "2"
        Me.txtprelinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(14, 37)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx36.TabIndex = 10237
        Me.LabelEx36.Text = "Orden"
        '
        'txtprelinea_1
        '
        Me.txtprelinea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_1.CbBuscarEntidad = Nothing
        Me.txtprelinea_1.CbBuscarPosicion = 0
        Me.txtprelinea_1.CbDecimals = CType(2, Byte)
        Me.txtprelinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_1.CbEsRequerido = False
        Me.txtprelinea_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_1.CbUserValues = Nothing
        Me.txtprelinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_1.Location = New System.Drawing.Point(233, 56)
        Me.txtprelinea_1.Name = "txtprelinea_1"
        Me.txtprelinea_1.ReadOnly = True
        Me.txtprelinea_1.Size = New System.Drawing.Size(24, 20)
        Me.txtprelinea_1.TabIndex = 10238
        Me.txtprelinea_1.Tag = "1"
        '
        'txtprelinea_0
        '
        Me.txtprelinea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprelinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprelinea_0.CbBuscarEntidad = Nothing
        Me.txtprelinea_0.CbBuscarPosicion = 0
        Me.txtprelinea_0.CbDecimals = CType(2, Byte)
        Me.txtprelinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_0.CbEsRequerido = False
        Me.txtprelinea_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprelinea_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtprelinea_0.CbUserValues = Nothing
        Me.txtprelinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_0.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_0.Location = New System.Drawing.Point(207, 56)
        Me.txtprelinea_0.Name = "txtprelinea_0"
        Me.txtprelinea_0.ReadOnly = True
        Me.txtprelinea_0.Size = New System.Drawing.Size(24, 20)
        Me.txtprelinea_0.TabIndex = 10236
        Me.txtprelinea_0.Tag = "0"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "preseguimiento"

    End Sub
End Class
