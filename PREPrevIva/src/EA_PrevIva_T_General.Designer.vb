<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_PrevIva_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_PrevIva_T_General))
        Me.GBOtrosGastos = New System.Windows.Forms.GroupBox
        Me.txtOtrosG_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.txtOtrosG_1 = New CLPTextBox.TextBoxEx
        Me.txtOtrosG_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txtOtrosG_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.txtOtrosG_7 = New CLPTextBox.TextBoxEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.txtOtrosG_8 = New CLPTextBox.TextBoxEx
        Me.BtnBuscar_FPago = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscar_BancoP = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_ok = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_Cancel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtOtrosG_0 = New CLPTextBox.TextBoxEx
        Me.txtOtrosG_4 = New CLPTextBox.TextBoxEx
        Me.txtOtrosG_6 = New CLPTextBox.TextBoxEx
        Me.BtnOtrosGastos = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_Calcular = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.txtTotal = New CLPTextBox.TextBoxEx
        Me.txtfc = New CLPTextBox.TextBoxEx
        Me.txtfv = New CLPTextBox.TextBoxEx
        Me.cmbAnyo = New CLPComboBox.ComboBoxEx
        Me.cmbTrimestre = New CLPComboBox.ComboBoxEx
        Me.txtidcmbTri = New CLPTextBox.TextBoxEx
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnEntrada = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBOtrosGastos.SuspendLayout()
        CType(Me.BtnBuscar_FPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscar_BancoP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOtrosGastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Calcular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GBOtrosGastos
        '
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_3)
        Me.GBOtrosGastos.Controls.Add(Me.LabelEx13)
        Me.GBOtrosGastos.Controls.Add(Me.LabelEx8)
        Me.GBOtrosGastos.Controls.Add(Me.LabelEx12)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_1)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_2)
        Me.GBOtrosGastos.Controls.Add(Me.LabelEx2)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_5)
        Me.GBOtrosGastos.Controls.Add(Me.LabelEx3)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_7)
        Me.GBOtrosGastos.Controls.Add(Me.LabelEx9)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_8)
        Me.GBOtrosGastos.Controls.Add(Me.BtnBuscar_FPago)
        Me.GBOtrosGastos.Controls.Add(Me.BtnBuscar_BancoP)
        Me.GBOtrosGastos.Controls.Add(Me.Btn_ok)
        Me.GBOtrosGastos.Controls.Add(Me.Btn_Cancel)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_0)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_4)
        Me.GBOtrosGastos.Controls.Add(Me.txtOtrosG_6)
        Me.GBOtrosGastos.Enabled = False
        Me.GBOtrosGastos.Location = New System.Drawing.Point(12, 137)
        Me.GBOtrosGastos.Name = "GBOtrosGastos"
        Me.GBOtrosGastos.Size = New System.Drawing.Size(445, 179)
        Me.GBOtrosGastos.TabIndex = 4324399
        Me.GBOtrosGastos.TabStop = False
        Me.GBOtrosGastos.Text = "Incluir Otros Gastos"
        '
        'txtOtrosG_3
        '
        Me.txtOtrosG_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtOtrosG_3.Location = New System.Drawing.Point(118, 70)
        Me.txtOtrosG_3.Name = "txtOtrosG_3"
        Me.txtOtrosG_3.Size = New System.Drawing.Size(100, 20)
        Me.txtOtrosG_3.TabIndex = 41
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(330, 98)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx13.TabIndex = 40
        Me.LabelEx13.Text = "Cuenta Contable"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(12, 16)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx8.TabIndex = 35
        Me.LabelEx8.Text = "Descripción"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(50, 99)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx12.TabIndex = 39
        Me.LabelEx12.Text = "Banco Propio"
        '
        'txtOtrosG_1
        '
        Me.txtOtrosG_1.BackColor = System.Drawing.Color.White
        Me.txtOtrosG_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_1.CbBuscarEntidad = Nothing
        Me.txtOtrosG_1.CbBuscarPosicion = 0
        Me.txtOtrosG_1.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_1.CbEsRequerido = False
        Me.txtOtrosG_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOtrosG_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_1.CbUserValues = Nothing
        Me.txtOtrosG_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_1.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosG_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_1.Location = New System.Drawing.Point(12, 32)
        Me.txtOtrosG_1.Name = "txtOtrosG_1"
        Me.txtOtrosG_1.Size = New System.Drawing.Size(420, 20)
        Me.txtOtrosG_1.TabIndex = 24
        '
        'txtOtrosG_2
        '
        Me.txtOtrosG_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_2.CbBuscarEntidad = Nothing
        Me.txtOtrosG_2.CbBuscarPosicion = 0
        Me.txtOtrosG_2.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_2.CbEsRequerido = False
        Me.txtOtrosG_2.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtOtrosG_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtOtrosG_2.CbUserValues = Nothing
        Me.txtOtrosG_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_2.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_2.Location = New System.Drawing.Point(16, 70)
        Me.txtOtrosG_2.Name = "txtOtrosG_2"
        Me.txtOtrosG_2.ReadOnly = True
        Me.txtOtrosG_2.Size = New System.Drawing.Size(101, 20)
        Me.txtOtrosG_2.TabIndex = 25
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(254, 55)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx2.TabIndex = 38
        Me.LabelEx2.Text = "Forma de Pago"
        '
        'txtOtrosG_5
        '
        Me.txtOtrosG_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_5.CbBuscarEntidad = Nothing
        Me.txtOtrosG_5.CbBuscarPosicion = 0
        Me.txtOtrosG_5.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_5.CbEsRequerido = False
        Me.txtOtrosG_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOtrosG_5.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtOtrosG_5.CbUserValues = Nothing
        Me.txtOtrosG_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_5.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_5.Location = New System.Drawing.Point(249, 70)
        Me.txtOtrosG_5.Name = "txtOtrosG_5"
        Me.txtOtrosG_5.ReadOnly = True
        Me.txtOtrosG_5.Size = New System.Drawing.Size(184, 20)
        Me.txtOtrosG_5.TabIndex = 27
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(115, 54)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx3.TabIndex = 37
        Me.LabelEx3.Text = "F. Vencimiento"
        '
        'txtOtrosG_7
        '
        Me.txtOtrosG_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_7.CbBuscarEntidad = Nothing
        Me.txtOtrosG_7.CbBuscarPosicion = 0
        Me.txtOtrosG_7.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_7.CbEsRequerido = False
        Me.txtOtrosG_7.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOtrosG_7.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtOtrosG_7.CbUserValues = Nothing
        Me.txtOtrosG_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_7.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_7.Location = New System.Drawing.Point(48, 114)
        Me.txtOtrosG_7.Name = "txtOtrosG_7"
        Me.txtOtrosG_7.ReadOnly = True
        Me.txtOtrosG_7.Size = New System.Drawing.Size(284, 20)
        Me.txtOtrosG_7.TabIndex = 29
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(16, 54)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx9.TabIndex = 36
        Me.LabelEx9.Text = "Importe"
        '
        'txtOtrosG_8
        '
        Me.txtOtrosG_8.BackColor = System.Drawing.Color.White
        Me.txtOtrosG_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_8.CbBuscarEntidad = Nothing
        Me.txtOtrosG_8.CbBuscarPosicion = 0
        Me.txtOtrosG_8.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_8.CbEsRequerido = False
        Me.txtOtrosG_8.CbFormat = CLPTextBox.tbFormats.Importe_9_2
        Me.txtOtrosG_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosG_8.CbUserValues = Nothing
        Me.txtOtrosG_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_8.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosG_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_8.Location = New System.Drawing.Point(333, 114)
        Me.txtOtrosG_8.Name = "txtOtrosG_8"
        Me.txtOtrosG_8.Size = New System.Drawing.Size(100, 20)
        Me.txtOtrosG_8.TabIndex = 30
        Me.txtOtrosG_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnBuscar_FPago
        '
        Me.BtnBuscar_FPago.Location = New System.Drawing.Point(220, 65)
        Me.BtnBuscar_FPago.Name = "BtnBuscar_FPago"
        Me.BtnBuscar_FPago.Size = New System.Drawing.Size(28, 25)
        Me.BtnBuscar_FPago.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscar_FPago.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_FPago.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscar_FPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_FPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_FPago.TabIndex = 31
        Me.BtnBuscar_FPago.Values.Text = ""
        '
        'BtnBuscar_BancoP
        '
        Me.BtnBuscar_BancoP.Location = New System.Drawing.Point(16, 109)
        Me.BtnBuscar_BancoP.Name = "BtnBuscar_BancoP"
        Me.BtnBuscar_BancoP.Size = New System.Drawing.Size(28, 25)
        Me.BtnBuscar_BancoP.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscar_BancoP.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_BancoP.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscar_BancoP.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscar_BancoP.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscar_BancoP.TabIndex = 32
        Me.BtnBuscar_BancoP.Values.Text = ""
        '
        'Btn_ok
        '
        Me.Btn_ok.Location = New System.Drawing.Point(178, 147)
        Me.Btn_ok.Name = "Btn_ok"
        Me.Btn_ok.Size = New System.Drawing.Size(28, 25)
        Me.Btn_ok.StateCommon.Back.Image = My.Resources.Resources.Copia_de_check2
        Me.Btn_ok.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_ok.StateNormal.Back.Image = My.Resources.Resources.Copia_de_check2
        Me.Btn_ok.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_ok.TabIndex = 33
        Me.Btn_ok.Values.Text = ""
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(212, 147)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(28, 25)
        Me.Btn_Cancel.StateCommon.Back.Image = My.Resources.Resources.delete2
        Me.Btn_Cancel.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Cancel.StateNormal.Back.Image = My.Resources.Resources.delete2
        Me.Btn_Cancel.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_Cancel.TabIndex = 34
        Me.Btn_Cancel.Values.Text = ""
        '
        'txtOtrosG_0
        '
        Me.txtOtrosG_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_0.CbBuscarEntidad = Nothing
        Me.txtOtrosG_0.CbBuscarPosicion = 0
        Me.txtOtrosG_0.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_0.CbEsRequerido = False
        Me.txtOtrosG_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOtrosG_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtOtrosG_0.CbUserValues = Nothing
        Me.txtOtrosG_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_0.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_0.Location = New System.Drawing.Point(12, 32)
        Me.txtOtrosG_0.Name = "txtOtrosG_0"
        Me.txtOtrosG_0.ReadOnly = True
        Me.txtOtrosG_0.Size = New System.Drawing.Size(31, 20)
        Me.txtOtrosG_0.TabIndex = 23
        Me.txtOtrosG_0.Visible = False
        '
        'txtOtrosG_4
        '
        Me.txtOtrosG_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_4.CbBuscarEntidad = Nothing
        Me.txtOtrosG_4.CbBuscarPosicion = 0
        Me.txtOtrosG_4.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_4.CbEsRequerido = False
        Me.txtOtrosG_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOtrosG_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtOtrosG_4.CbUserValues = Nothing
        Me.txtOtrosG_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_4.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_4.Location = New System.Drawing.Point(262, 70)
        Me.txtOtrosG_4.Name = "txtOtrosG_4"
        Me.txtOtrosG_4.ReadOnly = True
        Me.txtOtrosG_4.Size = New System.Drawing.Size(31, 20)
        Me.txtOtrosG_4.TabIndex = 26
        '
        'txtOtrosG_6
        '
        Me.txtOtrosG_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosG_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosG_6.CbBuscarEntidad = Nothing
        Me.txtOtrosG_6.CbBuscarPosicion = 0
        Me.txtOtrosG_6.CbDecimals = CType(2, Byte)
        Me.txtOtrosG_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosG_6.CbEsRequerido = False
        Me.txtOtrosG_6.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOtrosG_6.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtOtrosG_6.CbUserValues = Nothing
        Me.txtOtrosG_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosG_6.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosG_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosG_6.Location = New System.Drawing.Point(48, 114)
        Me.txtOtrosG_6.Name = "txtOtrosG_6"
        Me.txtOtrosG_6.ReadOnly = True
        Me.txtOtrosG_6.Size = New System.Drawing.Size(22, 20)
        Me.txtOtrosG_6.TabIndex = 28
        '
        'BtnOtrosGastos
        '
        Me.BtnOtrosGastos.Enabled = False
        Me.BtnOtrosGastos.Location = New System.Drawing.Point(334, 99)
        Me.BtnOtrosGastos.Name = "BtnOtrosGastos"
        Me.BtnOtrosGastos.Size = New System.Drawing.Size(121, 25)
        Me.BtnOtrosGastos.TabIndex = 4324413
        Me.BtnOtrosGastos.Values.Text = "Incluir Otros Gastos"
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.Location = New System.Drawing.Point(274, 59)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(83, 25)
        Me.Btn_Calcular.StateCommon.Back.Image = My.Resources.Resources.Calc
        Me.Btn_Calcular.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.Btn_Calcular.TabIndex = 4324412
        Me.Btn_Calcular.Values.Text = "Calcular"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(225, 85)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx5.TabIndex = 4324410
        Me.LabelEx5.Text = "Total"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(119, 85)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx4.TabIndex = 4324409
        Me.LabelEx4.Text = "A Cobrar (FC)"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(13, 85)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx1.TabIndex = 4324408
        Me.LabelEx1.Text = "A Pagar (FV)"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(142, 44)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx7.TabIndex = 4324407
        Me.LabelEx7.Text = "Año"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(13, 44)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx10.TabIndex = 4324405
        Me.LabelEx10.Text = "Trimestre"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.CbBuscarEntidad = Nothing
        Me.txtTotal.CbBuscarPosicion = 0
        Me.txtTotal.CbDecimals = CType(2, Byte)
        Me.txtTotal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotal.CbEsRequerido = False
        Me.txtTotal.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtTotal.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtTotal.CbUserValues = Nothing
        Me.txtTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(228, 101)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 4324406
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfc
        '
        Me.txtfc.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfc.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfc.CbBuscarEntidad = Nothing
        Me.txtfc.CbBuscarPosicion = 0
        Me.txtfc.CbDecimals = CType(2, Byte)
        Me.txtfc.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfc.CbEsRequerido = False
        Me.txtfc.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtfc.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfc.CbUserValues = Nothing
        Me.txtfc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfc.ForeColor = System.Drawing.Color.Red
        Me.txtfc.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfc.Location = New System.Drawing.Point(122, 101)
        Me.txtfc.Name = "txtfc"
        Me.txtfc.ReadOnly = True
        Me.txtfc.Size = New System.Drawing.Size(100, 20)
        Me.txtfc.TabIndex = 4324404
        Me.txtfc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfv
        '
        Me.txtfv.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfv.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfv.CbBuscarEntidad = Nothing
        Me.txtfv.CbBuscarPosicion = 0
        Me.txtfv.CbDecimals = CType(2, Byte)
        Me.txtfv.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfv.CbEsRequerido = False
        Me.txtfv.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtfv.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfv.CbUserValues = Nothing
        Me.txtfv.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfv.ForeColor = System.Drawing.Color.Red
        Me.txtfv.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfv.Location = New System.Drawing.Point(16, 101)
        Me.txtfv.Name = "txtfv"
        Me.txtfv.ReadOnly = True
        Me.txtfv.Size = New System.Drawing.Size(100, 20)
        Me.txtfv.TabIndex = 4324403
        Me.txtfv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbAnyo
        '
        Me.cmbAnyo.BackColor = System.Drawing.Color.White
        Me.cmbAnyo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAnyo.CbBuscarEntidad = Nothing
        Me.cmbAnyo.CbBuscarPosicion = 0
        Me.cmbAnyo.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbAnyo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAnyo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAnyo.ForeColor = System.Drawing.Color.Black
        Me.cmbAnyo.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAnyo.FormattingEnabled = True
        Me.cmbAnyo.Location = New System.Drawing.Point(145, 60)
        Me.cmbAnyo.Name = "cmbAnyo"
        Me.cmbAnyo.Size = New System.Drawing.Size(121, 21)
        Me.cmbAnyo.TabIndex = 4324402
        Me.cmbAnyo.Text = "NO DEFINIDO"
        '
        'cmbTrimestre
        '
        Me.cmbTrimestre.BackColor = System.Drawing.Color.White
        Me.cmbTrimestre.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTrimestre.CbBuscarEntidad = Nothing
        Me.cmbTrimestre.CbBuscarPosicion = 0
        Me.cmbTrimestre.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbTrimestre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTrimestre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTrimestre.ForeColor = System.Drawing.Color.Black
        Me.cmbTrimestre.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTrimestre.FormattingEnabled = True
        Me.cmbTrimestre.Items.AddRange(New Object() {"1er TRIMESTRE", "2º TRIMESTRE", "3er TRIMESTRE", "4º TRIMESTRE"})
        Me.cmbTrimestre.Location = New System.Drawing.Point(16, 60)
        Me.cmbTrimestre.Name = "cmbTrimestre"
        Me.cmbTrimestre.Size = New System.Drawing.Size(121, 21)
        Me.cmbTrimestre.TabIndex = 4324401
        Me.cmbTrimestre.Text = "1er TRIMESTRE"
        '
        'txtidcmbTri
        '
        Me.txtidcmbTri.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidcmbTri.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidcmbTri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidcmbTri.CbBuscarEntidad = Nothing
        Me.txtidcmbTri.CbBuscarPosicion = 0
        Me.txtidcmbTri.CbDecimals = CType(2, Byte)
        Me.txtidcmbTri.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidcmbTri.CbEsRequerido = False
        Me.txtidcmbTri.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtidcmbTri.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtidcmbTri.CbUserValues = Nothing
        Me.txtidcmbTri.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidcmbTri.ForeColor = System.Drawing.Color.Red
        Me.txtidcmbTri.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidcmbTri.Location = New System.Drawing.Point(6, 42)
        Me.txtidcmbTri.Name = "txtidcmbTri"
        Me.txtidcmbTri.ReadOnly = True
        Me.txtidcmbTri.Size = New System.Drawing.Size(31, 20)
        Me.txtidcmbTri.TabIndex = 4324400
        Me.txtidcmbTri.Visible = False
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEntrada)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(613, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidRotatedAlternate90Degrees
        Me.KryptonPanelToolBarFicha.TabIndex = 4324414
        '
        'TBtnEntrada
        '
        Me.TBtnEntrada.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEntrada.Location = New System.Drawing.Point(7, 2)
        Me.TBtnEntrada.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEntrada.Name = "TBtnEntrada"
        Me.TBtnEntrada.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnEntrada.Size = New System.Drawing.Size(74, 21)
        Me.TBtnEntrada.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEntrada.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEntrada.TabIndex = 5
        Me.TBtnEntrada.Tag = "ENTRADA CAJA"
        Me.TBtnEntrada.Values.Text = ""
        '
        'EA_PrevIva_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(613, 505)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.BtnOtrosGastos)
        Me.Controls.Add(Me.Btn_Calcular)
        Me.Controls.Add(Me.LabelEx5)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.LabelEx7)
        Me.Controls.Add(Me.LabelEx10)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtfc)
        Me.Controls.Add(Me.txtfv)
        Me.Controls.Add(Me.cmbAnyo)
        Me.Controls.Add(Me.cmbTrimestre)
        Me.Controls.Add(Me.txtidcmbTri)
        Me.Controls.Add(Me.GBOtrosGastos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EA_PrevIva_T_General"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "EA_PrevIva_T_General"
        Me.GBOtrosGastos.ResumeLayout(False)
        Me.GBOtrosGastos.PerformLayout()
        CType(Me.BtnBuscar_FPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscar_BancoP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Cancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOtrosGastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Calcular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GBOtrosGastos As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosG_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosG_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosG_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosG_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosG_8 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscar_FPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscar_BancoP As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_ok As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Cancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnOtrosGastos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Calcular As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents txtfc As CLPTextBox.TextBoxEx
    Friend WithEvents txtfv As CLPTextBox.TextBoxEx
    Friend WithEvents cmbAnyo As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbTrimestre As CLPComboBox.ComboBoxEx
    Friend WithEvents txtidcmbTri As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosG_3 As CLPDateTimePicker.DateTimePickerEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
