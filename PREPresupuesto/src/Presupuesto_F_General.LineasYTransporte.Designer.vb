Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtprelinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_12.Location = New System.Drawing.Point(298, 56)
        Me.txtprelinea_12.MaxLength = 50
        Me.txtprelinea_12.Name = "txtprelinea_12"
        Me.txtprelinea_12.ReadOnly = True
        Me.txtprelinea_12.Size = New System.Drawing.Size(21, 20)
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
        Me.cmbprelinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.UpperCase
        Me.cmbprelinea_11.ContextMenuStrip = Me.CMCombo
        Me.cmbprelinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprelinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprelinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmbprelinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprelinea_11.FormattingEnabled = True
        Me.cmbprelinea_11.Location = New System.Drawing.Point(263, 56)
        Me.cmbprelinea_11.Name = "cmbprelinea_11"
        Me.cmbprelinea_11.Size = New System.Drawing.Size(28, 21)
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
        Me.txtprelinea_10.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtprelinea_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_10.CbUserValues = Nothing
        Me.txtprelinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_10.Location = New System.Drawing.Point(621, 158)
        Me.txtprelinea_10.MaxLength = 50
        Me.txtprelinea_10.Name = "txtprelinea_10"
        Me.txtprelinea_10.ReadOnly = True
        Me.txtprelinea_10.Size = New System.Drawing.Size(79, 20)
        Me.txtprelinea_10.TabIndex = 10263
        Me.txtprelinea_10.Tag = "10"
        Me.txtprelinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(529, 184)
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
        Me.txtprelinea_9.CbBuscarEntidad = Nothing
        Me.txtprelinea_9.CbBuscarPosicion = 0
        Me.txtprelinea_9.CbDecimals = CType(2, Byte)
        Me.txtprelinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprelinea_9.CbEsRequerido = False
        Me.txtprelinea_9.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtprelinea_9.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtprelinea_9.CbUserValues = Nothing
        Me.txtprelinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_9.Location = New System.Drawing.Point(558, 157)
        Me.txtprelinea_9.MaxLength = 50
        Me.txtprelinea_9.Name = "txtprelinea_9"
        Me.txtprelinea_9.Size = New System.Drawing.Size(36, 20)
        Me.txtprelinea_9.TabIndex = 7
        Me.txtprelinea_9.Tag = "9"
        Me.txtprelinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(523, 158)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10268
        Me.LabelEx17.Text = "Desc.              %:"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(533, 137)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10267
        Me.LabelEx15.Text = "SubTotal :"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx5
        '
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(533, 115)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx5.TabIndex = 10273
        Me.LabelEx5.Text = "Precio Unit.:"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.BackColor = System.Drawing.Color.Transparent
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(18, 83)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(114, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10244
        Me.RadioButConceptosFacturables.Text = "Conceptos Fact."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = False
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.BackColor = System.Drawing.Color.Transparent
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(18, 63)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 10245
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = False
        '
        'lblBusqEsp
        '
        Me.lblBusqEsp.AutoSize = True
        Me.lblBusqEsp.BackColor = System.Drawing.Color.Transparent
        Me.lblBusqEsp.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBusqEsp.Location = New System.Drawing.Point(142, 27)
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
        Me.txtprelinea_3.CbFormat = CLPTextBox.tbFormats.Number
        Me.txtprelinea_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_3.CbUserValues = Nothing
        Me.txtprelinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_3.Location = New System.Drawing.Point(207, 76)
        Me.txtprelinea_3.Name = "txtprelinea_3"
        Me.txtprelinea_3.ReadOnly = True
        Me.txtprelinea_3.Size = New System.Drawing.Size(24, 20)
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
        Me.txtprelinea_14.CbFormat = CLPTextBox.tbFormats.Number
        Me.txtprelinea_14.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtprelinea_14.CbUserValues = Nothing
        Me.txtprelinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_14.Location = New System.Drawing.Point(15, 121)
        Me.txtprelinea_14.Multiline = True
        Me.txtprelinea_14.Name = "txtprelinea_14"
        Me.txtprelinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprelinea_14.Size = New System.Drawing.Size(494, 55)
        Me.txtprelinea_14.TabIndex = 8
        Me.txtprelinea_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(18, 106)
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
        Me.txtprelinea_2.CbFormat = CLPTextBox.tbFormats.[Integer]
        Me.txtprelinea_2.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtprelinea_2.CbUserValues = Nothing
        Me.txtprelinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtprelinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_2.Location = New System.Drawing.Point(39, 41)
        Me.txtprelinea_2.MaxLength = 50
        Me.txtprelinea_2.Name = "txtprelinea_2"
        Me.txtprelinea_2.Size = New System.Drawing.Size(51, 20)
        Me.txtprelinea_2.TabIndex = 1
        Me.txtprelinea_2.Tag = "2"
        Me.txtprelinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(42, 27)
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
        Me.txtprelinea_1.CbFormat = CLPTextBox.tbFormats.Number
        Me.txtprelinea_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprelinea_1.CbUserValues = Nothing
        Me.txtprelinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprelinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtprelinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprelinea_1.Location = New System.Drawing.Point(231, 56)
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
        Me.txtprelinea_0.CbFormat = CLPTextBox.tbFormats.Number
        Me.txtprelinea_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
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
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer1.TabIndex = 4324323
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(520, 107)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(207, 97)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(520, 8)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(207, 96)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(16, 62)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(119, 40)
        '
        'GBFactor
        '
        Me.GBFactor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBFactor.Controls.Add(Me.LabelEx90)
        Me.GBFactor.Controls.Add(Me.LabelEx89)
        Me.GBFactor.Controls.Add(Me.LabelEx87)
        Me.GBFactor.Controls.Add(Me.LabelEx86)
        Me.GBFactor.Controls.Add(Me.LabelEx85)
        Me.GBFactor.Controls.Add(Me.LabelEx92)
        Me.GBFactor.Controls.Add(Me.FactorB_2)
        Me.GBFactor.Controls.Add(Me.FactorA_2)
        Me.GBFactor.Controls.Add(Me.FactorB_1)
        Me.GBFactor.Controls.Add(Me.FactorA_1)
        Me.GBFactor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFactor.Location = New System.Drawing.Point(521, 108)
        Me.GBFactor.Name = "GBFactor"
        Me.GBFactor.Size = New System.Drawing.Size(206, 96)
        Me.GBFactor.TabIndex = 4324342
        Me.GBFactor.TabStop = False
        Me.GBFactor.Text = "Factor"
        Me.GBFactor.Visible = False
        '
        'LabelEx90
        '
        Me.LabelEx90.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx90.Location = New System.Drawing.Point(173, 63)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx90.TabIndex = 4324345
        Me.LabelEx90.Text = "U"
        Me.LabelEx90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx90.Visible = False
        '
        'LabelEx89
        '
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(61, 36)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx89.TabIndex = 4324344
        Me.LabelEx89.Text = "U"
        Me.LabelEx89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx89.Visible = False
        '
        'LabelEx87
        '
        Me.LabelEx87.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx87.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx87.Location = New System.Drawing.Point(61, 63)
        Me.LabelEx87.Name = "LabelEx87"
        Me.LabelEx87.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx87.TabIndex = 4324343
        Me.LabelEx87.Text = "U"
        Me.LabelEx87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx87.Visible = False
        '
        'LabelEx86
        '
        Me.LabelEx86.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx86.Location = New System.Drawing.Point(173, 36)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx86.TabIndex = 4324342
        Me.LabelEx86.Text = "U"
        Me.LabelEx86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx86.Visible = False
        '
        'LabelEx85
        '
        Me.LabelEx85.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx85.Location = New System.Drawing.Point(93, 20)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx85.TabIndex = 4324341
        Me.LabelEx85.Text = "C.V."
        Me.LabelEx85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx92
        '
        Me.LabelEx92.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx92.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx92.Location = New System.Drawing.Point(28, 20)
        Me.LabelEx92.Name = "LabelEx92"
        Me.LabelEx92.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx92.TabIndex = 4324340
        Me.LabelEx92.Text = "C. I."
        Me.LabelEx92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FactorB_2
        '
        Me.FactorB_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorB_2.CbBuscarEntidad = Nothing
        Me.FactorB_2.CbBuscarPosicion = 0
        Me.FactorB_2.CbDecimals = CType(2, Byte)
        Me.FactorB_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorB_2.CbEsRequerido = False
        Me.FactorB_2.CbFormat = CLPTextBox.tbFormats.Euro
        Me.FactorB_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.FactorB_2.CbUserValues = Nothing
        Me.FactorB_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorB_2.ForeColor = System.Drawing.Color.Red
        Me.FactorB_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorB_2.Location = New System.Drawing.Point(93, 59)
        Me.FactorB_2.MaxLength = 50
        Me.FactorB_2.Name = "FactorB_2"
        Me.FactorB_2.ReadOnly = True
        Me.FactorB_2.Size = New System.Drawing.Size(79, 20)
        Me.FactorB_2.TabIndex = 4324339
        Me.FactorB_2.Tag = "21"
        Me.FactorB_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorA_2
        '
        Me.FactorA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorA_2.CbBuscarEntidad = Nothing
        Me.FactorA_2.CbBuscarPosicion = 0
        Me.FactorA_2.CbDecimals = CType(2, Byte)
        Me.FactorA_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorA_2.CbEsRequerido = False
        Me.FactorA_2.CbFormat = CLPTextBox.tbFormats.Euro
        Me.FactorA_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.FactorA_2.CbUserValues = Nothing
        Me.FactorA_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorA_2.ForeColor = System.Drawing.Color.Red
        Me.FactorA_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorA_2.Location = New System.Drawing.Point(27, 59)
        Me.FactorA_2.MaxLength = 50
        Me.FactorA_2.Name = "FactorA_2"
        Me.FactorA_2.ReadOnly = True
        Me.FactorA_2.Size = New System.Drawing.Size(31, 20)
        Me.FactorA_2.TabIndex = 4324338
        Me.FactorA_2.Tag = "21"
        Me.FactorA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorB_1
        '
        Me.FactorB_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorB_1.CbBuscarEntidad = Nothing
        Me.FactorB_1.CbBuscarPosicion = 0
        Me.FactorB_1.CbDecimals = CType(2, Byte)
        Me.FactorB_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorB_1.CbEsRequerido = False
        Me.FactorB_1.CbFormat = CLPTextBox.tbFormats.Euro
        Me.FactorB_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.FactorB_1.CbUserValues = Nothing
        Me.FactorB_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorB_1.ForeColor = System.Drawing.Color.Red
        Me.FactorB_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorB_1.Location = New System.Drawing.Point(93, 34)
        Me.FactorB_1.MaxLength = 50
        Me.FactorB_1.Name = "FactorB_1"
        Me.FactorB_1.ReadOnly = True
        Me.FactorB_1.Size = New System.Drawing.Size(79, 20)
        Me.FactorB_1.TabIndex = 4324337
        Me.FactorB_1.Tag = "21"
        Me.FactorB_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorA_1
        '
        Me.FactorA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorA_1.CbBuscarEntidad = Nothing
        Me.FactorA_1.CbBuscarPosicion = 0
        Me.FactorA_1.CbDecimals = CType(2, Byte)
        Me.FactorA_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorA_1.CbEsRequerido = False
        Me.FactorA_1.CbFormat = CLPTextBox.tbFormats.Euro
        Me.FactorA_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.FactorA_1.CbUserValues = Nothing
        Me.FactorA_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorA_1.ForeColor = System.Drawing.Color.Red
        Me.FactorA_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorA_1.Location = New System.Drawing.Point(27, 34)
        Me.FactorA_1.MaxLength = 50
        Me.FactorA_1.Name = "FactorA_1"
        Me.FactorA_1.ReadOnly = True
        Me.FactorA_1.Size = New System.Drawing.Size(31, 20)
        Me.FactorA_1.TabIndex = 4324336
        Me.FactorA_1.Tag = "21"
        Me.FactorA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "preseguimiento"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "-1"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.LabelEx76)
        Me.UiTabPage4.Controls.Add(Me.LabelEx73)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_12)
        Me.UiTabPage4.Controls.Add(Me.BtnBuscarDomicilioEnvio)
        Me.UiTabPage4.Controls.Add(Me.direccionenvio_0)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_11)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_10)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_9)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_8)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_7)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_6)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_5)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_4)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_3)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_2)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_1)
        Me.UiTabPage4.Controls.Add(Me.LabelEx32)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_0)
        Me.UiTabPage4.Controls.Add(Me.LabelEx34)
        Me.UiTabPage4.Controls.Add(Me.LabelEx43)
        Me.UiTabPage4.Controls.Add(Me.LabelEx44)
        Me.UiTabPage4.Controls.Add(Me.LabelEx45)
        Me.UiTabPage4.Controls.Add(Me.LabelEx46)
        Me.UiTabPage4.Controls.Add(Me.LabelEx47)
        Me.UiTabPage4.Controls.Add(Me.LabelEx50)
        Me.UiTabPage4.Controls.Add(Me.LabelEx51)
        Me.UiTabPage4.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage4.Key = "pretransporte"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "160"
        Me.UiTabPage4.Text = "Transporte"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx76.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx76.Location = New System.Drawing.Point(10, 127)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(109, 13)
        Me.LabelEx76.TabIndex = 10247
        Me.LabelEx76.Text = "Dirección de Envio"
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(7, 4)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(104, 13)
        Me.LabelEx73.TabIndex = 10246
        Me.LabelEx73.Text = "Fecha de Entrega"
        '
        'txtpretransporte_12
        '
        Me.txtpretransporte_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_12.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpretransporte_12.Location = New System.Drawing.Point(112, 1)
        Me.txtpretransporte_12.Name = "txtpretransporte_12"
        Me.txtpretransporte_12.Size = New System.Drawing.Size(102, 20)
        Me.txtpretransporte_12.TabIndex = 0
        Me.txtpretransporte_12.Tag = "12"
        '
        'direccionenvio_0
        '
        Me.direccionenvio_0.BackColor = System.Drawing.Color.White
        Me.direccionenvio_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.direccionenvio_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.direccionenvio_0.CbBuscarEntidad = "direccionenvio"
        Me.direccionenvio_0.CbBuscarPosicion = 1
        Me.direccionenvio_0.CbDecimals = CType(2, Byte)
        Me.direccionenvio_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.direccionenvio_0.CbEsRequerido = False
        Me.direccionenvio_0.CbFormat = CLPTextBox.tbFormats.Number
        Me.direccionenvio_0.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.direccionenvio_0.CbUserValues = Nothing
        Me.direccionenvio_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.direccionenvio_0.ForeColor = System.Drawing.Color.Black
        Me.direccionenvio_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.direccionenvio_0.Location = New System.Drawing.Point(149, 119)
        Me.direccionenvio_0.Name = "direccionenvio_0"
        Me.direccionenvio_0.Size = New System.Drawing.Size(325, 20)
        Me.direccionenvio_0.TabIndex = 5
        Me.direccionenvio_0.Tag = "13"
        '
        'txtpretransporte_11
        '
        Me.txtpretransporte_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_11.CbBuscarEntidad = "direccionenvio"
        Me.txtpretransporte_11.CbBuscarPosicion = 0
        Me.txtpretransporte_11.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_11.CbEsRequerido = False
        Me.txtpretransporte_11.CbFormat = CLPTextBox.tbFormats.Number
        Me.txtpretransporte_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpretransporte_11.CbUserValues = Nothing
        Me.txtpretransporte_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_11.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_11.Location = New System.Drawing.Point(121, 119)
        Me.txtpretransporte_11.Name = "txtpretransporte_11"
        Me.txtpretransporte_11.ReadOnly = True
        Me.txtpretransporte_11.Size = New System.Drawing.Size(22, 20)
        Me.txtpretransporte_11.TabIndex = 185
        Me.txtpretransporte_11.Tag = "11"
        '
        'txtpretransporte_10
        '
        Me.txtpretransporte_10.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_10.CbBuscarEntidad = Nothing
        Me.txtpretransporte_10.CbBuscarPosicion = 0
        Me.txtpretransporte_10.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_10.CbEsRequerido = False
        Me.txtpretransporte_10.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtpretransporte_10.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtpretransporte_10.CbUserValues = Nothing
        Me.txtpretransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_10.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_10.Location = New System.Drawing.Point(595, 116)
        Me.txtpretransporte_10.MaxLength = 10
        Me.txtpretransporte_10.Name = "txtpretransporte_10"
        Me.txtpretransporte_10.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_10.TabIndex = 173
        Me.txtpretransporte_10.Tag = "10"
        Me.txtpretransporte_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_9
        '
        Me.txtpretransporte_9.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_9.CbBuscarEntidad = Nothing
        Me.txtpretransporte_9.CbBuscarPosicion = 0
        Me.txtpretransporte_9.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_9.CbEsRequerido = False
        Me.txtpretransporte_9.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtpretransporte_9.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtpretransporte_9.CbUserValues = Nothing
        Me.txtpretransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_9.Location = New System.Drawing.Point(595, 93)
        Me.txtpretransporte_9.MaxLength = 10
        Me.txtpretransporte_9.Name = "txtpretransporte_9"
        Me.txtpretransporte_9.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_9.TabIndex = 9
        Me.txtpretransporte_9.Tag = "9"
        Me.txtpretransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_8
        '
        Me.txtpretransporte_8.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_8.CbBuscarEntidad = Nothing
        Me.txtpretransporte_8.CbBuscarPosicion = 0
        Me.txtpretransporte_8.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_8.CbEsRequerido = False
        Me.txtpretransporte_8.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtpretransporte_8.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtpretransporte_8.CbUserValues = Nothing
        Me.txtpretransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_8.Location = New System.Drawing.Point(595, 71)
        Me.txtpretransporte_8.MaxLength = 10
        Me.txtpretransporte_8.Name = "txtpretransporte_8"
        Me.txtpretransporte_8.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_8.TabIndex = 8
        Me.txtpretransporte_8.Tag = "8"
        Me.txtpretransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_7
        '
        Me.txtpretransporte_7.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_7.CbBuscarEntidad = Nothing
        Me.txtpretransporte_7.CbBuscarPosicion = 0
        Me.txtpretransporte_7.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_7.CbEsRequerido = False
        Me.txtpretransporte_7.CbFormat = CLPTextBox.tbFormats.Percent
        Me.txtpretransporte_7.CbTipoTexto = CLPTextBox.TipTexto.UpperCase
        Me.txtpretransporte_7.CbUserValues = Nothing
        Me.txtpretransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_7.Location = New System.Drawing.Point(595, 49)
        Me.txtpretransporte_7.MaxLength = 10
        Me.txtpretransporte_7.Name = "txtpretransporte_7"
    End Sub

End Class
End Namespace
