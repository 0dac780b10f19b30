Partial Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedCompra_F_General))

        '
        'LabelEx62
        '
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx62.Visible = False
        '
        'LabelEx60
        '
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(709, 39)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx60.TabIndex = 74791
        Me.LabelEx60.Text = "u"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx60.Visible = False
        '
        'LabelEx59
        '
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(532, 3)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx59.TabIndex = 10299
        Me.LabelEx59.Text = "Cantidad"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtpedcompralinea_20
        '
        Me.txtpedcompralinea_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_20.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_20.CbBuscarPosicion = 0
        Me.txtpedcompralinea_20.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_20.CbEsRequerido = False
        Me.txtpedcompralinea_20.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_20.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_20.CbUserValues = Nothing
        Me.txtpedcompralinea_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_20.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_20.Location = New System.Drawing.Point(627, 59)
        Me.txtpedcompralinea_20.MaxLength = 50
        Me.txtpedcompralinea_20.Name = "txtpedcompralinea_20"
        Me.txtpedcompralinea_20.ReadOnly = True
        Me.txtpedcompralinea_20.Size = New System.Drawing.Size(82, 20)
        Me.txtpedcompralinea_20.TabIndex = 74793
        Me.txtpedcompralinea_20.Tag = "20"
        Me.txtpedcompralinea_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx61
        '
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(539, 62)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx61.TabIndex = 74795
        Me.LabelEx61.Text = "Servida :"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtpedcompralinea_19
        '
        Me.txtpedcompralinea_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_19.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_19.CbBuscarPosicion = 0
        Me.txtpedcompralinea_19.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_19.CbEsRequerido = False
        Me.txtpedcompralinea_19.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_19.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_19.CbUserValues = Nothing
        Me.txtpedcompralinea_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_19.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_19.Location = New System.Drawing.Point(627, 36)
        Me.txtpedcompralinea_19.MaxLength = 50
        Me.txtpedcompralinea_19.Name = "txtpedcompralinea_19"
        Me.txtpedcompralinea_19.ReadOnly = True
        Me.txtpedcompralinea_19.Size = New System.Drawing.Size(82, 20)
        Me.txtpedcompralinea_19.TabIndex = 74792
        Me.txtpedcompralinea_19.Tag = "19"
        Me.txtpedcompralinea_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(539, 39)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx19.TabIndex = 74794
        Me.LabelEx19.Text = "Pte. Servir :"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtpedcompralinea_14
        '
        Me.txtpedcompralinea_14.BackColor = System.Drawing.Color.White
        Me.txtpedcompralinea_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_14.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_14.CbBuscarPosicion = 0
        Me.txtpedcompralinea_14.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_14.CbEsRequerido = False
        Me.txtpedcompralinea_14.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpedcompralinea_14.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.txtpedcompralinea_14.CbUserValues = Nothing
        Me.txtpedcompralinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompralinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_14.Location = New System.Drawing.Point(15, 146)
        Me.txtpedcompralinea_14.Multiline = True
        Me.txtpedcompralinea_14.Name = "txtpedcompralinea_14"
        Me.txtpedcompralinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedcompralinea_14.Size = New System.Drawing.Size(504, 40)
        Me.txtpedcompralinea_14.TabIndex = 1
        Me.txtpedcompralinea_14.Tag = "14"
        '
        'LabelEx14
        '
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(709, 14)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx14.TabIndex = 74791
        Me.LabelEx14.Text = "u"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx14.Visible = False
        '
        'LabelEx20
        '
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(710, 137)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx20.TabIndex = 74790
        Me.LabelEx20.Text = "€"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx31
        '
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(710, 161)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx31.TabIndex = 74789
        Me.LabelEx31.Text = "€"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx32
        '
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(710, 90)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx32.TabIndex = 74788
        Me.LabelEx32.Text = "€"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx34
        '
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(710, 114)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx34.TabIndex = 74787
        Me.LabelEx34.Text = "€"
        Me.LabelEx34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(400, 193)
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
        Me.LabelEx52.Location = New System.Drawing.Point(159, 163)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74785
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtpedcompralinea_17
        '
        Me.txtpedcompralinea_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_17.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_17.CbBuscarPosicion = 0
        Me.txtpedcompralinea_17.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_17.CbEsRequerido = False
        Me.txtpedcompralinea_17.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpedcompralinea_17.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_17.CbUserValues = Nothing
        Me.txtpedcompralinea_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_17.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_17.Location = New System.Drawing.Point(234, 158)
        Me.txtpedcompralinea_17.MaxLength = 50
        Me.txtpedcompralinea_17.Name = "txtpedcompralinea_17"
        Me.txtpedcompralinea_17.ReadOnly = True
        Me.txtpedcompralinea_17.Size = New System.Drawing.Size(208, 20)
        Me.txtpedcompralinea_17.TabIndex = 74784
        Me.txtpedcompralinea_17.Tag = "17"
        '
        'txtpedcompralinea_18
        '
        Me.txtpedcompralinea_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_18.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_18.CbBuscarPosicion = 0
        Me.txtpedcompralinea_18.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_18.CbEsRequerido = False
        Me.txtpedcompralinea_18.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpedcompralinea_18.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_18.CbUserValues = Nothing
        Me.txtpedcompralinea_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_18.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_18.Location = New System.Drawing.Point(517, 192)
        Me.txtpedcompralinea_18.MaxLength = 50
        Me.txtpedcompralinea_18.Name = "txtpedcompralinea_18"
        Me.txtpedcompralinea_18.ReadOnly = True
        Me.txtpedcompralinea_18.Size = New System.Drawing.Size(208, 20)
        Me.txtpedcompralinea_18.TabIndex = 74783
        Me.txtpedcompralinea_18.Tag = "18"
        '
        'txtpedcompralinea_13
        '
        Me.txtpedcompralinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_13.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_13.CbBuscarPosicion = 0
        Me.txtpedcompralinea_13.CbDecimals = CType(4, Byte)
        Me.txtpedcompralinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_13.CbEsRequerido = False
        Me.txtpedcompralinea_13.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_13.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_13.CbUserValues = Nothing
        Me.txtpedcompralinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_13.Location = New System.Drawing.Point(614, 160)
        Me.txtpedcompralinea_13.MaxLength = 50
        Me.txtpedcompralinea_13.Name = "txtpedcompralinea_13"
        Me.txtpedcompralinea_13.ReadOnly = True
        Me.txtpedcompralinea_13.Size = New System.Drawing.Size(95, 20)
        Me.txtpedcompralinea_13.TabIndex = 74761
        Me.txtpedcompralinea_13.Tag = "13"
        Me.txtpedcompralinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompralinea_8
        '
        Me.txtpedcompralinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_8.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_8.CbBuscarPosicion = 0
        Me.txtpedcompralinea_8.CbDecimals = CType(4, Byte)
        Me.txtpedcompralinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_8.CbEsRequerido = False
        Me.txtpedcompralinea_8.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_8.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_8.CbUserValues = Nothing
        Me.txtpedcompralinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_8.Location = New System.Drawing.Point(626, 114)
        Me.txtpedcompralinea_8.MaxLength = 50
        Me.txtpedcompralinea_8.Name = "txtpedcompralinea_8"
        Me.txtpedcompralinea_8.ReadOnly = True
        Me.txtpedcompralinea_8.Size = New System.Drawing.Size(83, 20)
        Me.txtpedcompralinea_8.TabIndex = 74760
        Me.txtpedcompralinea_8.Tag = "8"
        Me.txtpedcompralinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompralinea_7
        '
        Me.txtpedcompralinea_7.BackColor = System.Drawing.Color.White
        Me.txtpedcompralinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_7.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_7.CbBuscarPosicion = 0
        Me.txtpedcompralinea_7.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_7.CbEsRequerido = False
        Me.txtpedcompralinea_7.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_7.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.txtpedcompralinea_7.CbUserValues = Nothing
        Me.txtpedcompralinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompralinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_7.Location = New System.Drawing.Point(626, 90)
        Me.txtpedcompralinea_7.MaxLength = 50
        Me.txtpedcompralinea_7.Name = "txtpedcompralinea_7"
        Me.txtpedcompralinea_7.Size = New System.Drawing.Size(83, 20)
        Me.txtpedcompralinea_7.TabIndex = 5
        Me.txtpedcompralinea_7.Tag = "7"
        Me.txtpedcompralinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(6, 13)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx10.TabIndex = 74756
        Me.LabelEx10.Text = "Estado Línea"
        '
        'cmbpedcompralinea_15
        '
        Me.cmbpedcompralinea_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedcompralinea_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedcompralinea_15.BackColor = System.Drawing.Color.White
        Me.cmbpedcompralinea_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedcompralinea_15.CbBuscarEntidad = "tipestadopedcompralinea"
        Me.cmbpedcompralinea_15.CbBuscarPosicion = 0
        Me.cmbpedcompralinea_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoLibre
        Me.cmbpedcompralinea_15.ContextMenuStrip = Me.CMCombo
        Me.cmbpedcompralinea_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedcompralinea_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedcompralinea_15.ForeColor = System.Drawing.Color.Black
        Me.cmbpedcompralinea_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedcompralinea_15.FormattingEnabled = True
        Me.cmbpedcompralinea_15.Location = New System.Drawing.Point(90, 10)
        Me.cmbpedcompralinea_15.Name = "cmbpedcompralinea_15"
        Me.cmbpedcompralinea_15.Size = New System.Drawing.Size(168, 21)
        Me.cmbpedcompralinea_15.TabIndex = 74757
        Me.cmbpedcompralinea_15.Tag = "15"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(154, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'txtpedcompralinea_5
        '
        Me.txtpedcompralinea_5.BackColor = System.Drawing.Color.White
        Me.txtpedcompralinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtpedcompralinea_5.CbBuscarPosicion = 0
        Me.txtpedcompralinea_5.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_5.CbEsRequerido = False
        Me.txtpedcompralinea_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpedcompralinea_5.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.txtpedcompralinea_5.CbUserValues = Nothing
        Me.txtpedcompralinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompralinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_5.Location = New System.Drawing.Point(132, 65)
        Me.txtpedcompralinea_5.Multiline = True
        Me.txtpedcompralinea_5.Name = "txtpedcompralinea_5"
        Me.txtpedcompralinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedcompralinea_5.Size = New System.Drawing.Size(385, 63)
        Me.txtpedcompralinea_5.TabIndex = 10277
        Me.txtpedcompralinea_5.Tag = "5"
        '
        'txtpedcompralinea_4
        '
        Me.txtpedcompralinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_4.CbBuscarEntidad = "CntFacturable"
        Me.txtpedcompralinea_4.CbBuscarPosicion = 0
        Me.txtpedcompralinea_4.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_4.CbEsRequerido = False
        Me.txtpedcompralinea_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpedcompralinea_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_4.CbUserValues = Nothing
        Me.txtpedcompralinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_4.Location = New System.Drawing.Point(171, 89)
        Me.txtpedcompralinea_4.Name = "txtpedcompralinea_4"
        Me.txtpedcompralinea_4.ReadOnly = True
        Me.txtpedcompralinea_4.Size = New System.Drawing.Size(28, 20)
        Me.txtpedcompralinea_4.TabIndex = 10301
        Me.txtpedcompralinea_4.Tag = "4"
        '
        'txtpedcompralinea_6
        '
        Me.txtpedcompralinea_6.BackColor = System.Drawing.Color.White
        Me.txtpedcompralinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_6.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_6.CbBuscarPosicion = 0
        Me.txtpedcompralinea_6.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_6.CbEsRequerido = False
        Me.txtpedcompralinea_6.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_6.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.txtpedcompralinea_6.CbUserValues = Nothing
        Me.txtpedcompralinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompralinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_6.Location = New System.Drawing.Point(626, 13)
        Me.txtpedcompralinea_6.MaxLength = 50
        Me.txtpedcompralinea_6.Name = "txtpedcompralinea_6"
        Me.txtpedcompralinea_6.Size = New System.Drawing.Size(83, 20)
        Me.txtpedcompralinea_6.TabIndex = 2
        Me.txtpedcompralinea_6.Tag = "6"
        Me.txtpedcompralinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedcompralinea_12
        '
        Me.txtpedcompralinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_12.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_12.CbBuscarPosicion = 0
        Me.txtpedcompralinea_12.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_12.CbEsRequerido = False
        Me.txtpedcompralinea_12.CbFormat = CLPTextBox.tbFormats.Integer_Positive
        Me.txtpedcompralinea_12.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_12.CbUserValues = Nothing
        Me.txtpedcompralinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_12.Location = New System.Drawing.Point(253, 72)
        Me.txtpedcompralinea_12.MaxLength = 50
        Me.txtpedcompralinea_12.Name = "txtpedcompralinea_12"
        Me.txtpedcompralinea_12.ReadOnly = True
        Me.txtpedcompralinea_12.Size = New System.Drawing.Size(95, 20)
        Me.txtpedcompralinea_12.TabIndex = 10292
        Me.txtpedcompralinea_12.Tag = "12"
        Me.txtpedcompralinea_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbpedcompralinea_11
        '
        Me.cmbpedcompralinea_11.BackColor = System.Drawing.Color.White
        Me.cmbpedcompralinea_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedcompralinea_11.CbBuscarEntidad = "tipiva"
        Me.cmbpedcompralinea_11.CbBuscarPosicion = 0
        Me.cmbpedcompralinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoLibre
        Me.cmbpedcompralinea_11.ContextMenuStrip = Me.CMCombo
        Me.cmbpedcompralinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedcompralinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedcompralinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmbpedcompralinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedcompralinea_11.FormattingEnabled = True
        Me.cmbpedcompralinea_11.Location = New System.Drawing.Point(344, 83)
        Me.cmbpedcompralinea_11.Name = "cmbpedcompralinea_11"
        Me.cmbpedcompralinea_11.Size = New System.Drawing.Size(95, 21)
        Me.cmbpedcompralinea_11.TabIndex = 5
        Me.cmbpedcompralinea_11.Tag = "11"
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(241, 95)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx9.TabIndex = 10298
        Me.LabelEx9.Text = "IVA €:"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpedcompralinea_10
        '
        Me.txtpedcompralinea_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_10.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_10.CbBuscarPosicion = 0
        Me.txtpedcompralinea_10.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_10.CbEsRequerido = False
        Me.txtpedcompralinea_10.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_10.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_10.CbUserValues = Nothing
        Me.txtpedcompralinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_10.Location = New System.Drawing.Point(626, 136)
        Me.txtpedcompralinea_10.MaxLength = 50
        Me.txtpedcompralinea_10.Name = "txtpedcompralinea_10"
        Me.txtpedcompralinea_10.ReadOnly = True
        Me.txtpedcompralinea_10.Size = New System.Drawing.Size(83, 20)
        Me.txtpedcompralinea_10.TabIndex = 10290
        Me.txtpedcompralinea_10.Tag = "10"
        Me.txtpedcompralinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(539, 162)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10296
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpedcompralinea_9
        '
        Me.txtpedcompralinea_9.BackColor = System.Drawing.Color.White
        Me.txtpedcompralinea_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_9.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_9.CbBuscarPosicion = 0
        Me.txtpedcompralinea_9.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_9.CbEsRequerido = False
        Me.txtpedcompralinea_9.CbFormat = CLPTextBox.tbFormats.Money
        Me.txtpedcompralinea_9.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.txtpedcompralinea_9.CbUserValues = Nothing
        Me.txtpedcompralinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompralinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_9.Location = New System.Drawing.Point(574, 137)
        Me.txtpedcompralinea_9.MaxLength = 50
        Me.txtpedcompralinea_9.Name = "txtpedcompralinea_9"
        Me.txtpedcompralinea_9.Size = New System.Drawing.Size(31, 20)
        Me.txtpedcompralinea_9.TabIndex = 4
        Me.txtpedcompralinea_9.Tag = "9"
        Me.txtpedcompralinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(539, 141)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10295
        Me.LabelEx17.Text = "Desc.            %:"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(539, 117)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10294
        Me.LabelEx15.Text = "SubTotal:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(539, 95)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx11.TabIndex = 10300
        Me.LabelEx11.Text = "Precio Unit.:"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx12
        '
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(539, 17)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx12.TabIndex = 10299
        Me.LabelEx12.Text = "Pedida :"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(14, 108)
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
        Me.RadioButMaterial.Location = New System.Drawing.Point(14, 87)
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
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(102, 59)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 10285
        Me.BtnBusquedaEspecial.Tag = My.Resources.Resources.cadena
        Me.BtnBusquedaEspecial.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(136, 48)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx33.TabIndex = 10284
        Me.LabelEx33.Text = "Descripción Línea"
        '
        'txtpedcompralinea_3
        '
        Me.txtpedcompralinea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_3.CbBuscarEntidad = "MaterialCompra"
        Me.txtpedcompralinea_3.CbBuscarPosicion = 0
        Me.txtpedcompralinea_3.CbDecimals = CType(2, Byte)
        Me.txtpedcompralinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_3.CbEsRequerido = False
        Me.txtpedcompralinea_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpedcompralinea_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtpedcompralinea_3.CbUserValues = Nothing
        Me.txtpedcompralinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtpedcompralinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_3.Location = New System.Drawing.Point(267, 82)
        Me.txtpedcompralinea_3.Name = "txtpedcompralinea_3"
        Me.txtpedcompralinea_3.ReadOnly = True
        Me.txtpedcompralinea_3.Size = New System.Drawing.Size(28, 20)
        Me.txtpedcompralinea_3.TabIndex = 10283
        Me.txtpedcompralinea_3.Tag = "3"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(13, 130)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx35.TabIndex = 10282
        Me.LabelEx35.Text = "Observaciones"
        '
        'txtpedcompralinea_2
        '
        Me.txtpedcompralinea_2.BackColor = System.Drawing.Color.White
        Me.txtpedcompralinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedcompralinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedcompralinea_2.CbBuscarEntidad = Nothing
        Me.txtpedcompralinea_2.CbBuscarPosicion = 0
        Me.txtpedcompralinea_2.CbDecimals = CType(0, Byte)
        Me.txtpedcompralinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedcompralinea_2.CbEsRequerido = False
        Me.txtpedcompralinea_2.CbFormat = CLPTextBox.tbFormats.Integer_All
        Me.txtpedcompralinea_2.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.txtpedcompralinea_2.CbUserValues = Nothing
        Me.txtpedcompralinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedcompralinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtpedcompralinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedcompralinea_2.Location = New System.Drawing.Point(15, 60)
        Me.txtpedcompralinea_2.MaxLength = 50
        Me.txtpedcompralinea_2.Name = "txtpedcompralinea_2"
        Me.txtpedcompralinea_2.Size = New System.Drawing.Size(51, 20)
        Me.txtpedcompralinea_2.TabIndex = 0
        Me.txtpedcompralinea_2.Tag = "2"

    End Sub

End Class
