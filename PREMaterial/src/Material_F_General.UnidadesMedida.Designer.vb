Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx67.TabIndex = 423451
        Me.LabelEx67.Text = "Unidad A"
        '
        'txtmatudmedidaab_6
        '
        Me.txtmatudmedidaab_6.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_6.CbBuscarEntidad = Nothing
        Me.txtmatudmedidaab_6.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_6.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_6.CbEsRequerido = False
        Me.txtmatudmedidaab_6.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtmatudmedidaab_6.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatudmedidaab_6.CbUserValues = Nothing
        Me.txtmatudmedidaab_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_6.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_6.Location = New System.Drawing.Point(298, 22)
        Me.txtmatudmedidaab_6.Name = "txtmatudmedidaab_6"
        Me.txtmatudmedidaab_6.Size = New System.Drawing.Size(63, 20)
        Me.txtmatudmedidaab_6.TabIndex = 2
        Me.txtmatudmedidaab_6.Tag = "6"
        Me.txtmatudmedidaab_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatudmedidaab_5
        '
        Me.txtmatudmedidaab_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_5.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_5.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_5.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_5.CbEsRequerido = False
        Me.txtmatudmedidaab_5.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatudmedidaab_5.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtmatudmedidaab_5.CbUserValues = Nothing
        Me.txtmatudmedidaab_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_5.ForeColor = System.Drawing.Color.Red
        Me.txtmatudmedidaab_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_5.Location = New System.Drawing.Point(192, 22)
        Me.txtmatudmedidaab_5.Name = "txtmatudmedidaab_5"
        Me.txtmatudmedidaab_5.ReadOnly = True
        Me.txtmatudmedidaab_5.Size = New System.Drawing.Size(100, 20)
        Me.txtmatudmedidaab_5.TabIndex = 423450
        Me.txtmatudmedidaab_5.Tag = "5"
        '
        'txtmatudmedidaab_4
        '
        Me.txtmatudmedidaab_4.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_4.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_4.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_4.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_4.CbEsRequerido = False
        Me.txtmatudmedidaab_4.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatudmedidaab_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatudmedidaab_4.CbUserValues = Nothing
        Me.txtmatudmedidaab_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_4.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_4.Location = New System.Drawing.Point(192, 22)
        Me.txtmatudmedidaab_4.Name = "txtmatudmedidaab_4"
        Me.txtmatudmedidaab_4.Size = New System.Drawing.Size(18, 20)
        Me.txtmatudmedidaab_4.TabIndex = 423450
        Me.txtmatudmedidaab_4.Tag = "4"
        '
        'txtmatudmedidaab_3
        '
        Me.txtmatudmedidaab_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_3.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_3.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_3.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_3.CbEsRequerido = False
        Me.txtmatudmedidaab_3.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatudmedidaab_3.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtmatudmedidaab_3.CbUserValues = Nothing
        Me.txtmatudmedidaab_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_3.ForeColor = System.Drawing.Color.Red
        Me.txtmatudmedidaab_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_3.Location = New System.Drawing.Point(54, 21)
        Me.txtmatudmedidaab_3.Name = "txtmatudmedidaab_3"
        Me.txtmatudmedidaab_3.ReadOnly = True
        Me.txtmatudmedidaab_3.Size = New System.Drawing.Size(100, 20)
        Me.txtmatudmedidaab_3.TabIndex = 423450
        Me.txtmatudmedidaab_3.Tag = "3"
        '
        'txtmatudmedidaab_2
        '
        Me.txtmatudmedidaab_2.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_2.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_2.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_2.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_2.CbEsRequerido = False
        Me.txtmatudmedidaab_2.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatudmedidaab_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatudmedidaab_2.CbUserValues = Nothing
        Me.txtmatudmedidaab_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_2.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_2.Location = New System.Drawing.Point(94, 21)
        Me.txtmatudmedidaab_2.Name = "txtmatudmedidaab_2"
        Me.txtmatudmedidaab_2.Size = New System.Drawing.Size(18, 20)
        Me.txtmatudmedidaab_2.TabIndex = 423450
        Me.txtmatudmedidaab_2.Tag = "2"
        '
        'txtmatudmedidaab_1
        '
        Me.txtmatudmedidaab_1.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_1.CbBuscarEntidad = Nothing
        Me.txtmatudmedidaab_1.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_1.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_1.CbEsRequerido = False
        Me.txtmatudmedidaab_1.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatudmedidaab_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatudmedidaab_1.CbUserValues = Nothing
        Me.txtmatudmedidaab_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_1.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_1.Location = New System.Drawing.Point(74, 21)
        Me.txtmatudmedidaab_1.Name = "txtmatudmedidaab_1"
        Me.txtmatudmedidaab_1.Size = New System.Drawing.Size(18, 20)
        Me.txtmatudmedidaab_1.TabIndex = 423450
        Me.txtmatudmedidaab_1.Tag = "1"
        '
        'txtmatudmedidaab_0
        '
        Me.txtmatudmedidaab_0.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_0.CbBuscarEntidad = Nothing
        Me.txtmatudmedidaab_0.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_0.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_0.CbEsRequerido = False
        Me.txtmatudmedidaab_0.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatudmedidaab_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatudmedidaab_0.CbUserValues = Nothing
        Me.txtmatudmedidaab_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatudmedidaab_0.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_0.Location = New System.Drawing.Point(54, 21)
        Me.txtmatudmedidaab_0.Name = "txtmatudmedidaab_0"
        Me.txtmatudmedidaab_0.Size = New System.Drawing.Size(18, 20)
        Me.txtmatudmedidaab_0.TabIndex = 423450
        Me.txtmatudmedidaab_0.Tag = "0"
        '
        'UiTabPage19
        '
        Me.UiTabPage19.Controls.Add(Me.UdMedida_1)
        Me.UiTabPage19.Controls.Add(Me.BtnBuscarUdMedida)
        Me.UiTabPage19.Controls.Add(Me.txtrlmatudmedida_2)
        Me.UiTabPage19.Controls.Add(Me.LabelEx65)
        Me.UiTabPage19.Controls.Add(Me.chkrlmatudmedida_5)
        Me.UiTabPage19.Controls.Add(Me.chkrlmatudmedida_4)
        Me.UiTabPage19.Controls.Add(Me.chkrlmatudmedida_3)
        Me.UiTabPage19.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage19.Controls.Add(Me.txtrlmatudmedida_0)
        Me.UiTabPage19.Controls.Add(Me.txtrlmatudmedida_1)
        Me.UiTabPage19.Key = "rlmatudmedida"
        Me.UiTabPage19.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage19.Name = "UiTabPage19"
        Me.UiTabPage19.Size = New System.Drawing.Size(970, 167)
        Me.UiTabPage19.TabIndex = 252
        Me.UiTabPage19.Tag = "350"
        Me.UiTabPage19.Text = "Uds. de Medida"
        '
        'UdMedida_1
        '
        Me.UdMedida_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.UdMedida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.UdMedida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UdMedida_1.CbBuscarEntidad = "tipunidadmedida"
        Me.UdMedida_1.CbBuscarPosicion = 1
        Me.UdMedida_1.CbDecimals = CType(2, Byte)
        Me.UdMedida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.UdMedida_1.CbEsRequerido = False
        Me.UdMedida_1.CbFormat = CLPTextBox.tbFormats.None
        Me.UdMedida_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.UdMedida_1.CbUserValues = Nothing
        Me.UdMedida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UdMedida_1.ForeColor = System.Drawing.Color.Red
        Me.UdMedida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.UdMedida_1.Location = New System.Drawing.Point(153, 48)
        Me.UdMedida_1.Name = "UdMedida_1"
        Me.UdMedida_1.ReadOnly = True
        Me.UdMedida_1.Size = New System.Drawing.Size(204, 20)
        Me.UdMedida_1.TabIndex = 423451
        Me.UdMedida_1.Tag = "6"
        '
        'txtrlmatudmedida_2
        '
        Me.txtrlmatudmedida_2.BackColor = System.Drawing.Color.White
        Me.txtrlmatudmedida_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatudmedida_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatudmedida_2.CbBuscarEntidad = "tipunidadmedida"
        Me.txtrlmatudmedida_2.CbBuscarPosicion = 0
        Me.txtrlmatudmedida_2.CbDecimals = CType(2, Byte)
        Me.txtrlmatudmedida_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatudmedida_2.CbEsRequerido = False
        Me.txtrlmatudmedida_2.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatudmedida_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtrlmatudmedida_2.CbUserValues = Nothing
        Me.txtrlmatudmedida_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatudmedida_2.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatudmedida_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatudmedida_2.Location = New System.Drawing.Point(153, 48)
        Me.txtrlmatudmedida_2.Name = "txtrlmatudmedida_2"
        Me.txtrlmatudmedida_2.Size = New System.Drawing.Size(43, 20)
        Me.txtrlmatudmedida_2.TabIndex = 423450
        Me.txtrlmatudmedida_2.Tag = "2"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(23, 4)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx65.TabIndex = 7
        Me.LabelEx65.Text = "Unidad de"
        '
        'chkrlmatudmedida_5
        '
        Me.chkrlmatudmedida_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkrlmatudmedida_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkrlmatudmedida_5.Location = New System.Drawing.Point(26, 73)
        Me.chkrlmatudmedida_5.Name = "chkrlmatudmedida_5"
        Me.chkrlmatudmedida_5.Size = New System.Drawing.Size(70, 23)
        Me.chkrlmatudmedida_5.TabIndex = 2
        Me.chkrlmatudmedida_5.Tag = "5"
        Me.chkrlmatudmedida_5.Text = "Venta"
        Me.chkrlmatudmedida_5.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'chkrlmatudmedida_4
        '
        Me.chkrlmatudmedida_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkrlmatudmedida_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkrlmatudmedida_4.Location = New System.Drawing.Point(26, 46)
        Me.chkrlmatudmedida_4.Name = "chkrlmatudmedida_4"
        Me.chkrlmatudmedida_4.Size = New System.Drawing.Size(70, 23)
        Me.chkrlmatudmedida_4.TabIndex = 1
        Me.chkrlmatudmedida_4.Tag = "4"
        Me.chkrlmatudmedida_4.Text = "Interna"
        Me.chkrlmatudmedida_4.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'chkrlmatudmedida_3
        '
        Me.chkrlmatudmedida_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkrlmatudmedida_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkrlmatudmedida_3.Location = New System.Drawing.Point(26, 20)
        Me.chkrlmatudmedida_3.Name = "chkrlmatudmedida_3"
        Me.chkrlmatudmedida_3.Size = New System.Drawing.Size(70, 23)
        Me.chkrlmatudmedida_3.TabIndex = 0
        Me.chkrlmatudmedida_3.Tag = "3"
        Me.chkrlmatudmedida_3.Text = "Compra"
        Me.chkrlmatudmedida_3.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape14})
        Me.ShapeContainer3.Size = New System.Drawing.Size(970, 167)
        Me.ShapeContainer3.TabIndex = 3
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.Location = New System.Drawing.Point(17, 10)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(90, 94)
        '
        'txtrlmatudmedida_0
        '
        Me.txtrlmatudmedida_0.BackColor = System.Drawing.Color.White
        Me.txtrlmatudmedida_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatudmedida_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatudmedida_0.CbBuscarEntidad = Nothing
        Me.txtrlmatudmedida_0.CbBuscarPosicion = 0
        Me.txtrlmatudmedida_0.CbDecimals = CType(2, Byte)
        Me.txtrlmatudmedida_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatudmedida_0.CbEsRequerido = False
        Me.txtrlmatudmedida_0.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatudmedida_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtrlmatudmedida_0.CbUserValues = Nothing
        Me.txtrlmatudmedida_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatudmedida_0.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatudmedida_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatudmedida_0.Location = New System.Drawing.Point(43, 34)
        Me.txtrlmatudmedida_0.Name = "txtrlmatudmedida_0"
        Me.txtrlmatudmedida_0.Size = New System.Drawing.Size(43, 20)
        Me.txtrlmatudmedida_0.TabIndex = 423450
        Me.txtrlmatudmedida_0.Tag = "0"
        '
        'txtrlmatudmedida_1
        '
        Me.txtrlmatudmedida_1.BackColor = System.Drawing.Color.White
        Me.txtrlmatudmedida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatudmedida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatudmedida_1.CbBuscarEntidad = Nothing
        Me.txtrlmatudmedida_1.CbBuscarPosicion = 0
        Me.txtrlmatudmedida_1.CbDecimals = CType(2, Byte)
        Me.txtrlmatudmedida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatudmedida_1.CbEsRequerido = False
        Me.txtrlmatudmedida_1.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatudmedida_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtrlmatudmedida_1.CbUserValues = Nothing
        Me.txtrlmatudmedida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatudmedida_1.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatudmedida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatudmedida_1.Location = New System.Drawing.Point(43, 58)
        Me.txtrlmatudmedida_1.Name = "txtrlmatudmedida_1"
        Me.txtrlmatudmedida_1.Size = New System.Drawing.Size(43, 20)
        Me.txtrlmatudmedida_1.TabIndex = 423450
        Me.txtrlmatudmedida_1.Tag = "1"
        '
        'Material_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.Medio
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Material_F_General"
        Me.Text = "Material_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMrpFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.BtnBuscarProveedor_Material, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnKitVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btnproveedortaller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnTalla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTHerramientaBuscar.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrGrupoTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnmtrtipoPartidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarUnidadA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarUnidadB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarUdMedida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage9.ResumeLayout(False)
        Me.UiTabPage9.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.UiTabPage10.ResumeLayout(False)
        Me.UiTabPage10.PerformLayout()
        Me.UiTabPage11.ResumeLayout(False)
        Me.UiTabPage11.PerformLayout()
        Me.UiTabPage12.ResumeLayout(False)
        Me.UiTabPage12.PerformLayout()
        Me.UiTabPage14.ResumeLayout(False)
        Me.UiTabPage14.PerformLayout()
        CType(Me.BtnCaracteristicasMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCarMat.ResumeLayout(False)
        Me.UiTabPage15.ResumeLayout(False)
        Me.UiTabPage15.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.UiTabPage16.ResumeLayout(False)
        Me.UiTabPage16.PerformLayout()
        CType(Me.BtnGenerarCodeBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage18.ResumeLayout(False)
        Me.UiTabPage18.PerformLayout()
        CType(Me.btnGenEti2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BtnGenEti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage17.ResumeLayout(False)
        Me.UiTabPage17.PerformLayout()
        Me.UiTabPage20.ResumeLayout(False)
        Me.UiTabPage20.PerformLayout()
        Me.UiTabPage19.ResumeLayout(False)
        Me.UiTabPage19.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
