Partial Public Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.txtprslinea_7.Name = "txtprslinea_7"
        Me.txtprslinea_7.Size = New System.Drawing.Size(80, 20)
        Me.txtprslinea_7.TabIndex = 74763
        Me.txtprslinea_7.Tag = "7"
        Me.txtprslinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Almacen_1
        '
        Me.Almacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_1.CbBuscarEntidad = "almacen"
        Me.Almacen_1.CbBuscarPosicion = 2
        Me.Almacen_1.CbDecimals = CType(2, Byte)
        Me.Almacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_1.CbEsRequerido = False
        Me.Almacen_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.Almacen_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Almacen_1.CbUserValues = Nothing
        Me.Almacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_1.ForeColor = System.Drawing.Color.Red
        Me.Almacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_1.Location = New System.Drawing.Point(116, 67)
        Me.Almacen_1.Name = "Almacen_1"
        Me.Almacen_1.ReadOnly = True
        Me.Almacen_1.Size = New System.Drawing.Size(138, 20)
        Me.Almacen_1.TabIndex = 4324323
        Me.Almacen_1.Tag = "22"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(113, 50)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx28.TabIndex = 4324317
        Me.LabelEx28.Text = "Salida"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(515, 66)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx3.TabIndex = 74792
        Me.LabelEx3.Text = "Facturada"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(505, 46)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx11.TabIndex = 74791
        Me.LabelEx11.Text = "en Deposito"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(520, 26)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx12.TabIndex = 74790
        Me.LabelEx12.Text = "a Prestar"
        '
        'LabelEx72
        '
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(488, 6)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx72.TabIndex = 10272
        Me.LabelEx72.Text = "Cantidad:"
        Me.LabelEx72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtprslinea_19
        '
        Me.txtprslinea_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_19.CbBuscarEntidad = Nothing
        Me.txtprslinea_19.CbBuscarPosicion = 0
        Me.txtprslinea_19.CbDecimals = CType(2, Byte)
        Me.txtprslinea_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_19.CbEsRequerido = False
        Me.txtprslinea_19.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_19.CbUserValues = Nothing
        Me.txtprslinea_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_19.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_19.Location = New System.Drawing.Point(580, 65)
        Me.txtprslinea_19.MaxLength = 50
        Me.txtprslinea_19.Name = "txtprslinea_19"
        Me.txtprslinea_19.ReadOnly = True
        Me.txtprslinea_19.Size = New System.Drawing.Size(79, 20)
        Me.txtprslinea_19.TabIndex = 74786
        Me.txtprslinea_19.Tag = "19"
        Me.txtprslinea_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprslinea_18
        '
        Me.txtprslinea_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_18.CbBuscarEntidad = Nothing
        Me.txtprslinea_18.CbBuscarPosicion = 0
        Me.txtprslinea_18.CbDecimals = CType(2, Byte)
        Me.txtprslinea_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_18.CbEsRequerido = False
        Me.txtprslinea_18.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_18.CbUserValues = Nothing
        Me.txtprslinea_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_18.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_18.Location = New System.Drawing.Point(580, 42)
        Me.txtprslinea_18.MaxLength = 50
        Me.txtprslinea_18.Name = "txtprslinea_18"
        Me.txtprslinea_18.ReadOnly = True
        Me.txtprslinea_18.Size = New System.Drawing.Size(79, 20)
        Me.txtprslinea_18.TabIndex = 74785
        Me.txtprslinea_18.Tag = "18"
        Me.txtprslinea_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx55
        '
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(338, 107)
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
        Me.LabelEx56.Location = New System.Drawing.Point(661, 146)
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
        Me.LabelEx57.Location = New System.Drawing.Point(661, 170)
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
        Me.LabelEx58.Location = New System.Drawing.Point(661, 99)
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
        Me.LabelEx59.Location = New System.Drawing.Point(661, 123)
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
        Me.LabelEx49.Location = New System.Drawing.Point(347, 232)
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
        Me.LabelEx52.Location = New System.Drawing.Point(422, 208)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74769
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtprslinea_16
        '
        Me.txtprslinea_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_16.CbBuscarEntidad = Nothing
        Me.txtprslinea_16.CbBuscarPosicion = 0
        Me.txtprslinea_16.CbDecimals = CType(2, Byte)
        Me.txtprslinea_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_16.CbEsRequerido = False
        Me.txtprslinea_16.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprslinea_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_16.CbUserValues = Nothing
        Me.txtprslinea_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_16.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_16.Location = New System.Drawing.Point(463, 204)
        Me.txtprslinea_16.MaxLength = 50
        Me.txtprslinea_16.Name = "txtprslinea_16"
        Me.txtprslinea_16.ReadOnly = True
        Me.txtprslinea_16.Size = New System.Drawing.Size(208, 20)
        Me.txtprslinea_16.TabIndex = 74768
        Me.txtprslinea_16.Tag = "16"
        '
        'txtprslinea_17
        '
        Me.txtprslinea_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_17.CbBuscarEntidad = Nothing
        Me.txtprslinea_17.CbBuscarPosicion = 0
        Me.txtprslinea_17.CbDecimals = CType(2, Byte)
        Me.txtprslinea_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_17.CbEsRequerido = False
        Me.txtprslinea_17.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprslinea_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_17.CbUserValues = Nothing
        Me.txtprslinea_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_17.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_17.Location = New System.Drawing.Point(463, 228)
        Me.txtprslinea_17.MaxLength = 50
        Me.txtprslinea_17.Name = "txtprslinea_17"
        Me.txtprslinea_17.ReadOnly = True
        Me.txtprslinea_17.Size = New System.Drawing.Size(208, 20)
        Me.txtprslinea_17.TabIndex = 74767
        Me.txtprslinea_17.Tag = "17"
        '
        'txtprslinea_6
        '
        Me.txtprslinea_6.BackColor = System.Drawing.Color.White
        Me.txtprslinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_6.CbBuscarEntidad = Nothing
        Me.txtprslinea_6.CbBuscarPosicion = 0
        Me.txtprslinea_6.CbDecimals = CType(2, Byte)
        Me.txtprslinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_6.CbEsRequerido = False
        Me.txtprslinea_6.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprslinea_6.CbUserValues = Nothing
        Me.txtprslinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_6.Location = New System.Drawing.Point(580, 19)
        Me.txtprslinea_6.MaxLength = 50
        Me.txtprslinea_6.Name = "txtprslinea_6"
        Me.txtprslinea_6.Size = New System.Drawing.Size(79, 20)
        Me.txtprslinea_6.TabIndex = 74763
        Me.txtprslinea_6.Tag = "6"
        Me.txtprslinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprslinea_8
        '
        Me.txtprslinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_8.CbBuscarEntidad = Nothing
        Me.txtprslinea_8.CbBuscarPosicion = 0
        Me.txtprslinea_8.CbDecimals = CType(2, Byte)
        Me.txtprslinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_8.CbEsRequerido = False
        Me.txtprslinea_8.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_8.CbUserValues = Nothing
        Me.txtprslinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_8.Location = New System.Drawing.Point(580, 119)
        Me.txtprslinea_8.MaxLength = 50
        Me.txtprslinea_8.Name = "txtprslinea_8"
        Me.txtprslinea_8.ReadOnly = True
        Me.txtprslinea_8.Size = New System.Drawing.Size(80, 20)
        Me.txtprslinea_8.TabIndex = 74763
        Me.txtprslinea_8.Tag = "8"
        Me.txtprslinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprslinea_13
        '
        Me.txtprslinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_13.CbBuscarEntidad = Nothing
        Me.txtprslinea_13.CbBuscarPosicion = 0
        Me.txtprslinea_13.CbDecimals = CType(2, Byte)
        Me.txtprslinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_13.CbEsRequerido = False
        Me.txtprslinea_13.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_13.CbUserValues = Nothing
        Me.txtprslinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_13.Location = New System.Drawing.Point(568, 166)
        Me.txtprslinea_13.MaxLength = 50
        Me.txtprslinea_13.Name = "txtprslinea_13"
        Me.txtprslinea_13.ReadOnly = True
        Me.txtprslinea_13.Size = New System.Drawing.Size(92, 20)
        Me.txtprslinea_13.TabIndex = 74762
        Me.txtprslinea_13.Tag = "13"
        Me.txtprslinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx31
        '
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(555, 146)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(23, 13)
        Me.LabelEx31.TabIndex = 74753
        Me.LabelEx31.Text = "%"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(242, 13)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx25.TabIndex = 10242
        Me.LabelEx25.Text = "Est. Línea"
        '
        'cmbprslinea_15
        '
        Me.cmbprslinea_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprslinea_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprslinea_15.BackColor = System.Drawing.Color.White
        Me.cmbprslinea_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprslinea_15.CbBuscarEntidad = "tipestadoprslinea"
        Me.cmbprslinea_15.CbBuscarPosicion = 0
        Me.cmbprslinea_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numeros
        Me.cmbprslinea_15.ContextMenuStrip = Me.CMCombo
        Me.cmbprslinea_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprslinea_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprslinea_15.ForeColor = System.Drawing.Color.Black
        Me.cmbprslinea_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprslinea_15.FormattingEnabled = True
        Me.cmbprslinea_15.Location = New System.Drawing.Point(303, 10)
        Me.cmbprslinea_15.Name = "cmbprslinea_15"
        Me.cmbprslinea_15.Size = New System.Drawing.Size(168, 21)
        Me.cmbprslinea_15.TabIndex = 74747
        Me.cmbprslinea_15.Tag = "15"
        '
        'txtprslinea_4
        '
        Me.txtprslinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_4.CbBuscarEntidad = "almacen"
        Me.txtprslinea_4.CbBuscarPosicion = 0
        Me.txtprslinea_4.CbDecimals = CType(2, Byte)
        Me.txtprslinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_4.CbEsRequerido = False
        Me.txtprslinea_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprslinea_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_4.CbUserValues = Nothing
        Me.txtprslinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_4.Location = New System.Drawing.Point(221, 131)
        Me.txtprslinea_4.Name = "txtprslinea_4"
        Me.txtprslinea_4.ReadOnly = True
        Me.txtprslinea_4.Size = New System.Drawing.Size(28, 20)
        Me.txtprslinea_4.TabIndex = 10274
        Me.txtprslinea_4.Tag = "4"
        '
        'txtprslinea_12
        '
        Me.txtprslinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_12.CbBuscarEntidad = Nothing
        Me.txtprslinea_12.CbBuscarPosicion = 0
        Me.txtprslinea_12.CbDecimals = CType(2, Byte)
        Me.txtprslinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_12.CbEsRequerido = False
        Me.txtprslinea_12.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtprslinea_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_12.CbUserValues = Nothing
        Me.txtprslinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_12.Location = New System.Drawing.Point(167, 136)
        Me.txtprslinea_12.MaxLength = 50
        Me.txtprslinea_12.Name = "txtprslinea_12"
        Me.txtprslinea_12.ReadOnly = True
        Me.txtprslinea_12.Size = New System.Drawing.Size(95, 20)
        Me.txtprslinea_12.TabIndex = 10265
        Me.txtprslinea_12.Tag = "12"
        Me.txtprslinea_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbprslinea_11
        '
        Me.cmbprslinea_11.BackColor = System.Drawing.Color.White
        Me.cmbprslinea_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprslinea_11.CbBuscarEntidad = "tipiva"
        Me.cmbprslinea_11.CbBuscarPosicion = 0
        Me.cmbprslinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numeros
        Me.cmbprslinea_11.ContextMenuStrip = Me.CMCombo
        Me.cmbprslinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprslinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprslinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmbprslinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprslinea_11.FormattingEnabled = True
        Me.cmbprslinea_11.Location = New System.Drawing.Point(187, 130)
        Me.cmbprslinea_11.Name = "cmbprslinea_11"
        Me.cmbprslinea_11.Size = New System.Drawing.Size(95, 21)
        Me.cmbprslinea_11.TabIndex = 5
        Me.cmbprslinea_11.Tag = "11"
        '
        'LabelEx30
        '
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(173, 141)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx30.TabIndex = 10271
        Me.LabelEx30.Text = "IVA €:"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtprslinea_10
        '
        Me.txtprslinea_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_10.CbBuscarEntidad = Nothing
        Me.txtprslinea_10.CbBuscarPosicion = 0
        Me.txtprslinea_10.CbDecimals = CType(2, Byte)
        Me.txtprslinea_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_10.CbEsRequerido = False
        Me.txtprslinea_10.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_10.CbUserValues = Nothing
        Me.txtprslinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_10.Location = New System.Drawing.Point(580, 143)
        Me.txtprslinea_10.MaxLength = 50
        Me.txtprslinea_10.Name = "txtprslinea_10"
        Me.txtprslinea_10.ReadOnly = True
        Me.txtprslinea_10.Size = New System.Drawing.Size(80, 20)
        Me.txtprslinea_10.TabIndex = 10263
        Me.txtprslinea_10.Tag = "10"
        Me.txtprslinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(488, 169)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10269
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtprslinea_9
        '
        Me.txtprslinea_9.BackColor = System.Drawing.Color.White
        Me.txtprslinea_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_9.CbBuscarEntidad = ""
        Me.txtprslinea_9.CbBuscarPosicion = 0
        Me.txtprslinea_9.CbDecimals = CType(2, Byte)
        Me.txtprslinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_9.CbEsRequerido = False
        Me.txtprslinea_9.CbFormat = CLPTextBox.tbFormats.Monedas
        Me.txtprslinea_9.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprslinea_9.CbUserValues = Nothing
        Me.txtprslinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_9.Location = New System.Drawing.Point(517, 142)
        Me.txtprslinea_9.MaxLength = 50
        Me.txtprslinea_9.Name = "txtprslinea_9"
        Me.txtprslinea_9.Size = New System.Drawing.Size(36, 20)
        Me.txtprslinea_9.TabIndex = 4
        Me.txtprslinea_9.Tag = "9"
        Me.txtprslinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(482, 148)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10268
        Me.LabelEx17.Text = "Desc.              %:"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(488, 124)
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
        Me.LabelEx5.Location = New System.Drawing.Point(488, 102)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx5.TabIndex = 10273
        Me.LabelEx5.Text = "Precio Unit.:"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBusqEsp
        '
        Me.lblBusqEsp.AutoSize = True
        Me.lblBusqEsp.BackColor = System.Drawing.Color.Transparent
        Me.lblBusqEsp.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBusqEsp.Location = New System.Drawing.Point(35, 94)
        Me.lblBusqEsp.Name = "lblBusqEsp"
        Me.lblBusqEsp.Size = New System.Drawing.Size(108, 13)
        Me.lblBusqEsp.TabIndex = 10242
        Me.lblBusqEsp.Text = "Descripción Línea "
        '
        'txtprslinea_14
        '
        Me.txtprslinea_14.BackColor = System.Drawing.Color.White
        Me.txtprslinea_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_14.CbBuscarEntidad = Nothing
        Me.txtprslinea_14.CbBuscarPosicion = 0
        Me.txtprslinea_14.CbDecimals = CType(2, Byte)
        Me.txtprslinea_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_14.CbEsRequerido = False
        Me.txtprslinea_14.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprslinea_14.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprslinea_14.CbUserValues = Nothing
        Me.txtprslinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_14.Location = New System.Drawing.Point(2, 205)
        Me.txtprslinea_14.Multiline = True
        Me.txtprslinea_14.Name = "txtprslinea_14"
        Me.txtprslinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprslinea_14.Size = New System.Drawing.Size(339, 48)
        Me.txtprslinea_14.TabIndex = 1
        Me.txtprslinea_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(1, 189)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx35.TabIndex = 10239
        Me.LabelEx35.Text = "Observaciones"
        '
        'txtprslinea_2
        '
        Me.txtprslinea_2.BackColor = System.Drawing.Color.White
        Me.txtprslinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_2.CbBuscarEntidad = Nothing
        Me.txtprslinea_2.CbBuscarPosicion = 0
        Me.txtprslinea_2.CbDecimals = CType(0, Byte)
        Me.txtprslinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_2.CbEsRequerido = False
        Me.txtprslinea_2.CbFormat = CLPTextBox.tbFormats.Numeros
        Me.txtprslinea_2.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtprslinea_2.CbUserValues = Nothing
        Me.txtprslinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_2.Location = New System.Drawing.Point(4, 67)
        Me.txtprslinea_2.MaxLength = 50
        Me.txtprslinea_2.Name = "txtprslinea_2"
        Me.txtprslinea_2.Size = New System.Drawing.Size(68, 20)
        Me.txtprslinea_2.TabIndex = 0
        Me.txtprslinea_2.Tag = "2"
        Me.txtprslinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(5, 51)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx36.TabIndex = 10237
        Me.LabelEx36.Text = "Orden"
        '
        'txtprslinea_1
        '
        Me.txtprslinea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_1.CbBuscarEntidad = Nothing
        Me.txtprslinea_1.CbBuscarPosicion = 0
        Me.txtprslinea_1.CbDecimals = CType(2, Byte)
        Me.txtprslinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_1.CbEsRequerido = False
        Me.txtprslinea_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprslinea_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_1.CbUserValues = Nothing
        Me.txtprslinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_1.Location = New System.Drawing.Point(85, 113)
        Me.txtprslinea_1.Name = "txtprslinea_1"
        Me.txtprslinea_1.ReadOnly = True
        Me.txtprslinea_1.Size = New System.Drawing.Size(24, 20)
        Me.txtprslinea_1.TabIndex = 10238
        Me.txtprslinea_1.Tag = "1"
        '
        'txtprslinea_0
        '
        Me.txtprslinea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_0.CbBuscarEntidad = Nothing
        Me.txtprslinea_0.CbBuscarPosicion = 0
        Me.txtprslinea_0.CbDecimals = CType(2, Byte)
        Me.txtprslinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_0.CbEsRequerido = False
        Me.txtprslinea_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtprslinea_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprslinea_0.CbUserValues = Nothing
        Me.txtprslinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_0.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_0.Location = New System.Drawing.Point(59, 113)
        Me.txtprslinea_0.Name = "txtprslinea_0"
        Me.txtprslinea_0.ReadOnly = True
        Me.txtprslinea_0.Size = New System.Drawing.Size(24, 20)
        Me.txtprslinea_0.TabIndex = 10236
        Me.txtprslinea_0.Tag = "0"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape1, Me.RectangleShape6})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer1.TabIndex = 74789
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(77, 44)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(395, 46)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape3.Location = New System.Drawing.Point(481, 12)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(194, 75)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(481, 92)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(194, 98)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(4, 5)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(469, 28)
        '
        'txtpretransporte_10
        '
        Me.txtpretransporte_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_10.CbBuscarEntidad = Nothing
        Me.txtpretransporte_10.CbBuscarPosicion = 0
        Me.txtpretransporte_10.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpretransporte_10.CbEsRequerido = False
        Me.txtpretransporte_10.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpretransporte_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpretransporte_10.CbUserValues = Nothing
        Me.txtpretransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_10.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_10.Location = New System.Drawing.Point(599, 120)
        Me.txtpretransporte_10.MaxLength = 50
        Me.txtpretransporte_10.Name = "txtpretransporte_10"
        Me.txtpretransporte_10.ReadOnly = True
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
        Me.txtpretransporte_9.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtpretransporte_9.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtpretransporte_9.CbUserValues = Nothing
        Me.txtpretransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_9.Location = New System.Drawing.Point(599, 97)
        Me.txtpretransporte_9.MaxLength = 50
    End Sub

End Class
