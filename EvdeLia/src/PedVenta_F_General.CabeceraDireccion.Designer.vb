Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'LabelEx30
        '
        Me.LabelEx30.Location = New System.Drawing.Point(193, 2)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx30.TabIndex = 4324303
        Me.LabelEx30.Text = "Contador"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = Nothing
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Codigo
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(37, 30)
        Me.text_10.MaxLength = 50
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(35, 20)
        Me.text_10.TabIndex = 74759
        Me.text_10.Tag = "10"
        Me.text_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_15.CbBuscarEntidad = Nothing
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbDecimals = CType(2, Byte)
        Me.text_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_15.CbEsRequerido = False
        Me.text_15.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.Codigo
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(30, 129)
        Me.text_15.MaxLength = 50
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(39, 20)
        Me.text_15.TabIndex = 74759
        Me.text_15.Tag = "15"
        Me.text_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = "cnpago"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(268, 56)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(100, 20)
        Me.text_7.TabIndex = 4324307
        Me.text_7.Tag = "7"
        '
        'text_31
        '
        Me.text_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_31.CbBuscarEntidad = "cnpago"
        Me.text_31.CbBuscarPosicion = 1
        Me.text_31.CbDecimals = CType(2, Byte)
        Me.text_31.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_31.CbEsRequerido = False
        Me.text_31.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_31.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_31.CbUserValues = Nothing
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColor = System.Drawing.Color.Red
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.Location = New System.Drawing.Point(246, 56)
        Me.text_31.Name = "text_31"
        Me.text_31.ReadOnly = True
        Me.text_31.Size = New System.Drawing.Size(163, 20)
        Me.text_31.TabIndex = 4324309
        '
        'text_21
        '
        Me.text_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_21.CbBuscarEntidad = "clibanco"
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbDecimals = CType(2, Byte)
        Me.text_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_21.CbEsRequerido = False
        Me.text_21.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Red
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(446, 55)
        Me.text_21.Name = "text_21"
        Me.text_21.ReadOnly = True
        Me.text_21.Size = New System.Drawing.Size(29, 20)
        Me.text_21.TabIndex = 4324311
        Me.text_21.Tag = "21"
        '
        'text_29
        '
        Me.text_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_29.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.text_29.CbBuscarPosicion = 1
        Me.text_29.CbDecimals = CType(2, Byte)
        Me.text_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_29.CbEsRequerido = False
        Me.text_29.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_29.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_29.CbUserValues = Nothing
        Me.text_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_29.ForeColor = System.Drawing.Color.Red
        Me.text_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_29.Location = New System.Drawing.Point(446, 55)
        Me.text_29.Name = "text_29"
        Me.text_29.ReadOnly = True
        Me.text_29.Size = New System.Drawing.Size(161, 20)
        Me.text_29.TabIndex = 4324312
        Me.text_29.Tag = My.Resources.Resources.cadena
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(443, 42)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx17.TabIndex = 4324313
        Me.LabelEx17.Text = "Banco"
        '
        'text_22
        '
        Me.text_22.BackColor = System.Drawing.Color.White
        Me.text_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_22.CbBuscarEntidad = Nothing
        Me.text_22.CbBuscarPosicion = 0
        Me.text_22.CbDecimals = CType(2, Byte)
        Me.text_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_22.CbEsRequerido = False
        Me.text_22.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_22.CbTipoTexto = CLPTextBox.TipTexto.Codigo
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Black
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(37, 56)
        Me.text_22.MaxLength = 50
        Me.text_22.Name = "text_22"
        Me.text_22.Size = New System.Drawing.Size(35, 20)
        Me.text_22.TabIndex = 74762
        Me.text_22.Tag = "22"
        Me.text_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_23
        '
        Me.text_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = Nothing
        Me.text_23.CbBuscarPosicion = 0
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_23.CbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Red
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(93, 57)
        Me.text_23.Name = "text_23"
        Me.text_23.ReadOnly = True
        Me.text_23.Size = New System.Drawing.Size(61, 20)
        Me.text_23.TabIndex = 74760
        Me.text_23.Tag = "23"
        Me.text_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx38
        '
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(3, 60)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx38.TabIndex = 74761
        Me.LabelEx38.Text = "D.P.P"
        Me.LabelEx38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx23
        '
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(69, 60)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx23.TabIndex = 74763
        Me.LabelEx23.Text = "%:"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx50
        '
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(157, 60)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx50.TabIndex = 74783
        Me.LabelEx50.Text = "€"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx51
        '
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(157, 84)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx51.TabIndex = 74782
        Me.LabelEx51.Text = "€"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx52
        '
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(157, 13)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx52.TabIndex = 74781
        Me.LabelEx52.Text = "€"
        Me.LabelEx52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx53
        '
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(157, 37)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx53.TabIndex = 74780
        Me.LabelEx53.Text = "€"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx49
        '
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(156, 131)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx49.TabIndex = 74780
        Me.LabelEx49.Text = "€"
        Me.LabelEx49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx54
        '
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(156, 107)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx54.TabIndex = 74781
        Me.LabelEx54.Text = "€"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx55
        '
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(156, 178)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx55.TabIndex = 74782
        Me.LabelEx55.Text = "€"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx56
        '
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(156, 154)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx56.TabIndex = 74783
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx58
        '
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(70, 34)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx58.TabIndex = 74763
        Me.LabelEx58.Text = "%:"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx59
        '
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(69, 158)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx59.TabIndex = 74763
        Me.LabelEx59.Text = "%:"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx60
        '
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(69, 132)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx60.TabIndex = 74763
        Me.LabelEx60.Text = "%:"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(173, 389)
        Me.ShapeContainer2.TabIndex = 74784
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 6)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(168, 195)
        '
        'text_24
        '
        Me.text_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = "clidomiciliofact"
        Me.text_24.CbBuscarPosicion = 0
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_24.CbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(324, 92)
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(122, 20)
        Me.text_24.TabIndex = 4324342
        Me.text_24.Tag = "24"
        Me.text_24.Visible = False
        '
        'text_26
        '
        Me.text_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_26.CbBuscarEntidad = "clidomiciliofact"
        Me.text_26.CbBuscarPosicion = 2
        Me.text_26.CbDecimals = CType(2, Byte)
        Me.text_26.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_26.CbEsRequerido = False
        Me.text_26.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_26.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_26.CbUserValues = Nothing
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColor = System.Drawing.Color.Red
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Location = New System.Drawing.Point(535, 92)
        Me.text_26.Name = "text_26"
        Me.text_26.ReadOnly = True
        Me.text_26.Size = New System.Drawing.Size(122, 20)
        Me.text_26.TabIndex = 4324334
        Me.text_26.Tag = "26"
        '
        'text_25
        '
        Me.text_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = "clidomiciliofact"
        Me.text_25.CbBuscarPosicion = 1
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_25.CbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(312, 92)
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(216, 20)
        Me.text_25.TabIndex = 4324340
        Me.text_25.Tag = "25"
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_27.CbBuscarEntidad = "clidomiciliofact"
        Me.text_27.CbBuscarPosicion = 3
        Me.text_27.CbDecimals = CType(2, Byte)
        Me.text_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_27.CbEsRequerido = False
        Me.text_27.CbFormat = CLPTextBox.tbFormats.Codigo
        Me.text_27.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_27.CbUserValues = Nothing
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Red
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.Location = New System.Drawing.Point(322, 92)
        Me.text_27.Name = "text_27"
        Me.text_27.ReadOnly = True
        Me.text_27.Size = New System.Drawing.Size(188, 20)
        Me.text_27.TabIndex = 4324333
        Me.text_27.Tag = "27"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(309, 77)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx68.TabIndex = 4324339
        Me.LabelEx68.Text = "Dirección"
        '
        'text_28
        '
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = "clidomiciliofact"
        Me.text_28.CbBuscarPosicion = 4
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.CodigoPostal
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(595, 92)
        Me.text_28.MaxLength = 50
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(62, 20)
        Me.text_28.TabIndex = 4324335
        Me.text_28.Tag = "28"
        Me.text_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(321, 99)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(101, 13)
        Me.LabelEx69.TabIndex = 4324338
        Me.LabelEx69.Text = "Provincia Cliente"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(533, 77)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx70.TabIndex = 4324337
        Me.LabelEx70.Text = "Población"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(422, 99)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx71.TabIndex = 4324336
        Me.LabelEx71.Text = "CP Cliente"
        '
        'PedVenta_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.J
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.k
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "PedVenta_F_General"
        Me.Text = "PedVenta_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPreLinea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
