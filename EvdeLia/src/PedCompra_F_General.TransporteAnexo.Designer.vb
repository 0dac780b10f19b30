Partial Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtpedcompralinea_2
        '
        Me.txtpedcompralinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(12, 44)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx36.TabIndex = 10280
        Me.LabelEx36.Text = "Orden"
        '
        'txtpedcompralinea_1
        '
        Me.txtpedcompralinea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_1.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_1.CbBuscarPosicion = 0
        Me.txtpedcompralinea_1.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_1.CbEsRequerido = False
        Me.txtpedcompralinea_1.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompralinea_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompralinea_1.CbUserValues = Nothing
        Me.txtpedcompralinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_1.Location = New System.Drawing.Point(201, 72)
        Me.txtpedcompralinea_1.Name = "txtpedcompralinea_1"
        Me.txtpedcompralinea_1.ReadOnly = True
        Me.txtpedcompralinea_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpedcompralinea_1.TabIndex = 248
        Me.txtpedcompralinea_1.Tag = "1"
        '
        'txtpedcompralinea_0
        '
        Me.txtpedcompralinea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_0.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_0.CbBuscarPosicion = 0
        Me.txtpedcompralinea_0.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_0.CbEsRequerido = False
        Me.txtpedcompralinea_0.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompralinea_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompralinea_0.CbUserValues = Nothing
        Me.txtpedcompralinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_0.Location = New System.Drawing.Point(235, 82)
        Me.txtpedcompralinea_0.Name = "txtpedcompralinea_0"
        Me.txtpedcompralinea_0.ReadOnly = True
        Me.txtpedcompralinea_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpedcompralinea_0.TabIndex = 244
        Me.txtpedcompralinea_0.Tag = "0"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape2, Me.RectangleShape3})
        Me.ShapeContainer2.Size = New System.Drawing.Size(849, 364)
        Me.ShapeContainer2.TabIndex = 10302
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(12, 84)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(117, 44)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(527, 85)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(197, 100)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(527, 10)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(197, 71)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_10)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_9)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_8)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_7)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_6)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_5)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_4)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_3)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_2)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx39)
        Me.UiTabPage2.Controls.Add(Me.txtpedcompratransporte_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx40)
        Me.UiTabPage2.Controls.Add(Me.LabelEx41)
        Me.UiTabPage2.Controls.Add(Me.LabelEx42)
        Me.UiTabPage2.Controls.Add(Me.LabelEx43)
        Me.UiTabPage2.Controls.Add(Me.LabelEx44)
        Me.UiTabPage2.Controls.Add(Me.LabelEx45)
        Me.UiTabPage2.Controls.Add(Me.LabelEx46)
        Me.UiTabPage2.Controls.Add(Me.LabelEx47)
        Me.UiTabPage2.Key = "pedcompratransporte"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "200"
        Me.UiTabPage2.Text = "Transporte "
        '
        'txtpedcompratransporte_10
        '
        Me.txtpedcompratransporte_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_10.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_10.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_10.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_10.CbEsRequerido = False
        Me.txtpedcompratransporte_10.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_10.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompratransporte_10.CbUserValues = Nothing
        Me.txtpedcompratransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_10.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompratransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_10.Location = New System.Drawing.Point(603, 149)
        Me.txtpedcompratransporte_10.MaxLength = 50
        Me.txtpedcompratransporte_10.Name = "txtpedcompratransporte_10"
        Me.txtpedcompratransporte_10.ReadOnly = True
        Me.txtpedcompratransporte_10.Size = New System.Drawing.Size(59, 20)
        Me.txtpedcompratransporte_10.TabIndex = 193
        Me.txtpedcompratransporte_10.Tag = "10"
        Me.txtpedcompratransporte_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_9
        '
        Me.txtpedcompratransporte_9.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_9.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_9.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_9.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_9.CbEsRequerido = False
        Me.txtpedcompratransporte_9.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtpedcompratransporte_9.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_9.CbUserValues = Nothing
        Me.txtpedcompratransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_9.Location = New System.Drawing.Point(603, 128)
        Me.txtpedcompratransporte_9.MaxLength = 50
        Me.txtpedcompratransporte_9.Name = "txtpedcompratransporte_9"
        Me.txtpedcompratransporte_9.Size = New System.Drawing.Size(59, 20)
        Me.txtpedcompratransporte_9.TabIndex = 7
        Me.txtpedcompratransporte_9.Tag = "9"
        Me.txtpedcompratransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_8
        '
        Me.txtpedcompratransporte_8.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_8.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_8.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_8.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_8.CbEsRequerido = False
        Me.txtpedcompratransporte_8.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtpedcompratransporte_8.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_8.CbUserValues = Nothing
        Me.txtpedcompratransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_8.Location = New System.Drawing.Point(603, 106)
        Me.txtpedcompratransporte_8.MaxLength = 50
        Me.txtpedcompratransporte_8.Name = "txtpedcompratransporte_8"
        Me.txtpedcompratransporte_8.Size = New System.Drawing.Size(59, 20)
        Me.txtpedcompratransporte_8.TabIndex = 6
        Me.txtpedcompratransporte_8.Tag = "8"
        Me.txtpedcompratransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_7
        '
        Me.txtpedcompratransporte_7.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_7.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_7.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_7.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_7.CbEsRequerido = False
        Me.txtpedcompratransporte_7.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtpedcompratransporte_7.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_7.CbUserValues = Nothing
        Me.txtpedcompratransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_7.Location = New System.Drawing.Point(603, 84)
        Me.txtpedcompratransporte_7.MaxLength = 50
        Me.txtpedcompratransporte_7.Name = "txtpedcompratransporte_7"
        Me.txtpedcompratransporte_7.Size = New System.Drawing.Size(59, 20)
        Me.txtpedcompratransporte_7.TabIndex = 5
        Me.txtpedcompratransporte_7.Tag = "7"
        Me.txtpedcompratransporte_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_6
        '
        Me.txtpedcompratransporte_6.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_6.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_6.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_6.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_6.CbEsRequerido = False
        Me.txtpedcompratransporte_6.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtpedcompratransporte_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_6.CbUserValues = Nothing
        Me.txtpedcompratransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_6.Location = New System.Drawing.Point(603, 63)
        Me.txtpedcompratransporte_6.MaxLength = 50
        Me.txtpedcompratransporte_6.Name = "txtpedcompratransporte_6"
        Me.txtpedcompratransporte_6.Size = New System.Drawing.Size(59, 20)
        Me.txtpedcompratransporte_6.TabIndex = 4
        Me.txtpedcompratransporte_6.Tag = "6"
        Me.txtpedcompratransporte_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_5
        '
        Me.txtpedcompratransporte_5.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_5.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_5.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_5.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_5.CbEsRequerido = False
        Me.txtpedcompratransporte_5.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_5.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_5.CbUserValues = Nothing
        Me.txtpedcompratransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_5.Location = New System.Drawing.Point(391, 83)
        Me.txtpedcompratransporte_5.Name = "txtpedcompratransporte_5"
        Me.txtpedcompratransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtpedcompratransporte_5.TabIndex = 0
        Me.txtpedcompratransporte_5.Tag = "5"
        Me.txtpedcompratransporte_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_4
        '
        Me.txtpedcompratransporte_4.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_4.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_4.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_4.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_4.CbEsRequerido = False
        Me.txtpedcompratransporte_4.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_4.CbUserValues = Nothing
        Me.txtpedcompratransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_4.Location = New System.Drawing.Point(169, 105)
        Me.txtpedcompratransporte_4.Name = "txtpedcompratransporte_4"
        Me.txtpedcompratransporte_4.Size = New System.Drawing.Size(327, 20)
        Me.txtpedcompratransporte_4.TabIndex = 1
        Me.txtpedcompratransporte_4.Tag = "4"
        '
        'txtpedcompratransporte_3
        '
        Me.txtpedcompratransporte_3.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_3.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_3.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_3.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_3.CbEsRequerido = False
        Me.txtpedcompratransporte_3.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_3.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_3.CbUserValues = Nothing
        Me.txtpedcompratransporte_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_3.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_3.Location = New System.Drawing.Point(169, 148)
        Me.txtpedcompratransporte_3.Name = "txtpedcompratransporte_3"
        Me.txtpedcompratransporte_3.Size = New System.Drawing.Size(327, 20)
        Me.txtpedcompratransporte_3.TabIndex = 3
        Me.txtpedcompratransporte_3.Tag = "3"
        Me.txtpedcompratransporte_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompratransporte_2
        '
        Me.txtpedcompratransporte_2.BackColor = System.Drawing.Color.White
        Me.txtpedcompratransporte_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_2.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_2.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_2.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_2.CbEsRequerido = False
        Me.txtpedcompratransporte_2.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_2.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompratransporte_2.CbUserValues = Nothing
        Me.txtpedcompratransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompratransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_2.Location = New System.Drawing.Point(169, 127)
        Me.txtpedcompratransporte_2.Name = "txtpedcompratransporte_2"
        Me.txtpedcompratransporte_2.Size = New System.Drawing.Size(327, 20)
        Me.txtpedcompratransporte_2.TabIndex = 2
        Me.txtpedcompratransporte_2.Tag = "2"
        '
        'txtpedcompratransporte_1
        '
        Me.txtpedcompratransporte_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_1.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_1.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_1.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_1.CbEsRequerido = False
        Me.txtpedcompratransporte_1.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompratransporte_1.CbUserValues = Nothing
        Me.txtpedcompratransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompratransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_1.Location = New System.Drawing.Point(289, 127)
        Me.txtpedcompratransporte_1.Name = "txtpedcompratransporte_1"
        Me.txtpedcompratransporte_1.ReadOnly = True
        Me.txtpedcompratransporte_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpedcompratransporte_1.TabIndex = 204
        Me.txtpedcompratransporte_1.Tag = "1"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(48, 130)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx39.TabIndex = 203
        Me.LabelEx39.Text = "Agencia Transporte"
        '
        'txtpedcompratransporte_0
        '
        Me.txtpedcompratransporte_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompratransporte_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompratransporte_0.CbBuscarEntidad = Nothing
        Me.txtpedcompratransporte_0.CbBuscarPosicion = 0
        Me.txtpedcompratransporte_0.CbDecimals = CType(2, Byte)
        Me.txtpedcompratransporte_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompratransporte_0.CbEsRequerido = False
        Me.txtpedcompratransporte_0.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompratransporte_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompratransporte_0.CbUserValues = Nothing
        Me.txtpedcompratransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompratransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompratransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompratransporte_0.Location = New System.Drawing.Point(319, 127)
        Me.txtpedcompratransporte_0.Name = "txtpedcompratransporte_0"
        Me.txtpedcompratransporte_0.ReadOnly = True
        Me.txtpedcompratransporte_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpedcompratransporte_0.TabIndex = 202
        Me.txtpedcompratransporte_0.Tag = "0"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(61, 153)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx40.TabIndex = 201
        Me.LabelEx40.Text = "CIF Transportista"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(115, 106)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx41.TabIndex = 200
        Me.LabelEx41.Text = "Nombre"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(533, 67)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx42.TabIndex = 199
        Me.LabelEx42.Text = "Peso Bruto"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(538, 88)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx43.TabIndex = 198
        Me.LabelEx43.Text = "Peso Neto"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(328, 86)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx44.TabIndex = 197
        Me.LabelEx44.Text = "Matrícula"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(543, 109)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx45.TabIndex = 196
        Me.LabelEx45.Text = "Nº Bultos"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(565, 151)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx46.TabIndex = 195
        Me.LabelEx46.Text = "Total"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(499, 130)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx47.TabIndex = 194
        Me.LabelEx47.Text = "Nº Contenedores"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.txtpedcompraanexo_6)
        Me.UiTabPage3.Controls.Add(Me.txtpedcompraanexo_5)
        Me.UiTabPage3.Controls.Add(Me.cmbpedcompraanexo_4)
        Me.UiTabPage3.Controls.Add(Me.cmbpedcompraanexo_3)
        Me.UiTabPage3.Controls.Add(Me.LabelEx27)
        Me.UiTabPage3.Controls.Add(Me.LabelEx28)
        Me.UiTabPage3.Controls.Add(Me.cmbpedcompraanexo_2)
        Me.UiTabPage3.Controls.Add(Me.LabelEx29)
        Me.UiTabPage3.Controls.Add(Me.txtpedcompraanexo_0)
        Me.UiTabPage3.Controls.Add(Me.txtpedcompraanexo_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx63)
        Me.UiTabPage3.Controls.Add(Me.LabelEx18)
        Me.UiTabPage3.Key = "pedcompraanexo"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 366)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "200"
        Me.UiTabPage3.Text = "Anexo "
        '
        'txtpedcompraanexo_6
        '
        Me.txtpedcompraanexo_6.BackColor = System.Drawing.Color.White
        Me.txtpedcompraanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompraanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompraanexo_6.CbBuscarEntidad = Nothing
        Me.txtpedcompraanexo_6.CbBuscarPosicion = 0
        Me.txtpedcompraanexo_6.CbDecimals = CType(2, Byte)
        Me.txtpedcompraanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompraanexo_6.CbEsRequerido = False
        Me.txtpedcompraanexo_6.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompraanexo_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompraanexo_6.CbUserValues = Nothing
        Me.txtpedcompraanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompraanexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompraanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompraanexo_6.Location = New System.Drawing.Point(11, 66)
        Me.txtpedcompraanexo_6.Name = "txtpedcompraanexo_6"
        Me.txtpedcompraanexo_6.Size = New System.Drawing.Size(686, 20)
        Me.txtpedcompraanexo_6.TabIndex = 10266
        Me.txtpedcompraanexo_6.Tag = "6"
        '
        'txtpedcompraanexo_5
        '
        Me.txtpedcompraanexo_5.BackColor = System.Drawing.Color.White
        Me.txtpedcompraanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompraanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompraanexo_5.CbBuscarEntidad = Nothing
        Me.txtpedcompraanexo_5.CbBuscarPosicion = 0
        Me.txtpedcompraanexo_5.CbDecimals = CType(2, Byte)
        Me.txtpedcompraanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompraanexo_5.CbEsRequerido = False
        Me.txtpedcompraanexo_5.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompraanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Numeros_y_Letras
        Me.txtpedcompraanexo_5.CbUserValues = Nothing
        Me.txtpedcompraanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompraanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompraanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompraanexo_5.Location = New System.Drawing.Point(12, 107)
        Me.txtpedcompraanexo_5.Multiline = True
        Me.txtpedcompraanexo_5.Name = "txtpedcompraanexo_5"
        Me.txtpedcompraanexo_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedcompraanexo_5.Size = New System.Drawing.Size(685, 63)
        Me.txtpedcompraanexo_5.TabIndex = 3
        Me.txtpedcompraanexo_5.Tag = "5"
        '
        'cmbpedcompraanexo_4
        '
        Me.cmbpedcompraanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedcompraanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedcompraanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbpedcompraanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedcompraanexo_4.CbBuscarEntidad = "tipfirmaut"
        Me.cmbpedcompraanexo_4.CbBuscarPosicion = 0
        Me.cmbpedcompraanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.cmbpedcompraanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbpedcompraanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedcompraanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedcompraanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbpedcompraanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedcompraanexo_4.FormattingEnabled = True
        Me.cmbpedcompraanexo_4.Location = New System.Drawing.Point(472, 26)
        Me.cmbpedcompraanexo_4.Name = "cmbpedcompraanexo_4"
        Me.cmbpedcompraanexo_4.Size = New System.Drawing.Size(225, 21)
        Me.cmbpedcompraanexo_4.TabIndex = 2
        Me.cmbpedcompraanexo_4.Tag = "4"
        '
        'cmbpedcompraanexo_3
        '
        Me.cmbpedcompraanexo_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedcompraanexo_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedcompraanexo_3.BackColor = System.Drawing.Color.White
        Me.cmbpedcompraanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedcompraanexo_3.CbBuscarEntidad = "tipfirmrev"
        Me.cmbpedcompraanexo_3.CbBuscarPosicion = 0
        Me.cmbpedcompraanexo_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.cmbpedcompraanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbpedcompraanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedcompraanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedcompraanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbpedcompraanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedcompraanexo_3.FormattingEnabled = True
        Me.cmbpedcompraanexo_3.Location = New System.Drawing.Point(242, 26)
        Me.cmbpedcompraanexo_3.Name = "cmbpedcompraanexo_3"
        Me.cmbpedcompraanexo_3.Size = New System.Drawing.Size(225, 21)
        Me.cmbpedcompraanexo_3.TabIndex = 1
        Me.cmbpedcompraanexo_3.Tag = "3"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(243, 10)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx27.TabIndex = 10265
        Me.LabelEx27.Text = "Firma Rev."
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(472, 10)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx28.TabIndex = 10264
        Me.LabelEx28.Text = "Firma Aut."
        '
        'cmbpedcompraanexo_2
        '
        Me.cmbpedcompraanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedcompraanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedcompraanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbpedcompraanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedcompraanexo_2.CbBuscarEntidad = "tipfirmreal"
        Me.cmbpedcompraanexo_2.CbBuscarPosicion = 0
        Me.cmbpedcompraanexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todos
        Me.cmbpedcompraanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbpedcompraanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedcompraanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedcompraanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbpedcompraanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedcompraanexo_2.FormattingEnabled = True
        Me.cmbpedcompraanexo_2.Location = New System.Drawing.Point(11, 26)
        Me.cmbpedcompraanexo_2.Name = "cmbpedcompraanexo_2"
        Me.cmbpedcompraanexo_2.Size = New System.Drawing.Size(225, 21)
        Me.cmbpedcompraanexo_2.TabIndex = 0
        Me.cmbpedcompraanexo_2.Tag = "2"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(11, 10)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx29.TabIndex = 10263
        Me.LabelEx29.Text = "Firma Real"
        '
        'txtpedcompraanexo_0
        '
        Me.txtpedcompraanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompraanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompraanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompraanexo_0.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtpedcompraanexo_0.CbBuscarPosicion = 0
        Me.txtpedcompraanexo_0.CbDecimals = CType(2, Byte)
        Me.txtpedcompraanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompraanexo_0.CbEsRequerido = False
        Me.txtpedcompraanexo_0.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompraanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompraanexo_0.CbUserValues = Nothing
        Me.txtpedcompraanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompraanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompraanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompraanexo_0.Location = New System.Drawing.Point(153, 130)
        Me.txtpedcompraanexo_0.Name = "txtpedcompraanexo_0"
        Me.txtpedcompraanexo_0.ReadOnly = True
        Me.txtpedcompraanexo_0.Size = New System.Drawing.Size(103, 20)
        Me.txtpedcompraanexo_0.TabIndex = 10262
        Me.txtpedcompraanexo_0.Tag = "0"
        '
        'txtpedcompraanexo_1
        '
        Me.txtpedcompraanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompraanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompraanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompraanexo_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtpedcompraanexo_1.CbBuscarPosicion = 0
        Me.txtpedcompraanexo_1.CbDecimals = CType(2, Byte)
        Me.txtpedcompraanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompraanexo_1.CbEsRequerido = False
        Me.txtpedcompraanexo_1.CbFormat = CLPTextBox.tbFormats.NONE
        Me.txtpedcompraanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtpedcompraanexo_1.CbUserValues = Nothing
        Me.txtpedcompraanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompraanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompraanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompraanexo_1.Location = New System.Drawing.Point(81, 130)
        Me.txtpedcompraanexo_1.Name = "txtpedcompraanexo_1"
        Me.txtpedcompraanexo_1.ReadOnly = True
        Me.txtpedcompraanexo_1.Size = New System.Drawing.Size(18, 20)
        Me.txtpedcompraanexo_1.TabIndex = 10261
        Me.txtpedcompraanexo_1.Tag = "1"
        '
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(11, 50)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx63.TabIndex = 10260
        Me.LabelEx63.Text = "Personal que le Atendio"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)

    End Sub
End Class
