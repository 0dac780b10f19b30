Imports CrystalDecisions.Shared

Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        Me.txtpedventaanexo_6.Tag = "6"
        Me.cmbpedventaanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventaanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventaanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbpedventaanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventaanexo_4.CbBuscarEntidad = "tipfirmaprob"
        Me.cmbpedventaanexo_4.CbBuscarPosicion = 0
        Me.cmbpedventaanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Significado
        Me.cmbpedventaanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventaanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventaanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventaanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventaanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventaanexo_4.FormattingEnabled = True
        Me.cmbpedventaanexo_4.Location = New System.Drawing.Point(423, 15)
        Me.cmbpedventaanexo_4.Name = "cmbpedventaanexo_4"
        Me.cmbpedventaanexo_4.Size = New System.Drawing.Size(205, 21)
        Me.cmbpedventaanexo_4.TabIndex = 2
        Me.cmbpedventaanexo_4.Tag = "4"
        Me.cmbpedventaanexo_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventaanexo_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventaanexo_3.BackColor = System.Drawing.Color.White
        Me.cmbpedventaanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventaanexo_3.CbBuscarEntidad = "tipfirmrev"
        Me.cmbpedventaanexo_3.CbBuscarPosicion = 0
        Me.cmbpedventaanexo_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Significado
        Me.cmbpedventaanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventaanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventaanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventaanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventaanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventaanexo_3.FormattingEnabled = True
        Me.cmbpedventaanexo_3.Location = New System.Drawing.Point(214, 16)
        Me.cmbpedventaanexo_3.Name = "cmbpedventaanexo_3"
        Me.cmbpedventaanexo_3.Size = New System.Drawing.Size(205, 21)
        Me.cmbpedventaanexo_3.TabIndex = 1
        Me.cmbpedventaanexo_3.Tag = "3"
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(214, 0)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx27.TabIndex = 10249
        Me.LabelEx27.Text = "Firma Rev."
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(416, 0)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx28.TabIndex = 10248
        Me.LabelEx28.Text = "Firma Aprob."
        Me.cmbpedventaanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventaanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventaanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbpedventaanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventaanexo_2.CbBuscarEntidad = "tipfirmreal"
        Me.cmbpedventaanexo_2.CbBuscarPosicion = 0
        Me.cmbpedventaanexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Significado
        Me.cmbpedventaanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventaanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventaanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventaanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventaanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventaanexo_2.FormattingEnabled = True
        Me.cmbpedventaanexo_2.Location = New System.Drawing.Point(5, 16)
        Me.cmbpedventaanexo_2.Name = "cmbpedventaanexo_2"
        Me.cmbpedventaanexo_2.Size = New System.Drawing.Size(205, 21)
        Me.cmbpedventaanexo_2.TabIndex = 0
        Me.cmbpedventaanexo_2.Tag = "2"
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(2, 1)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx29.TabIndex = 10247
        Me.LabelEx29.Text = "Firma Real"
        Me.txtpedventaanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_0.CbBuscarEntidad = Nothing
        Me.txtpedventaanexo_0.CbBuscarPosicion = 0
        Me.txtpedventaanexo_0.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_0.CbEsRequerido = False
        Me.txtpedventaanexo_0.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtpedventaanexo_0.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtpedventaanexo_0.CbUserValues = Nothing
        Me.txtpedventaanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedventaanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_0.Location = New System.Drawing.Point(109, 16)
        Me.txtpedventaanexo_0.Name = "txtpedventaanexo_0"
        Me.txtpedventaanexo_0.ReadOnly = True
        Me.txtpedventaanexo_0.Size = New System.Drawing.Size(43, 20)
        Me.txtpedventaanexo_0.TabIndex = 0
        Me.txtpedventaanexo_0.Tag = "0"
        Me.txtpedventaanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_1.CbBuscarEntidad = Nothing
        Me.txtpedventaanexo_1.CbBuscarPosicion = 0
        Me.txtpedventaanexo_1.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_1.CbEsRequerido = False
        Me.txtpedventaanexo_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtpedventaanexo_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtpedventaanexo_1.CbUserValues = Nothing
        Me.txtpedventaanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedventaanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_1.Location = New System.Drawing.Point(154, 16)
        Me.txtpedventaanexo_1.Name = "txtpedventaanexo_1"
        Me.txtpedventaanexo_1.ReadOnly = True
        Me.txtpedventaanexo_1.Size = New System.Drawing.Size(18, 20)
        Me.txtpedventaanexo_1.TabIndex = 10239
        Me.txtpedventaanexo_1.Tag = "1"
        Me.txtpedventaanexo_5.BackColor = System.Drawing.Color.White
        Me.txtpedventaanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_5.CbBuscarEntidad = Nothing
        Me.txtpedventaanexo_5.CbBuscarPosicion = 0
        Me.txtpedventaanexo_5.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_5.CbEsRequerido = False
        Me.txtpedventaanexo_5.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtpedventaanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.txtpedventaanexo_5.CbUserValues = Nothing
        Me.txtpedventaanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedventaanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_5.Location = New System.Drawing.Point(5, 56)
        Me.txtpedventaanexo_5.Multiline = True
        Me.txtpedventaanexo_5.Name = "txtpedventaanexo_5"
        Me.txtpedventaanexo_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventaanexo_5.Size = New System.Drawing.Size(318, 66)
        Me.txtpedventaanexo_5.TabIndex = 3
        Me.txtpedventaanexo_5.Tag = "5"
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(3, 40)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 10235
        Me.LabelEx18.Text = "Observaciones"
        Me.F_3.BackColor = System.Drawing.Color.White
        Me.F_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.F_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F_3.CbBuscarEntidad = "personal"
        Me.F_3.CbBuscarPosicion = 0
        Me.F_3.CbDecimals = CType(2, Byte)
        Me.F_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.F_3.CbEsRequerido = False
        Me.F_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.F_3.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.F_3.CbUserValues = Nothing
        Me.F_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F_3.ForeColor = System.Drawing.Color.Black
        Me.F_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.F_3.Location = New System.Drawing.Point(556, 128)
        Me.F_3.Name = "F_3"
        Me.F_3.Size = New System.Drawing.Size(32, 20)
        Me.F_3.TabIndex = 10299
        Me.F_3.Tag = "13"
        Me.F_2.BackColor = System.Drawing.Color.White
        Me.F_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.F_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F_2.CbBuscarEntidad = "personal"
        Me.F_2.CbBuscarPosicion = 0
        Me.F_2.CbDecimals = CType(2, Byte)
        Me.F_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.F_2.CbEsRequerido = False
        Me.F_2.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.F_2.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.F_2.CbUserValues = Nothing
        Me.F_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F_2.ForeColor = System.Drawing.Color.Black
        Me.F_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.F_2.Location = New System.Drawing.Point(556, 108)
        Me.F_2.Name = "F_2"
        Me.F_2.Size = New System.Drawing.Size(32, 20)
        Me.F_2.TabIndex = 10298
        Me.F_2.Tag = "12"
        Me.F_1.BackColor = System.Drawing.Color.White
        Me.F_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.F_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F_1.CbBuscarEntidad = "personal"
        Me.F_1.CbBuscarPosicion = 0
        Me.F_1.CbDecimals = CType(2, Byte)
        Me.F_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.F_1.CbEsRequerido = False
        Me.F_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.F_1.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.F_1.CbUserValues = Nothing
        Me.F_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F_1.ForeColor = System.Drawing.Color.Black
        Me.F_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.F_1.Location = New System.Drawing.Point(556, 88)
        Me.F_1.Name = "F_1"
        Me.F_1.Size = New System.Drawing.Size(32, 20)
        Me.F_1.TabIndex = 10297
        Me.F_1.Tag = "11"
        Me.UiTabPage3.Controls.Add(Me.Btn_VerNSeries)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_6)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_25)
        Me.UiTabPage3.Controls.Add(Me.LabelEx91)
        Me.UiTabPage3.Controls.Add(Me.BtnFactor)
        Me.UiTabPage3.Controls.Add(Me.LabelEx88)
        Me.UiTabPage3.Controls.Add(Me.PedCompra_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx71)
        Me.UiTabPage3.Controls.Add(Me.cmbpedventalinea_22)
        Me.UiTabPage3.Controls.Add(Me.LabelEx82)
        Me.UiTabPage3.Controls.Add(Me.Talla_3)
        Me.UiTabPage3.Controls.Add(Me.LabelEx83)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_23)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarTalla)
        Me.UiTabPage3.Controls.Add(Me.BtnUnidades)
        Me.UiTabPage3.Controls.Add(Me.LabelEx53)
        Me.UiTabPage3.Controls.Add(Me.Btn_Pry)
        Me.UiTabPage3.Controls.Add(Me.LabelEx62)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_21)
        Me.UiTabPage3.Controls.Add(Me.LabelEx61)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_20)
        Me.UiTabPage3.Controls.Add(Me.LabelEx13)
        Me.UiTabPage3.Controls.Add(Me.LabelEx57)
        Me.UiTabPage3.Controls.Add(Me.LabelEx26)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.LabelEx34)
        Me.UiTabPage3.Controls.Add(Me.LabelEx48)
        Me.UiTabPage3.Controls.Add(Me.LabelEx21)
        Me.UiTabPage3.Controls.Add(Me.LabelEx20)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_18)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_19)
        Me.UiTabPage3.Controls.Add(Me.chkpedventalinea_17)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_7)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_8)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_13)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_9)
        Me.UiTabPage3.Controls.Add(Me.cmbpedventalinea_16)
        Me.UiTabPage3.Controls.Add(Me.LabelEx15)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_5)
        Me.UiTabPage3.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_15)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_4)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_12)
        Me.UiTabPage3.Controls.Add(Me.cmbpedventalinea_11)
        Me.UiTabPage3.Controls.Add(Me.LabelEx3)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_10)
        Me.UiTabPage3.Controls.Add(Me.LabelEx24)
        Me.UiTabPage3.Controls.Add(Me.LabelEx6)
        Me.UiTabPage3.Controls.Add(Me.LabelEx12)
        Me.UiTabPage3.Controls.Add(Me.LabelEx19)
        Me.UiTabPage3.Controls.Add(Me.LabelEx22)
        Me.UiTabPage3.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage3.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarPreLinea)
        Me.UiTabPage3.Controls.Add(Me.LabelEx33)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_3)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_14)
        Me.UiTabPage3.Controls.Add(Me.LabelEx35)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_2)
        Me.UiTabPage3.Controls.Add(Me.LabelEx36)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_1)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx25)
        Me.UiTabPage3.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage3.Controls.Add(Me.txtpedventalinea_24)
        Me.UiTabPage3.Controls.Add(Me.GBFactor)
        Me.UiTabPage3.Key = "pedventalinea"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 327)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "160"
        Me.UiTabPage3.Text = "Línea"
        Me.txtpedventalinea_6.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_6.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_6.CbBuscarPosicion = 0
        Me.txtpedventalinea_6.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_6.CbEsRequerido = False
        Me.txtpedventalinea_6.CbFormat = CLPTextBox.tbFormats.Número
        Me.txtpedventalinea_6.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.txtpedventalinea_6.CbUserValues = Nothing
        Me.txtpedventalinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_6.Location = New System.Drawing.Point(609, 33)
        Me.txtpedventalinea_6.MaxLength = 50
        Me.txtpedventalinea_6.Name = "txtpedventalinea_6"
        Me.txtpedventalinea_6.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_6.TabIndex = 7
        Me.txtpedventalinea_6.Tag = "6"
        Me.txtpedventalinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtpedventalinea_25.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_25.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_25.CbBuscarPosicion = 0
        Me.txtpedventalinea_25.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_25.CbEsRequerido = False
        Me.txtpedventalinea_25.CbFormat = CLPTextBox.tbFormats.Número
        Me.txtpedventalinea_25.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.txtpedventalinea_25.CbUserValues = Nothing
        Me.txtpedventalinea_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_25.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_25.Location = New System.Drawing.Point(609, 10)
        Me.txtpedventalinea_25.MaxLength = 50
        Me.txtpedventalinea_25.Name = "txtpedventalinea_25"
        Me.txtpedventalinea_25.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_25.TabIndex = 6
        Me.txtpedventalinea_25.Tag = "25"
        Me.txtpedventalinea_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(689, 13)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx91.TabIndex = 4324352
        Me.LabelEx91.Text = "U"
        Me.LabelEx91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx91.Visible = False
        Me.LabelEx88.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx88.Location = New System.Drawing.Point(535, 13)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx88.TabIndex = 4324351
        Me.LabelEx88.Text = "C.P.I.:"
        Me.LabelEx88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedCompra_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PedCompra_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PedCompra_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PedCompra_1.CbBuscarEntidad = Nothing
        Me.PedCompra_1.CbBuscarPosicion = 0
        Me.PedCompra_1.CbDecimals = CType(2, Byte)
        Me.PedCompra_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.PedCompra_1.CbEsRequerido = False
        Me.PedCompra_1.CbFormat = CLPTextBox.tbFormats.Número
        Me.PedCompra_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.PedCompra_1.CbUserValues = Nothing
        Me.PedCompra_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PedCompra_1.ForeColor = System.Drawing.Color.Red
        Me.PedCompra_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.PedCompra_1.Location = New System.Drawing.Point(414, 7)
        Me.PedCompra_1.MaxLength = 50
        Me.PedCompra_1.Name = "PedCompra_1"
        Me.PedCompra_1.ReadOnly = True
        Me.PedCompra_1.Size = New System.Drawing.Size(96, 20)
        Me.PedCompra_1.TabIndex = 4324347
        Me.PedCompra_1.Tag = "32"
        Me.PedCompra_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cmbpedventalinea_22.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventalinea_22.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventalinea_22.BackColor = System.Drawing.Color.White
        Me.cmbpedventalinea_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventalinea_22.CbBuscarEntidad = "tipcolor"
        Me.cmbpedventalinea_22.CbBuscarPosicion = 0
        Me.cmbpedventalinea_22.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Significado
        Me.cmbpedventalinea_22.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventalinea_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventalinea_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventalinea_22.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventalinea_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventalinea_22.FormattingEnabled = True
        Me.cmbpedventalinea_22.Location = New System.Drawing.Point(391, 110)
        Me.cmbpedventalinea_22.Name = "cmbpedventalinea_22"
        Me.cmbpedventalinea_22.Size = New System.Drawing.Size(119, 21)
        Me.cmbpedventalinea_22.TabIndex = 11
        Me.cmbpedventalinea_22.Tag = "22"
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx82.Location = New System.Drawing.Point(394, 96)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx82.TabIndex = 4324342
        Me.LabelEx82.Text = "Tono"
        Me.Talla_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Talla_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Talla_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Talla_3.CbBuscarEntidad = "mtrtalla"
        Me.Talla_3.CbBuscarPosicion = 3
        Me.Talla_3.CbDecimals = CType(2, Byte)
        Me.Talla_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Talla_3.CbEsRequerido = False
        Me.Talla_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.Talla_3.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.Talla_3.CbUserValues = Nothing
        Me.Talla_3.ContextMenuStrip = Me.CMTalla
        Me.Talla_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Talla_3.ForeColor = System.Drawing.Color.Red
        Me.Talla_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.Talla_3.Location = New System.Drawing.Point(416, 149)
        Me.Talla_3.Name = "Talla_3"
        Me.Talla_3.ReadOnly = True
        Me.Talla_3.Size = New System.Drawing.Size(94, 20)
        Me.Talla_3.TabIndex = 4324341
        Me.Talla_3.Tag = "31"
        Me.CMTalla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTalla.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddCalibreItem})
        Me.CMTalla.Name = "CMTalla"
        Me.CMTalla.Size = New System.Drawing.Size(177, 26)
        Me.AddCalibreItem.Image = CType(resources.GetObject("AddCalibreItem.Image"), System.Drawing.Image)
        Me.AddCalibreItem.Name = "AddCalibreItem"
        Me.AddCalibreItem.Size = New System.Drawing.Size(176, 22)
        Me.AddCalibreItem.Text = "Añadir Calibre / Talla"
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(394, 134)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx83.TabIndex = 4324343
        Me.LabelEx83.Text = "Calibre"
        Me.txtpedventalinea_23.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_23.CbBuscarEntidad = "mtrtalla"
        Me.txtpedventalinea_23.CbBuscarPosicion = 0
        Me.txtpedventalinea_23.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_23.CbEsRequerido = False
        Me.txtpedventalinea_23.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtpedventalinea_23.CbTipoTexto = CLPTextBox.TipTexto.Significado
        Me.txtpedventalinea_23.CbUserValues = Nothing
        Me.txtpedventalinea_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_23.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_23.Location = New System.Drawing.Point(447, 149)
        Me.txtpedventalinea_23.Name = "txtpedventalinea_23"
        Me.txtpedventalinea_23.Size = New System.Drawing.Size(25, 20)
        Me.txtpedventalinea_23.TabIndex = 4324345
        Me.txtpedventalinea_23.Tag = "23"
        Me.txtpedventalinea_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BtnBuscarTalla.Location = New System.Drawing.Point(390, 148)
        Me.BtnBuscarTalla.Name = "BtnBuscarTalla"
        Me.BtnBuscarTalla.Size = New System.Drawing.Size(26, 22)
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
        Me.BtnBuscarTalla.TabIndex = 12
        Me.BtnBuscarTalla.Values.Text = ""
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(689, 36)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx53.TabIndex = 74780
        Me.LabelEx53.Text = "U"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(521, 2)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx62.TabIndex = 10299
        Me.LabelEx62.Text = "Cantidad:"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtpedventalinea_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_21.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_21.CbBuscarPosicion = 0
        Me.txtpedventalinea_21.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_21.CbEsRequerido = False
        Me.txtpedventalinea_21.CbFormat = CLPTextBox.tbFormats.Número
        Me.txtpedventalinea_21.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtpedventalinea_21.CbUserValues = Nothing
        Me.txtpedventalinea_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_21.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_21.Location = New System.Drawing.Point(609, 79)
        Me.txtpedventalinea_21.MaxLength = 50
        Me.txtpedventalinea_21.Name = "txtpedventalinea_21"
        Me.txtpedventalinea_21.ReadOnly = True
        Me.txtpedventalinea_21.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_21.TabIndex = 2
        Me.txtpedventalinea_21.Tag = "21"
        Me.txtpedventalinea_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(521, 82)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx61.TabIndex = 10299
        Me.LabelEx61.Text = "Servida :"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtpedventalinea_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_20.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_20.CbBuscarPosicion = 0
        Me.txtpedventalinea_20.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_20.CbEsRequerido = False
        Me.txtpedventalinea_20.CbFormat = CLPTextBox.tbFormats.Número
        Me.txtpedventalinea_20.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtpedventalinea_20.CbUserValues = Nothing
        Me.txtpedventalinea_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_20.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_20.Location = New System.Drawing.Point(609, 56)
        Me.txtpedventalinea_20.MaxLength = 50
        Me.txtpedventalinea_20.Name = "txtpedventalinea_20"
        Me.txtpedventalinea_20.ReadOnly = True
        Me.txtpedventalinea_20.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_20.TabIndex = 2
        Me.txtpedventalinea_20.Tag = "20"
        Me.txtpedventalinea_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(521, 59)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx13.TabIndex = 10299
        Me.LabelEx13.Text = "Pte. Servir :"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(11, 12)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx57.TabIndex = 74758
        Me.LabelEx57.Text = "Orden :"
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(695, 163)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx26.TabIndex = 74783
        Me.LabelEx26.Text = "€"
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(695, 187)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx31.TabIndex = 74782
        Me.LabelEx31.Text = "€"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(695, 116)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx34.TabIndex = 74781
        Me.LabelEx34.Text = "€"
        Me.LabelEx34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(695, 140)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx48.TabIndex = 74780
        Me.LabelEx48.Text = "€"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(224, 172)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx21.TabIndex = 74766
        Me.LabelEx21.Text = "Seguimiento Precio"
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(11, 172)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx20.TabIndex = 74765
        Me.LabelEx20.Text = "Tarifa"
    End Sub

End Class 'PedVenta_F_General
