Imports NEGGeneral.FuncionesGenerales
Imports NEGGeneral
Partial Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.lblinformativo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblinformativo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblinformativo.Location = New System.Drawing.Point(393, 5)
        Me.lblinformativo.Name = "lblinformativo"
        Me.lblinformativo.Size = New System.Drawing.Size(193, 13)
        Me.lblinformativo.TabIndex = 10186
        Me.lblinformativo.Text = "0 % . Descuento Precio Genérico."
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(203, 60)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx73.TabIndex = 10186
        Me.LabelEx73.Text = "Nombre "
        '
        'txtrlmatpro_2
        '
        Me.txtrlmatpro_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_2.CbBuscarEntidad = ""
        Me.txtrlmatpro_2.CbBuscarPosicion = 0
        Me.txtrlmatpro_2.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_2.CbEsRequerido = False
        Me.txtrlmatpro_2.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatpro_2.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtrlmatpro_2.CbUserValues = Nothing
        Me.txtrlmatpro_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_2.Location = New System.Drawing.Point(211, 78)
        Me.txtrlmatpro_2.Name = "txtrlmatpro_2"
        Me.txtrlmatpro_2.ReadOnly = True
        Me.txtrlmatpro_2.Size = New System.Drawing.Size(32, 20)
        Me.txtrlmatpro_2.TabIndex = 10192
        Me.txtrlmatpro_2.Tag = "2"
        '
        'txtrlmatpro_5
        '
        Me.txtrlmatpro_5.BackColor = System.Drawing.Color.White
        Me.txtrlmatpro_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_5.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_5.CbBuscarPosicion = 0
        Me.txtrlmatpro_5.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_5.CbEsRequerido = False
        Me.txtrlmatpro_5.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatpro_5.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtrlmatpro_5.CbUserValues = Nothing
        Me.txtrlmatpro_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_5.Location = New System.Drawing.Point(32, 78)
        Me.txtrlmatpro_5.Name = "txtrlmatpro_5"
        Me.txtrlmatpro_5.Size = New System.Drawing.Size(133, 20)
        Me.txtrlmatpro_5.TabIndex = 10185
        Me.txtrlmatpro_5.Tag = "5"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(32, 61)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx34.TabIndex = 10191
        Me.LabelEx34.Text = "Referencia "
        '
        'txtrlmatpro_4
        '
        Me.txtrlmatpro_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_4.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_4.CbBuscarPosicion = 0
        Me.txtrlmatpro_4.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_4.CbEsRequerido = False
        Me.txtrlmatpro_4.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatpro_4.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtrlmatpro_4.CbUserValues = Nothing
        Me.txtrlmatpro_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_4.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_4.Location = New System.Drawing.Point(246, 78)
        Me.txtrlmatpro_4.MaxLength = 1212
        Me.txtrlmatpro_4.Name = "txtrlmatpro_4"
        Me.txtrlmatpro_4.ReadOnly = True
        Me.txtrlmatpro_4.Size = New System.Drawing.Size(86, 20)
        Me.txtrlmatpro_4.TabIndex = 10183
        Me.txtrlmatpro_4.Tag = "4"
        Me.txtrlmatpro_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatpro_0
        '
        Me.txtrlmatpro_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_0.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_0.CbBuscarPosicion = 0
        Me.txtrlmatpro_0.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_0.CbEsRequerido = False
        Me.txtrlmatpro_0.CbFormat = CLPTextBox.tbFormats.None
        Me.txtrlmatpro_0.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtrlmatpro_0.CbUserValues = Nothing
        Me.txtrlmatpro_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatpro_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_0.Location = New System.Drawing.Point(347, 78)
        Me.txtrlmatpro_0.Name = "txtrlmatpro_0"
        Me.txtrlmatpro_0.ReadOnly = True
        Me.txtrlmatpro_0.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatpro_0.TabIndex = 10187
        Me.txtrlmatpro_0.Tag = "0"
        '
        'UiTabPage17
        '
        Me.UiTabPage17.Key = "prooftrecibida"
        Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage17.Name = "UiTabPage17"
        Me.UiTabPage17.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage17.TabIndex = 22
        Me.UiTabPage17.Tag = "-1"
        '
        'UiTabPage18
        '
        Me.UiTabPage18.Controls.Add(Me.KryptonButton3)
        Me.UiTabPage18.Controls.Add(Me.idioma_2)
        Me.UiTabPage18.Controls.Add(Me.txtproidioma_4)
        Me.UiTabPage18.Controls.Add(Me.LabelEx59)
        Me.UiTabPage18.Controls.Add(Me.KryptonButton2)
        Me.UiTabPage18.Controls.Add(Me.idioma_1)
        Me.UiTabPage18.Controls.Add(Me.txtproidioma_3)
        Me.UiTabPage18.Controls.Add(Me.LabelEx58)
        Me.UiTabPage18.Controls.Add(Me.KryptonButton1)
        Me.UiTabPage18.Controls.Add(Me.idioma_0)
        Me.UiTabPage18.Controls.Add(Me.txtproidioma_2)
        Me.UiTabPage18.Controls.Add(Me.txtproidioma_1)
        Me.UiTabPage18.Controls.Add(Me.txtproidioma_0)
        Me.UiTabPage18.Controls.Add(Me.LabelEx51)
        Me.UiTabPage18.Key = "proidioma"
        Me.UiTabPage18.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage18.Name = "UiTabPage18"
        Me.UiTabPage18.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage18.TabIndex = 23
        Me.UiTabPage18.Tag = "300"
        Me.UiTabPage18.Text = "Idioma"
        '
        'idioma_2
        '
        Me.idioma_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_2.CbBuscarEntidad = "tipidioma"
        Me.idioma_2.CbBuscarPosicion = 1
        Me.idioma_2.CbDecimals = CType(2, Byte)
        Me.idioma_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_2.CbEsRequerido = False
        Me.idioma_2.CbFormat = CLPTextBox.tbFormats.None
        Me.idioma_2.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.idioma_2.CbUserValues = Nothing
        Me.idioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_2.ForeColor = System.Drawing.Color.Red
        Me.idioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_2.Location = New System.Drawing.Point(599, 38)
        Me.idioma_2.Name = "idioma_2"
        Me.idioma_2.ReadOnly = True
        Me.idioma_2.Size = New System.Drawing.Size(216, 20)
        Me.idioma_2.TabIndex = 10188
        Me.idioma_2.Tag = "7"
        '
        'txtproidioma_4
        '
        Me.txtproidioma_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproidioma_4.CbBuscarEntidad = "tipidioma"
        Me.txtproidioma_4.CbBuscarPosicion = 0
        Me.txtproidioma_4.CbDecimals = CType(2, Byte)
        Me.txtproidioma_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproidioma_4.CbEsRequerido = False
        Me.txtproidioma_4.CbFormat = CLPTextBox.tbFormats.None
        Me.txtproidioma_4.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtproidioma_4.CbUserValues = Nothing
        Me.txtproidioma_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproidioma_4.ForeColor = System.Drawing.Color.Red
        Me.txtproidioma_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproidioma_4.Location = New System.Drawing.Point(607, 38)
        Me.txtproidioma_4.Name = "txtproidioma_4"
        Me.txtproidioma_4.ReadOnly = True
        Me.txtproidioma_4.Size = New System.Drawing.Size(100, 20)
        Me.txtproidioma_4.TabIndex = 10187
        Me.txtproidioma_4.Tag = "4"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(601, 23)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx59.TabIndex = 10186
        Me.LabelEx59.Text = "Factura"
        '
        'idioma_1
        '
        Me.idioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_1.CbBuscarEntidad = "tipidioma"
        Me.idioma_1.CbBuscarPosicion = 1
        Me.idioma_1.CbDecimals = CType(2, Byte)
        Me.idioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_1.CbEsRequerido = False
        Me.idioma_1.CbFormat = CLPTextBox.tbFormats.None
        Me.idioma_1.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.idioma_1.CbUserValues = Nothing
        Me.idioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_1.ForeColor = System.Drawing.Color.Red
        Me.idioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_1.Location = New System.Drawing.Point(338, 38)
        Me.idioma_1.Name = "idioma_1"
        Me.idioma_1.ReadOnly = True
        Me.idioma_1.Size = New System.Drawing.Size(216, 20)
        Me.idioma_1.TabIndex = 10184
        Me.idioma_1.Tag = "6"
        '
        'txtproidioma_3
        '
        Me.txtproidioma_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproidioma_3.CbBuscarEntidad = "tipidioma"
        Me.txtproidioma_3.CbBuscarPosicion = 0
        Me.txtproidioma_3.CbDecimals = CType(2, Byte)
        Me.txtproidioma_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproidioma_3.CbEsRequerido = False
        Me.txtproidioma_3.CbFormat = CLPTextBox.tbFormats.None
        Me.txtproidioma_3.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtproidioma_3.CbUserValues = Nothing
        Me.txtproidioma_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproidioma_3.ForeColor = System.Drawing.Color.Red
        Me.txtproidioma_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproidioma_3.Location = New System.Drawing.Point(346, 38)
        Me.txtproidioma_3.Name = "txtproidioma_3"
        Me.txtproidioma_3.ReadOnly = True
        Me.txtproidioma_3.Size = New System.Drawing.Size(100, 20)
        Me.txtproidioma_3.TabIndex = 10183
        Me.txtproidioma_3.Tag = "3"
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(340, 23)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx58.TabIndex = 10182
        Me.LabelEx58.Text = "Albaran"
        '
        'idioma_0
        '
        Me.idioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_0.CbBuscarEntidad = "tipidioma"
        Me.idioma_0.CbBuscarPosicion = 1
        Me.idioma_0.CbDecimals = CType(2, Byte)
        Me.idioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_0.CbEsRequerido = False
        Me.idioma_0.CbFormat = CLPTextBox.tbFormats.None
        Me.idioma_0.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.idioma_0.CbUserValues = Nothing
        Me.idioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_0.ForeColor = System.Drawing.Color.Red
        Me.idioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_0.Location = New System.Drawing.Point(78, 38)
        Me.idioma_0.Name = "idioma_0"
        Me.idioma_0.ReadOnly = True
        Me.idioma_0.Size = New System.Drawing.Size(216, 20)
        Me.idioma_0.TabIndex = 10180
        Me.idioma_0.Tag = "5"
        '
        'txtproidioma_2
        '
        Me.txtproidioma_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproidioma_2.CbBuscarEntidad = "tipidioma"
        Me.txtproidioma_2.CbBuscarPosicion = 0
        Me.txtproidioma_2.CbDecimals = CType(2, Byte)
        Me.txtproidioma_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproidioma_2.CbEsRequerido = False
        Me.txtproidioma_2.CbFormat = CLPTextBox.tbFormats.None
        Me.txtproidioma_2.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtproidioma_2.CbUserValues = Nothing
        Me.txtproidioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproidioma_2.ForeColor = System.Drawing.Color.Red
        Me.txtproidioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproidioma_2.Location = New System.Drawing.Point(86, 38)
        Me.txtproidioma_2.Name = "txtproidioma_2"
        Me.txtproidioma_2.ReadOnly = True
        Me.txtproidioma_2.Size = New System.Drawing.Size(100, 20)
        Me.txtproidioma_2.TabIndex = 10179
        Me.txtproidioma_2.Tag = "2"
        '
        'txtproidioma_1
        '
        Me.txtproidioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproidioma_1.CbBuscarEntidad = ""
        Me.txtproidioma_1.CbBuscarPosicion = 0
        Me.txtproidioma_1.CbDecimals = CType(2, Byte)
        Me.txtproidioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproidioma_1.CbEsRequerido = False
        Me.txtproidioma_1.CbFormat = CLPTextBox.tbFormats.None
        Me.txtproidioma_1.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtproidioma_1.CbUserValues = Nothing
        Me.txtproidioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproidioma_1.ForeColor = System.Drawing.Color.Red
        Me.txtproidioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproidioma_1.Location = New System.Drawing.Point(144, 38)
        Me.txtproidioma_1.Name = "txtproidioma_1"
        Me.txtproidioma_1.ReadOnly = True
        Me.txtproidioma_1.Size = New System.Drawing.Size(31, 20)
        Me.txtproidioma_1.TabIndex = 10177
        Me.txtproidioma_1.Tag = "1"
        '
        'txtproidioma_0
        '
        Me.txtproidioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproidioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproidioma_0.CbBuscarEntidad = ""
        Me.txtproidioma_0.CbBuscarPosicion = 0
        Me.txtproidioma_0.CbDecimals = CType(2, Byte)
        Me.txtproidioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproidioma_0.CbEsRequerido = False
        Me.txtproidioma_0.CbFormat = CLPTextBox.tbFormats.None
        Me.txtproidioma_0.CbTipoTexto = CLPTextBox.TipTexto.todo
        Me.txtproidioma_0.CbUserValues = Nothing
        Me.txtproidioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproidioma_0.ForeColor = System.Drawing.Color.Red
        Me.txtproidioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproidioma_0.Location = New System.Drawing.Point(97, 38)
        Me.txtproidioma_0.Name = "txtproidioma_0"
        Me.txtproidioma_0.ReadOnly = True
        Me.txtproidioma_0.Size = New System.Drawing.Size(31, 20)
        Me.txtproidioma_0.TabIndex = 10176
        Me.txtproidioma_0.Tag = "0"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(80, 22)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx51.TabIndex = 168
        Me.LabelEx51.Text = "Pedido"
        '
        'Proveedor_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Proveedor_F_General"
        Me.Text = "Proveedor_F_General"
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
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.BtnDiaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTHerramientaBuscar.ResumeLayout(False)
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.UiTabPage6.ResumeLayout(False)
        Me.UiTabPage6.PerformLayout()
        CType(Me.ButCritProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButCriMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCanCrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnEliCrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnModCrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewCrit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBDGRIDCRIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarcritevalprov, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage9.ResumeLayout(False)
        Me.UiTabPage9.PerformLayout()
        Me.UiTabPage11.ResumeLayout(False)
        Me.UiTabPage11.PerformLayout()
        CType(Me.BtnBuscarProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage12.ResumeLayout(False)
        Me.UiTabPage12.PerformLayout()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage13.ResumeLayout(False)
        Me.UiTabPage13.PerformLayout()
        Me.UiTabPage14.ResumeLayout(False)
        Me.UiTabPage14.PerformLayout()
        Me.UiTabPage16.ResumeLayout(False)
        Me.UiTabPage16.PerformLayout()
        Me.UiTabPage18.ResumeLayout(False)
        Me.UiTabPage18.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
