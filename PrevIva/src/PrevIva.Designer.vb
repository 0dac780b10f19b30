<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrevIva
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrevIva))
        Me.cmbTrimestre = New CLPComboBox.ComboBoxEx()
        Me.cmbAnyo = New CLPComboBox.ComboBoxEx()
        Me.txtfv = New CLPTextBox.TextBoxEx()
        Me.txtfc = New CLPTextBox.TextBoxEx()
        Me.txtTotal = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.Btn_Calcular = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.Btn_Cancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_ok = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscar_BancoP = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscar_FPago = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtOtrosG_3 = New CLPDateTimePicker.DateTimePickerEx()
        Me.txtOtrosG_8 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_7 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_6 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_5 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_4 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_2 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_1 = New CLPTextBox.TextBoxEx()
        Me.txtOtrosG_0 = New CLPTextBox.TextBoxEx()
        Me.txtidcmbTri = New CLPTextBox.TextBoxEx()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnCrear = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        CType(Me.Btn_Calcular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Btn_Cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscar_BancoP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscar_FPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCrear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbTrimestre
        '
        Me.cmbTrimestre.BackColor = System.Drawing.Color.White
        Me.cmbTrimestre.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTrimestre.CbBuscarEntidad = Nothing
        Me.cmbTrimestre.CbBuscarPosicion = CLPComboBox.ComboBoxEx.BuscarPosicion.Letra
        Me.cmbTrimestre.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbTrimestre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTrimestre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTrimestre.ForeColor = System.Drawing.Color.Black
        Me.cmbTrimestre.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTrimestre.FormattingEnabled = True
        Me.cmbTrimestre.Items.AddRange(New Object() {"1er TRIMESTRE", "2º TRIMESTRE", "3er TRIMESTRE", "4º TRIMESTRE"})
        Me.cmbTrimestre.Location = New System.Drawing.Point(129, 30)
        Me.cmbTrimestre.Name = "cmbTrimestre"
        Me.cmbTrimestre.Size = New System.Drawing.Size(121, 21)
        Me.cmbTrimestre.TabIndex = 1
        Me.cmbTrimestre.Text = "1er TRIMESTRE"
        '
        'cmbAnyo
        '
        Me.cmbAnyo.BackColor = System.Drawing.Color.White
        Me.cmbAnyo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAnyo.CbBuscarEntidad = Nothing
        Me.cmbAnyo.CbBuscarPosicion = CLPComboBox.ComboBoxEx.BuscarPosicion.Letra
        Me.cmbAnyo.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbAnyo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAnyo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAnyo.ForeColor = System.Drawing.Color.Black
        Me.cmbAnyo.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAnyo.FormattingEnabled = True
        Me.cmbAnyo.Location = New System.Drawing.Point(129, 58)
        Me.cmbAnyo.Name = "cmbAnyo"
        Me.cmbAnyo.Size = New System.Drawing.Size(121, 21)
        Me.cmbAnyo.TabIndex = 2
        Me.cmbAnyo.Text = "NO DEFINIDO"
        '
        'txtfv
        '
        Me.txtfv.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfv.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfv.CbBuscarEntidad = Nothing
        Me.txtfv.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtfv.CbDecimals = CType(2, Byte)
        Me.txtfv.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfv.CbEsRequerido = False
        Me.txtfv.CbFormat = CLPTextBox.tbFormats.Importe
        Me.txtfv.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfv.CbUserValues = Nothing
        Me.txtfv.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfv.ForeColor = System.Drawing.Color.Red
        Me.txtfv.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfv.Location = New System.Drawing.Point(369, 30)
        Me.txtfv.Name = "txtfv"
        Me.txtfv.ReadOnly = True
        Me.txtfv.Size = New System.Drawing.Size(100, 20)
        Me.txtfv.TabIndex = 3
        Me.txtfv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfc
        '
        Me.txtfc.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfc.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfc.CbBuscarEntidad = Nothing
        Me.txtfc.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtfc.CbDecimals = CType(2, Byte)
        Me.txtfc.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfc.CbEsRequerido = False
        Me.txtfc.CbFormat = CLPTextBox.tbFormats.Importe
        Me.txtfc.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtfc.CbUserValues = Nothing
        Me.txtfc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfc.ForeColor = System.Drawing.Color.Red
        Me.txtfc.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfc.Location = New System.Drawing.Point(369, 55)
        Me.txtfc.Name = "txtfc"
        Me.txtfc.ReadOnly = True
        Me.txtfc.Size = New System.Drawing.Size(100, 20)
        Me.txtfc.TabIndex = 4
        Me.txtfc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.CbBuscarEntidad = Nothing
        Me.txtTotal.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtTotal.CbDecimals = CType(2, Byte)
        Me.txtTotal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotal.CbEsRequerido = False
        Me.txtTotal.CbFormat = CLPTextBox.tbFormats.Importe
        Me.txtTotal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotal.CbUserValues = Nothing
        Me.txtTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(369, 82)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 5
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(35, 33)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx1.TabIndex = 5
        Me.LabelEx1.Text = "Trimestre"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(35, 66)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx2.TabIndex = 6
        Me.LabelEx2.Text = "Año"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(286, 32)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx3.TabIndex = 7
        Me.LabelEx3.Text = "A Pagar (FV)"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(281, 57)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx4.TabIndex = 8
        Me.LabelEx4.Text = "A Cobrar (FC)"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(306, 90)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx5.TabIndex = 9
        Me.LabelEx5.Text = "Total"
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.Location = New System.Drawing.Point(160, 83)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(65, 23)
        Me.Btn_Calcular.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Btn_Calcular, "Ver datos del trimestre y año seleccionados")
        Me.Btn_Calcular.Values.Text = "Calcular"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelEx13)
        Me.GroupBox1.Controls.Add(Me.LabelEx12)
        Me.GroupBox1.Controls.Add(Me.LabelEx11)
        Me.GroupBox1.Controls.Add(Me.LabelEx10)
        Me.GroupBox1.Controls.Add(Me.LabelEx9)
        Me.GroupBox1.Controls.Add(Me.LabelEx8)
        Me.GroupBox1.Controls.Add(Me.Btn_Cancel)
        Me.GroupBox1.Controls.Add(Me.Btn_ok)
        Me.GroupBox1.Controls.Add(Me.BtnBuscar_BancoP)
        Me.GroupBox1.Controls.Add(Me.BtnBuscar_FPago)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_3)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_8)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_7)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_6)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_5)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_4)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_2)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_1)
        Me.GroupBox1.Controls.Add(Me.txtOtrosG_0)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(38, 142)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(433, 182)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Incluir Otros Gastos"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(324, 102)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx13.TabIndex = 22
        Me.LabelEx13.Text = "Cuenta Contable"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(44, 103)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx12.TabIndex = 21
        Me.LabelEx12.Text = "Banco Propio"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(248, 59)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx11.TabIndex = 20
        Me.LabelEx11.Text = "Forma de Pago"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(109, 58)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx10.TabIndex = 19
        Me.LabelEx10.Text = "F. Vencimiento"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(10, 58)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx9.TabIndex = 18
        Me.LabelEx9.Text = "Importe"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(6, 20)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx8.TabIndex = 17
        Me.LabelEx8.Text = "Descripción"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(214, 151)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(65, 25)
        Me.Btn_Cancel.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Cancel.TabIndex = 15
        Me.Btn_Cancel.Values.Text = "Cancelar"
        '
        'Btn_ok
        '
        Me.Btn_ok.Location = New System.Drawing.Point(143, 151)
        Me.Btn_ok.Name = "Btn_ok"
        Me.Btn_ok.Size = New System.Drawing.Size(65, 25)
        Me.Btn_ok.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_ok.TabIndex = 14
        Me.Btn_ok.Values.Text = "Aceptar"
        '
        'BtnBuscar_BancoP
        '
        Me.BtnBuscar_BancoP.Location = New System.Drawing.Point(6, 113)
        Me.BtnBuscar_BancoP.Name = "BtnBuscar_BancoP"
        Me.BtnBuscar_BancoP.Size = New System.Drawing.Size(28, 25)
        Me.BtnBuscar_BancoP.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscar_BancoP.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_BancoP.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscar_BancoP.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_BancoP.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.StateNormal.Back.Image = My.Resources.Resources.view15
        Me.BtnBuscar_BancoP.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscar_BancoP.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_BancoP.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscar_BancoP.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_BancoP.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.BtnBuscar_BancoP, "Buscar Banco Propio")
        Me.BtnBuscar_BancoP.Values.Text = ""
        '
        'BtnBuscar_FPago
        '
        Me.BtnBuscar_FPago.Location = New System.Drawing.Point(214, 69)
        Me.BtnBuscar_FPago.Name = "BtnBuscar_FPago"
        Me.BtnBuscar_FPago.Size = New System.Drawing.Size(28, 25)
        Me.BtnBuscar_FPago.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscar_FPago.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_FPago.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscar_FPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_FPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.StateNormal.Back.Image = My.Resources.Resources.view15
        Me.BtnBuscar_FPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscar_FPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_FPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscar_FPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_FPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.BtnBuscar_FPago, "Buscar Forma de Pago")
        Me.BtnBuscar_FPago.Values.Text = ""
        '
        'txtOtrosG_3
        '
        Me.txtOtrosG_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtOtrosG_3.Location = New System.Drawing.Point(111, 74)
        Me.txtOtrosG_3.Name = "txtOtrosG_3"
        Me.txtOtrosG_3.Size = New System.Drawing.Size(100, 20)
        Me.txtOtrosG_3.TabIndex = 11
        '
        'txtOtrosG_8
        '
        Me.txtOtrosG_8.BackColor = System.Drawing.Color.White
        Me.txtOtrosG_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_8.CbBuscarEntidad = Nothing
        Me.txtOtrosG_8.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_8.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_8.CbEsRequerido = False
        Me.txtOtrosG_8.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtOtrosG_8.CbTipoTexto = CLPTextBox.TipTexto.Buscar
        Me.txtOtrosG_8.CbUserValues = Nothing
        Me.txtOtrosG_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_8.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosG_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_8.Location = New System.Drawing.Point(327, 118)
        Me.txtOtrosG_8.Name = "txtOtrosG_8"
        Me.txtOtrosG_8.Size = New System.Drawing.Size(100, 20)
        Me.txtOtrosG_8.TabIndex = 10
        Me.txtOtrosG_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtrosG_7
        '
        Me.txtOtrosG_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_7.CbBuscarEntidad = Nothing
        Me.txtOtrosG_7.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_7.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_7.CbEsRequerido = False
        Me.txtOtrosG_7.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtOtrosG_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_7.CbUserValues = Nothing
        Me.txtOtrosG_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_7.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_7.Location = New System.Drawing.Point(42, 118)
        Me.txtOtrosG_7.Name = "txtOtrosG_7"
        Me.txtOtrosG_7.ReadOnly = True
        Me.txtOtrosG_7.Size = New System.Drawing.Size(284, 20)
        Me.txtOtrosG_7.TabIndex = 9
        '
        'txtOtrosG_6
        '
        Me.txtOtrosG_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_6.CbBuscarEntidad = Nothing
        Me.txtOtrosG_6.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_6.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_6.CbEsRequerido = False
        Me.txtOtrosG_6.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtOtrosG_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_6.CbUserValues = Nothing
        Me.txtOtrosG_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_6.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_6.Location = New System.Drawing.Point(42, 118)
        Me.txtOtrosG_6.Name = "txtOtrosG_6"
        Me.txtOtrosG_6.ReadOnly = True
        Me.txtOtrosG_6.Size = New System.Drawing.Size(22, 20)
        Me.txtOtrosG_6.TabIndex = 8
        '
        'txtOtrosG_5
        '
        Me.txtOtrosG_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_5.CbBuscarEntidad = Nothing
        Me.txtOtrosG_5.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_5.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_5.CbEsRequerido = False
        Me.txtOtrosG_5.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtOtrosG_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_5.CbUserValues = Nothing
        Me.txtOtrosG_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_5.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_5.Location = New System.Drawing.Point(243, 74)
        Me.txtOtrosG_5.Name = "txtOtrosG_5"
        Me.txtOtrosG_5.ReadOnly = True
        Me.txtOtrosG_5.Size = New System.Drawing.Size(184, 20)
        Me.txtOtrosG_5.TabIndex = 7
        '
        'txtOtrosG_4
        '
        Me.txtOtrosG_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_4.CbBuscarEntidad = Nothing
        Me.txtOtrosG_4.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_4.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_4.CbEsRequerido = False
        Me.txtOtrosG_4.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtOtrosG_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_4.CbUserValues = Nothing
        Me.txtOtrosG_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_4.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_4.Location = New System.Drawing.Point(256, 74)
        Me.txtOtrosG_4.Name = "txtOtrosG_4"
        Me.txtOtrosG_4.ReadOnly = True
        Me.txtOtrosG_4.Size = New System.Drawing.Size(31, 20)
        Me.txtOtrosG_4.TabIndex = 6
        '
        'txtOtrosG_2
        '
        Me.txtOtrosG_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_2.CbBuscarEntidad = Nothing
        Me.txtOtrosG_2.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_2.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_2.CbEsRequerido = False
        Me.txtOtrosG_2.CbFormat = CLPTextBox.tbFormats.Importe
        Me.txtOtrosG_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_2.CbUserValues = Nothing
        Me.txtOtrosG_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_2.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_2.Location = New System.Drawing.Point(6, 74)
        Me.txtOtrosG_2.Name = "txtOtrosG_2"
        Me.txtOtrosG_2.ReadOnly = True
        Me.txtOtrosG_2.Size = New System.Drawing.Size(101, 20)
        Me.txtOtrosG_2.TabIndex = 5
        Me.txtOtrosG_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtrosG_1
        '
        Me.txtOtrosG_1.BackColor = System.Drawing.Color.White
        Me.txtOtrosG_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_1.CbBuscarEntidad = Nothing
        Me.txtOtrosG_1.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_1.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_1.CbEsRequerido = False
        Me.txtOtrosG_1.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtOtrosG_1.CbTipoTexto = CLPTextBox.TipTexto.Buscar
        Me.txtOtrosG_1.CbUserValues = Nothing
        Me.txtOtrosG_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_1.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosG_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_1.Location = New System.Drawing.Point(6, 36)
        Me.txtOtrosG_1.Name = "txtOtrosG_1"
        Me.txtOtrosG_1.Size = New System.Drawing.Size(421, 20)
        Me.txtOtrosG_1.TabIndex = 4
        '
        'txtOtrosG_0
        '
        Me.txtOtrosG_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_0.CbBuscarEntidad = Nothing
        Me.txtOtrosG_0.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtOtrosG_0.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_0.CbEsRequerido = False
        Me.txtOtrosG_0.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtOtrosG_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_0.CbUserValues = Nothing
        Me.txtOtrosG_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_0.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_0.Location = New System.Drawing.Point(6, 36)
        Me.txtOtrosG_0.Name = "txtOtrosG_0"
        Me.txtOtrosG_0.ReadOnly = True
        Me.txtOtrosG_0.Size = New System.Drawing.Size(31, 20)
        Me.txtOtrosG_0.TabIndex = 1
        Me.txtOtrosG_0.Visible = False
        '
        'txtidcmbTri
        '
        Me.txtidcmbTri.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidcmbTri.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidcmbTri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidcmbTri.CbBuscarEntidad = Nothing
        Me.txtidcmbTri.CbBuscarPosicion = CLPTextBox.BuscarPosicion.Letra
        Me.txtidcmbTri.CbDecimals = CType(2, Byte)
        Me.txtidcmbTri.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidcmbTri.CbEsRequerido = False
        Me.txtidcmbTri.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtidcmbTri.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidcmbTri.CbUserValues = Nothing
        Me.txtidcmbTri.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidcmbTri.ForeColor = System.Drawing.Color.Red
        Me.txtidcmbTri.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidcmbTri.Location = New System.Drawing.Point(16, 31)
        Me.txtidcmbTri.Name = "txtidcmbTri"
        Me.txtidcmbTri.ReadOnly = True
        Me.txtidcmbTri.Size = New System.Drawing.Size(31, 20)
        Me.txtidcmbTri.TabIndex = 0
        Me.txtidcmbTri.Visible = False
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Enabled = False
        Me.KryptonButton3.Location = New System.Drawing.Point(361, 108)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(117, 23)
        Me.KryptonButton3.TabIndex = 13
        Me.KryptonButton3.Values.Text = "Incluir Otros Gastos"
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCrear)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(817, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Rounded
        Me.KryptonPanelToolBarFicha.TabIndex = 17
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.Location = New System.Drawing.Point(74, 2)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.TBtnCerrar.Size = New System.Drawing.Size(56, 21)
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnCrear
        '
        Me.TBtnCrear.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCrear.Location = New System.Drawing.Point(137, 2)
        Me.TBtnCrear.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCrear.Name = "TBtnCrear"
        Me.TBtnCrear.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.TBtnCrear.Size = New System.Drawing.Size(98, 21)
        Me.TBtnCrear.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrear.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrear.StateCommon.Back.Image = CType(resources.GetObject("TBtnCrear.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCrear.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrear.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrear.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrear.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrear.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrear.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrear.StateNormal.Back.Image = CType(resources.GetObject("TBtnCrear.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCrear.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrear.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrear.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCrear.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrear.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrear.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrear.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrear.StatePressed.Back.Image = CType(resources.GetObject("TBtnCrear.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCrear.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrear.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrear.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCrear.TabIndex = 5
        Me.TBtnCrear.Values.Text = "Crear Kit Venta"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(9, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.TBtnAceptar.Size = New System.Drawing.Size(64, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(817, 610)
        Me.ShapeContainer1.TabIndex = 18
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 368
        Me.LineShape1.X2 = 469
        Me.LineShape1.Y1 = 78
        Me.LineShape1.Y2 = 78
        '
        'PrevIva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(817, 610)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.KryptonButton3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Btn_Calcular)
        Me.Controls.Add(Me.LabelEx5)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtfc)
        Me.Controls.Add(Me.txtfv)
        Me.Controls.Add(Me.cmbAnyo)
        Me.Controls.Add(Me.cmbTrimestre)
        Me.Controls.Add(Me.txtidcmbTri)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrevIva"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "PrevIva"
        CType(Me.Btn_Calcular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Btn_Cancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscar_BancoP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscar_FPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCrear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbTrimestre As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbAnyo As CLPComboBox.ComboBoxEx
    Friend WithEvents txtfv As CLPTextBox.TextBoxEx
    Friend WithEvents txtfc As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents Btn_Calcular As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtidcmbTri As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscar_BancoP As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscar_FPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtOtrosG_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtOtrosG_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_0 As CLPTextBox.TextBoxEx
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Cancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_ok As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnCrear As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
