Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'Requerida por el Diseñador de Windows Forms
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'text_6
        '
        Me.text_6.Size = New System.Drawing.Size(28, 20)
        Me.text_6.TabIndex = 10292
        Me.text_6.Tag = "6"
        '
        'txtclidomiciliofact_0
        '
        Me.txtclidomiciliofact_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomiciliofact_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomiciliofact_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomiciliofact_0.CbBuscarEntidad = Nothing
        Me.txtclidomiciliofact_0.CbBuscarPosicion = 0
        Me.txtclidomiciliofact_0.CbDecimals = CType(2, Byte)
        Me.txtclidomiciliofact_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomiciliofact_0.CbEsRequerido = False
        Me.txtclidomiciliofact_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtclidomiciliofact_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtclidomiciliofact_0.CbUserValues = Nothing
        Me.txtclidomiciliofact_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomiciliofact_0.ForeColor = System.Drawing.Color.Red
        Me.txtclidomiciliofact_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomiciliofact_0.Location = New System.Drawing.Point(536, 58)
        Me.txtclidomiciliofact_0.Name = "txtclidomiciliofact_0"
        Me.txtclidomiciliofact_0.ReadOnly = True
        Me.txtclidomiciliofact_0.Size = New System.Drawing.Size(17, 20)
        Me.txtclidomiciliofact_0.TabIndex = 10293
        Me.txtclidomiciliofact_0.Tag = "0"
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = "CfgContador"
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(39, 16)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(11, 20)
        Me.text_11.TabIndex = 10293
        Me.text_11.Tag = "11"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(41, 3)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx20.TabIndex = 10294
        Me.LabelEx20.Text = "Nº Oficial"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Cliente"
        Me.text_4.CbBuscarPosicion = 1
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(77, 55)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(86, 20)
        Me.text_4.TabIndex = 10295
        Me.text_4.Tag = "4"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(43, 39)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(120, 13)
        Me.LabelEx21.TabIndex = 4324248
        Me.LabelEx21.Text = "Razón Social Cliente"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Cliente"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(227, 55)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(75, 20)
        Me.text_3.TabIndex = 4324249
        Me.text_3.Tag = "3"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(972, 220)
        Me.CrystalReportViewer1.TabIndex = 5
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(204, 92)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(36, 20)
        Me.text_0.TabIndex = 4324251
        Me.text_0.Tag = "0"
        '
        'text_24
        '
        Me.text_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = Nothing
        Me.text_24.CbBuscarPosicion = 0
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_24.CbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Date8Digit
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(91, 164)
        Me.text_24.MaxLength = 8
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(63, 20)
        Me.text_24.TabIndex = 10367
        Me.text_24.Tag = "24"
        Me.text_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_37
        '
        Me.text_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_37.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_37.CbBuscarEntidad = "CfgContador"
        Me.text_37.CbBuscarPosicion = 1
        Me.text_37.CbDecimals = CType(2, Byte)
        Me.text_37.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_37.CbEsRequerido = False
        Me.text_37.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_37.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_37.CbUserValues = Nothing
        Me.text_37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_37.ForeColor = System.Drawing.Color.Red
        Me.text_37.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_37.Location = New System.Drawing.Point(39, 16)
        Me.text_37.Name = "text_37"
        Me.text_37.ReadOnly = True
        Me.text_37.Size = New System.Drawing.Size(175, 20)
        Me.text_37.TabIndex = 4324254
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.White
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_16.CbBuscarEntidad = Nothing
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbDecimals = CType(2, Byte)
        Me.text_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_16.CbEsRequerido = False
        Me.text_16.CbFormat = CLPTextBox.tbFormats.Date8Digit
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Black
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(36, 48)
        Me.text_16.MaxLength = 50
        Me.text_16.Name = "text_16"
        Me.text_16.Size = New System.Drawing.Size(36, 20)
        Me.text_16.TabIndex = 6
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_21
        '
        Me.text_21.BackColor = System.Drawing.Color.White
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_21.CbBuscarEntidad = Nothing
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbDecimals = CType(2, Byte)
        Me.text_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_21.CbEsRequerido = False
        Me.text_21.CbFormat = CLPTextBox.tbFormats.FormatPercent
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Black
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(33, 142)
        Me.text_21.MaxLength = 50
        Me.text_21.Name = "text_21"
        Me.text_21.Size = New System.Drawing.Size(39, 20)
        Me.text_21.TabIndex = 9
        Me.text_21.Tag = "21"
        Me.text_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_14.CbBuscarEntidad = "cnpago"
        Me.text_14.CbBuscarPosicion = 0
        Me.text_14.CbDecimals = CType(2, Byte)
        Me.text_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_14.CbEsRequerido = False
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(232, 129)
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(88, 20)
        Me.text_14.TabIndex = 4324255
        Me.text_14.Tag = "14"
        '
        'text_38
        '
        Me.text_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_38.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_38.CbBuscarEntidad = "cnpago"
        Me.text_38.CbBuscarPosicion = 1
        Me.text_38.CbDecimals = CType(2, Byte)
        Me.text_38.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_38.CbEsRequerido = False
        Me.text_38.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_38.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_38.CbUserValues = Nothing
        Me.text_38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_38.ForeColor = System.Drawing.Color.Red
        Me.text_38.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_38.Location = New System.Drawing.Point(224, 129)
        Me.text_38.Name = "text_38"
        Me.text_38.ReadOnly = True
        Me.text_38.Size = New System.Drawing.Size(116, 20)
        Me.text_38.TabIndex = 4324257
        '
        'text_26
        '
        Me.text_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_26.CbBuscarEntidad = "tipdiapago"
        Me.text_26.CbBuscarPosicion = 0
        Me.text_26.CbDecimals = CType(2, Byte)
        Me.text_26.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_26.CbEsRequerido = False
        Me.text_26.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_26.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_26.CbUserValues = Nothing
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColor = System.Drawing.Color.Red
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Location = New System.Drawing.Point(399, 129)
        Me.text_26.Name = "text_26"
        Me.text_26.ReadOnly = True
        Me.text_26.Size = New System.Drawing.Size(34, 20)
        Me.text_26.TabIndex = 4324258
        Me.text_26.Tag = "26"
        '
        'text_39
        '
        Me.text_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_39.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_39.CbBuscarEntidad = "tipdiapago"
        Me.text_39.CbBuscarPosicion = 1
        Me.text_39.CbDecimals = CType(2, Byte)
        Me.text_39.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_39.CbEsRequerido = False
        Me.text_39.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_39.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_39.CbUserValues = Nothing
        Me.text_39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_39.ForeColor = System.Drawing.Color.Red
        Me.text_39.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_39.Location = New System.Drawing.Point(373, 129)
        Me.text_39.Name = "text_39"
        Me.text_39.ReadOnly = True
        Me.text_39.Size = New System.Drawing.Size(104, 20)
        Me.text_39.TabIndex = 4324260
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(378, 114)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx45.TabIndex = 4324261
        Me.LabelEx45.Text = "Día Pago"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(513, 114)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx47.TabIndex = 4324317
        Me.LabelEx47.Text = "Banco"
        '
        'text_40
        '
        Me.text_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_40.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_40.CbBuscarEntidad = "clibanco"
        Me.text_40.CbBuscarPosicion = 1
        Me.text_40.CbDecimals = CType(2, Byte)
        Me.text_40.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_40.CbEsRequerido = False
        Me.text_40.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_40.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_40.CbUserValues = Nothing
        Me.text_40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_40.ForeColor = System.Drawing.Color.Red
        Me.text_40.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_40.Location = New System.Drawing.Point(510, 129)
        Me.text_40.Name = "text_40"
        Me.text_40.ReadOnly = True
        Me.text_40.Size = New System.Drawing.Size(193, 20)
        Me.text_40.TabIndex = 4324316
        '
        'text_28
        '
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = "clibanco"
        Me.text_28.CbBuscarPosicion = 0
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(510, 129)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(29, 20)
        Me.text_28.TabIndex = 4324315
        Me.text_28.Tag = "28"
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.White
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_27.CbBuscarEntidad = Nothing
        Me.text_27.CbBuscarPosicion = 0
        Me.text_27.CbDecimals = CType(2, Byte)
        Me.text_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_27.CbEsRequerido = False
        Me.text_27.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_27.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.text_27.CbUserValues = Nothing
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Black
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.Location = New System.Drawing.Point(656, 129)
        Me.text_27.Multiline = True
        Me.text_27.Name = "text_27"
        Me.text_27.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_27.Size = New System.Drawing.Size(42, 18)
        Me.text_27.TabIndex = 4
        Me.text_27.Tag = "27"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(557, 131)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx26.TabIndex = 4324319
        Me.LabelEx26.Text = "Observaciones"
        '
        'text_29
        '
        Me.text_29.BackColor = System.Drawing.Color.White
        Me.text_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_29.CbBuscarEntidad = Nothing
        Me.text_29.CbBuscarPosicion = 0
        Me.text_29.CbDecimals = CType(2, Byte)
        Me.text_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_29.CbEsRequerido = False
        Me.text_29.CbFormat = CLPTextBox.tbFormats.Date8Digit
        Me.text_29.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.text_29.CbUserValues = Nothing
        Me.text_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_29.ForeColor = System.Drawing.Color.Black
        Me.text_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_29.Location = New System.Drawing.Point(36, 72)
        Me.text_29.MaxLength = 50
        Me.text_29.Name = "text_29"
        Me.text_29.Size = New System.Drawing.Size(36, 20)
        Me.text_29.TabIndex = 7
        Me.text_29.Tag = "29"
        Me.text_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_30
        '
        Me.text_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_30.CbBuscarEntidad = Nothing
        Me.text_30.CbBuscarPosicion = 0
        Me.text_30.CbDecimals = CType(2, Byte)
        Me.text_30.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_30.CbEsRequerido = False
        Me.text_30.CbFormat = CLPTextBox.tbFormats.Date8Digit
        Me.text_30.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_30.CbUserValues = Nothing
        Me.text_30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_30.ForeColor = System.Drawing.Color.Red
        Me.text_30.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_30.Location = New System.Drawing.Point(91, 72)
        Me.text_30.Name = "text_30"
        Me.text_30.ReadOnly = True
        Me.text_30.Size = New System.Drawing.Size(63, 20)
        Me.text_30.TabIndex = 74764
        Me.text_30.Tag = "30"
        Me.text_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx27
        '
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(3, 77)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx27.TabIndex = 74765
        Me.LabelEx27.Text = "DPP"
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(218, 16)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(94, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'LabelEx50
        '
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(71, 77)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx50.TabIndex = 74767
        Me.LabelEx50.Text = "%:"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx59
        '
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(156, 77)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx59.TabIndex = 74783
        Me.LabelEx59.Text = "€"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx60
        '
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(156, 101)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx60.TabIndex = 74782
        Me.LabelEx60.Text = "€"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx61
        '
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(156, 30)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx61.TabIndex = 74781
        Me.LabelEx61.Text = "€"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx62
        '
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(156, 54)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx62.TabIndex = 74780
        Me.LabelEx62.Text = "€"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx58
        '
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(155, 143)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx58.TabIndex = 74780
        Me.LabelEx58.Text = "€"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx63
        '
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(155, 123)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx63.TabIndex = 74781
        Me.LabelEx63.Text = "€"
        Me.LabelEx63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx64
        '
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(155, 230)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx64.TabIndex = 74782
        Me.LabelEx64.Text = "€"
        Me.LabelEx64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx65
        '
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(155, 166)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx65.TabIndex = 74783
        Me.LabelEx65.Text = "€"
        Me.LabelEx65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx71
        '
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(155, 188)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx71.TabIndex = 74796
        Me.LabelEx71.Text = "€"
        Me.LabelEx71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_32
        '
        Me.text_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_32.CbBuscarEntidad = Nothing
        Me.text_32.CbBuscarPosicion = 0
        Me.text_32.CbDecimals = CType(2, Byte)
        Me.text_32.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_32.CbEsRequerido = False
        Me.text_32.CbFormat = CLPTextBox.tbFormats.Date8Digit
        Me.text_32.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_32.CbUserValues = Nothing
        Me.text_32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_32.ForeColor = System.Drawing.Color.Red
        Me.text_32.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_32.Location = New System.Drawing.Point(91, 186)
        Me.text_32.Name = "text_32"
        Me.text_32.ReadOnly = True
        Me.text_32.Size = New System.Drawing.Size(63, 20)
        Me.text_32.TabIndex = 74795
        Me.text_32.Tag = "32"
        Me.text_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx72
        '
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(3, 188)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx72.TabIndex = 74794
        Me.LabelEx72.Text = "IRPF"
        Me.LabelEx72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx66
        '
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(72, 52)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx66.TabIndex = 74767
        Me.LabelEx66.Text = "%:"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx67
        '
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(72, 170)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx67.TabIndex = 74767
        Me.LabelEx67.Text = "%:"
        Me.LabelEx67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx68
        '
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(72, 191)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx68.TabIndex = 74767
        Me.LabelEx68.Text = "%:"
        Me.LabelEx68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx69
        '
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(72, 168)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx69.TabIndex = 74767
        Me.LabelEx69.Text = "%:"
        Me.LabelEx69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_33
        '
        Me.text_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_33.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_33.CbBuscarEntidad = Nothing
        Me.text_33.CbBuscarPosicion = 0
        Me.text_33.CbDecimals = CType(2, Byte)
        Me.text_33.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_33.CbEsRequerido = False
        Me.text_33.CbFormat = CLPTextBox.tbFormats.Date8Digit
        Me.text_33.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_33.CbUserValues = Nothing
        Me.text_33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_33.ForeColor = System.Drawing.Color.Red
        Me.text_33.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_33.Location = New System.Drawing.Point(91, 207)
        Me.text_33.Name = "text_33"
        Me.text_33.ReadOnly = True
        Me.text_33.Size = New System.Drawing.Size(63, 20)
        Me.text_33.TabIndex = 74795
        Me.text_33.Tag = "33"
        Me.text_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx70
        '
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(154, 209)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx70.TabIndex = 74796
        Me.LabelEx70.Text = "€"
        Me.LabelEx70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx73
        '
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(24, 212)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx73.TabIndex = 10362
        Me.LabelEx73.Text = "SubTotal : "
        Me.LabelEx73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 25)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(167, 227)
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(173, 349)
        Me.ShapeContainer2.TabIndex = 74799
        Me.ShapeContainer2.TabStop = False
        '
        'text_34
        '
        Me.text_34.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_34.Location = New System.Drawing.Point(6, 2)
        Me.text_34.Name = "text_34"
        Me.text_34.Size = New System.Drawing.Size(162, 23)
        Me.text_34.TabIndex = 5
        Me.text_34.Tag = "34"
        Me.text_34.Text = "Sin Contabilizar"
        Me.text_34.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_31
        '
        Me.text_31.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_31.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_31.BackColor = System.Drawing.Color.White
        Me.text_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.CbBuscarEntidad = "tipirpf"
        Me.text_31.CbBuscarPosicion = 0
        Me.text_31.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.text_31.ContextMenuStrip = Me.CMCombo
        Me.text_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColor = System.Drawing.Color.Black
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.FormattingEnabled = True
        Me.text_31.Location = New System.Drawing.Point(32, 185)
        Me.text_31.Name = "text_31"
        Me.text_31.Size = New System.Drawing.Size(59, 21)
        Me.text_31.TabIndex = 11
        Me.text_31.Tag = "31"
        Me.UiTabPage5.Controls.Add(Me.LabelEx79)
        Me.UiTabPage5.Controls.Add(Me.LabelEx78)
        Me.UiTabPage5.Controls.Add(Me.LabelEx77)
    End Sub
End Class
