<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_OtrosGastos_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_OtrosGastos_T_General))
        Me.txtOtrosGastos_1 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_0 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_2 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtOtrosGastos_4 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_5 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_6 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_7 = New CLPTextBox.TextBoxEx
        Me.txtOtrosGastos_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BtnDelGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnModGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewGastoNo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewGastoOK = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BotonBuscarBancoP = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarFPago = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesMod = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesDel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BtnDelGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnModGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGastoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGastoOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BotonBuscarBancoP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarFPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.Btn_PartesDel)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesMod)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesAdd)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlphaLevel
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnEjecutarProceso, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnDesMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerSeleccionados, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_PartesAdd, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_PartesMod, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_PartesDel, 0)
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatAppearance.BorderSize = 0
        Me.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatAppearance.BorderSize = 0
        Me.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatAppearance.BorderSize = 0
        Me.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'JTab
        '
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.BackwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.JTab.Visible = False
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_5)
        Me.UiTabPage1.Controls.Add(Me.GroupBox2)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_7)
        Me.UiTabPage1.Controls.Add(Me.BotonBuscarBancoP)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarFPago)
        Me.UiTabPage1.Controls.Add(Me.BtnNewGastoNo)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_1)
        Me.UiTabPage1.Controls.Add(Me.BtnNewGastoOK)
        Me.UiTabPage1.Controls.Add(Me.LabelEx7)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_4)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_3)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos_6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.TabVisible = False
        Me.UiTabPage1.Tag = ""
        Me.UiTabPage1.Text = "Otros Gastos"
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_8, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnNewGastoOK, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnNewGastoNo, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarFPago, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BotonBuscarBancoP, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos_5, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(884, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(44, 29)
        Me.GroupBox1.Visible = False
        '
        'txtOtrosGastos_1
        '
        Me.txtOtrosGastos_1.BackColor = System.Drawing.Color.White
        Me.txtOtrosGastos_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_1.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_1.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_1.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_1.CbEsRequerido = False
        Me.txtOtrosGastos_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtOtrosGastos_1.CbTipoTexto = CLPTextBox.TipTexto.Generico
        Me.txtOtrosGastos_1.CbUserValues = Nothing
        Me.txtOtrosGastos_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_1.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosGastos_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_1.Location = New System.Drawing.Point(10, 19)
        Me.txtOtrosGastos_1.Name = "txtOtrosGastos_1"
        Me.txtOtrosGastos_1.Size = New System.Drawing.Size(536, 20)
        Me.txtOtrosGastos_1.TabIndex = 106
        '
        'txtOtrosGastos_0
        '
        Me.txtOtrosGastos_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_0.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_0.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_0.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_0.CbEsRequerido = False
        Me.txtOtrosGastos_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtOtrosGastos_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtOtrosGastos_0.CbUserValues = Nothing
        Me.txtOtrosGastos_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_0.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosGastos_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_0.Location = New System.Drawing.Point(10, 19)
        Me.txtOtrosGastos_0.Name = "txtOtrosGastos_0"
        Me.txtOtrosGastos_0.ReadOnly = True
        Me.txtOtrosGastos_0.Size = New System.Drawing.Size(24, 20)
        Me.txtOtrosGastos_0.TabIndex = 107
        '
        'txtOtrosGastos_2
        '
        Me.txtOtrosGastos_2.BackColor = System.Drawing.Color.White
        Me.txtOtrosGastos_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_2.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_2.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_2.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_2.CbEsRequerido = False
        Me.txtOtrosGastos_2.CbFormat = CLPTextBox.tbFormats.Importe
        Me.txtOtrosGastos_2.CbTipoTexto = CLPTextBox.TipTexto.Generico
        Me.txtOtrosGastos_2.CbUserValues = Nothing
        Me.txtOtrosGastos_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_2.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosGastos_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_2.Location = New System.Drawing.Point(551, 19)
        Me.txtOtrosGastos_2.Name = "txtOtrosGastos_2"
        Me.txtOtrosGastos_2.Size = New System.Drawing.Size(100, 20)
        Me.txtOtrosGastos_2.TabIndex = 108
        Me.txtOtrosGastos_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtrosGastos_3
        '
        Me.txtOtrosGastos_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtOtrosGastos_3.Location = New System.Drawing.Point(9, 61)
        Me.txtOtrosGastos_3.Name = "txtOtrosGastos_3"
        Me.txtOtrosGastos_3.Size = New System.Drawing.Size(97, 20)
        Me.txtOtrosGastos_3.TabIndex = 109
        '
        'txtOtrosGastos_4
        '
        Me.txtOtrosGastos_4.BackColor = System.Drawing.Color.White
        Me.txtOtrosGastos_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_4.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_4.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_4.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_4.CbEsRequerido = False
        Me.txtOtrosGastos_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtOtrosGastos_4.CbTipoTexto = CLPTextBox.TipTexto.Generico
        Me.txtOtrosGastos_4.CbUserValues = Nothing
        Me.txtOtrosGastos_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_4.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosGastos_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_4.Location = New System.Drawing.Point(143, 60)
        Me.txtOtrosGastos_4.Name = "txtOtrosGastos_4"
        Me.txtOtrosGastos_4.Size = New System.Drawing.Size(25, 20)
        Me.txtOtrosGastos_4.TabIndex = 110
        '
        'txtOtrosGastos_5
        '
        Me.txtOtrosGastos_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_5.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_5.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_5.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_5.CbEsRequerido = False
        Me.txtOtrosGastos_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtOtrosGastos_5.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtOtrosGastos_5.CbUserValues = Nothing
        Me.txtOtrosGastos_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_5.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosGastos_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_5.Location = New System.Drawing.Point(143, 60)
        Me.txtOtrosGastos_5.Name = "txtOtrosGastos_5"
        Me.txtOtrosGastos_5.ReadOnly = True
        Me.txtOtrosGastos_5.Size = New System.Drawing.Size(169, 20)
        Me.txtOtrosGastos_5.TabIndex = 111
        '
        'txtOtrosGastos_6
        '
        Me.txtOtrosGastos_6.BackColor = System.Drawing.Color.White
        Me.txtOtrosGastos_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_6.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_6.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_6.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_6.CbEsRequerido = False
        Me.txtOtrosGastos_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtOtrosGastos_6.CbTipoTexto = CLPTextBox.TipTexto.Generico
        Me.txtOtrosGastos_6.CbUserValues = Nothing
        Me.txtOtrosGastos_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_6.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosGastos_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_6.Location = New System.Drawing.Point(346, 60)
        Me.txtOtrosGastos_6.Name = "txtOtrosGastos_6"
        Me.txtOtrosGastos_6.Size = New System.Drawing.Size(25, 20)
        Me.txtOtrosGastos_6.TabIndex = 112
        '
        'txtOtrosGastos_7
        '
        Me.txtOtrosGastos_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_7.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_7.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_7.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_7.CbEsRequerido = False
        Me.txtOtrosGastos_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtOtrosGastos_7.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtOtrosGastos_7.CbUserValues = Nothing
        Me.txtOtrosGastos_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_7.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosGastos_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_7.Location = New System.Drawing.Point(346, 60)
        Me.txtOtrosGastos_7.Name = "txtOtrosGastos_7"
        Me.txtOtrosGastos_7.ReadOnly = True
        Me.txtOtrosGastos_7.Size = New System.Drawing.Size(200, 20)
        Me.txtOtrosGastos_7.TabIndex = 113
        '
        'txtOtrosGastos_8
        '
        Me.txtOtrosGastos_8.BackColor = System.Drawing.Color.White
        Me.txtOtrosGastos_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos_8.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos_8.CbBuscarPosicion = CType(0, Short)
        Me.txtOtrosGastos_8.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos_8.CbEsRequerido = False
        Me.txtOtrosGastos_8.CbFormat = CLPTextBox.tbFormats.Divisa
        Me.txtOtrosGastos_8.CbTipoTexto = CLPTextBox.TipTexto.Generico
        Me.txtOtrosGastos_8.CbUserValues = Nothing
        Me.txtOtrosGastos_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos_8.ForeColor = System.Drawing.Color.Black
        Me.txtOtrosGastos_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos_8.Location = New System.Drawing.Point(551, 60)
        Me.txtOtrosGastos_8.Name = "txtOtrosGastos_8"
        Me.txtOtrosGastos_8.Size = New System.Drawing.Size(100, 20)
        Me.txtOtrosGastos_8.TabIndex = 114
        Me.txtOtrosGastos_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(14, 3)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx2.TabIndex = 116
        Me.LabelEx2.Text = "Descripción"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(551, 4)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx3.TabIndex = 117
        Me.LabelEx3.Text = "Importe"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(6, 45)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx4.TabIndex = 118
        Me.LabelEx4.Text = "Fecha Vencimiento"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(140, 44)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx5.TabIndex = 119
        Me.LabelEx5.Text = "Forma de Pago"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(343, 44)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx6.TabIndex = 120
        Me.LabelEx6.Text = "Banco Propio"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(551, 45)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx7.TabIndex = 121
        Me.LabelEx7.Text = "Cuenta Contable"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnDelGasto)
        Me.GroupBox2.Controls.Add(Me.BtnModGasto)
        Me.GroupBox2.Controls.Add(Me.BtnNewGasto)
        Me.GroupBox2.Location = New System.Drawing.Point(709, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(29, 79)
        Me.GroupBox2.TabIndex = 122
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Acción"
        Me.GroupBox2.Visible = False
        '
        'BtnDelGasto
        '
        Me.BtnDelGasto.Location = New System.Drawing.Point(14, 56)
        Me.BtnDelGasto.Name = "BtnDelGasto"
        Me.BtnDelGasto.Size = New System.Drawing.Size(77, 21)
        Me.BtnDelGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDelGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnDelGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDelGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDelGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnDelGasto.TabIndex = 4324330
        Me.BtnDelGasto.Tag = "personal"
        Me.BtnDelGasto.Values.Text = "Eliminar"
        '
        'BtnModGasto
        '
        Me.BtnModGasto.Location = New System.Drawing.Point(14, 36)
        Me.BtnModGasto.Name = "BtnModGasto"
        Me.BtnModGasto.Size = New System.Drawing.Size(77, 21)
        Me.BtnModGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnModGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnModGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnModGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnModGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnModGasto.TabIndex = 4324329
        Me.BtnModGasto.Tag = "personal"
        Me.BtnModGasto.Values.Text = "Modificar"
        '
        'BtnNewGasto
        '
        Me.BtnNewGasto.Location = New System.Drawing.Point(14, 16)
        Me.BtnNewGasto.Name = "BtnNewGasto"
        Me.BtnNewGasto.Size = New System.Drawing.Size(77, 21)
        Me.BtnNewGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGasto.TabIndex = 4324328
        Me.BtnNewGasto.Tag = "personal"
        Me.BtnNewGasto.Values.Text = "Nuevo"
        '
        'BtnNewGastoNo
        '
        Me.BtnNewGastoNo.Location = New System.Drawing.Point(818, 61)
        Me.BtnNewGastoNo.Name = "BtnNewGastoNo"
        Me.BtnNewGastoNo.Size = New System.Drawing.Size(63, 21)
        Me.BtnNewGastoNo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoNo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGastoNo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoNo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoNo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoNo.TabIndex = 4324330
        Me.BtnNewGastoNo.Tag = "CfgContador"
        Me.BtnNewGastoNo.Values.Text = "Cancelar"
        '
        'BtnNewGastoOK
        '
        Me.BtnNewGastoOK.Location = New System.Drawing.Point(749, 61)
        Me.BtnNewGastoOK.Name = "BtnNewGastoOK"
        Me.BtnNewGastoOK.Size = New System.Drawing.Size(63, 21)
        Me.BtnNewGastoOK.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoOK.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGastoOK.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoOK.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoOK.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnNewGastoOK.TabIndex = 4324329
        Me.BtnNewGastoOK.Tag = "CfgContador"
        Me.BtnNewGastoOK.Values.Text = "Aceptar"
        '
        'BotonBuscarBancoP
        '
        Me.BotonBuscarBancoP.Location = New System.Drawing.Point(319, 60)
        Me.BotonBuscarBancoP.Name = "BotonBuscarBancoP"
        Me.BotonBuscarBancoP.Size = New System.Drawing.Size(26, 21)
        Me.BotonBuscarBancoP.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BotonBuscarBancoP.StateNormal.Back.Image = CType(resources.GetObject("BotonBuscarBancoP.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BotonBuscarBancoP.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BotonBuscarBancoP.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BotonBuscarBancoP.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BotonBuscarBancoP.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BotonBuscarBancoP.TabIndex = 4324328
        Me.BotonBuscarBancoP.Tag = "personal"
        Me.BotonBuscarBancoP.Values.Text = ""
        '
        'BtnBuscarFPago
        '
        Me.BtnBuscarFPago.Location = New System.Drawing.Point(116, 60)
        Me.BtnBuscarFPago.Name = "BtnBuscarFPago"
        Me.BtnBuscarFPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarFPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarFPago.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarFPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarFPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarFPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarFPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarFPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarFPago.TabIndex = 4324327
        Me.BtnBuscarFPago.Tag = "personal"
        Me.BtnBuscarFPago.Values.Text = ""
        '
        'Btn_PartesAdd
        '
        Me.Btn_PartesAdd.Location = New System.Drawing.Point(15, 0)
        Me.Btn_PartesAdd.Name = "Btn_PartesAdd"
        Me.Btn_PartesAdd.Size = New System.Drawing.Size(75, 24)
        Me.Btn_PartesAdd.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateCommon.Back.Image = My.Resources.Resources.document_new2
        Me.Btn_PartesAdd.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.Btn_PartesAdd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesAdd.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateNormal.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesAdd.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.TabIndex = 29
        Me.Btn_PartesAdd.Values.Text = "Nuevo"
        '
        'Btn_PartesMod
        '
        Me.Btn_PartesMod.Location = New System.Drawing.Point(88, 0)
        Me.Btn_PartesMod.Name = "Btn_PartesMod"
        Me.Btn_PartesMod.Size = New System.Drawing.Size(94, 24)
        Me.Btn_PartesMod.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateCommon.Back.Image = My.Resources.Resources.document_edit2
        Me.Btn_PartesMod.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.Btn_PartesMod.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesMod.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateNormal.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesMod.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.TabIndex = 30
        Me.Btn_PartesMod.Values.Text = "Modificar"
        '
        'Btn_PartesDel
        '
        Me.Btn_PartesDel.Location = New System.Drawing.Point(179, 0)
        Me.Btn_PartesDel.Name = "Btn_PartesDel"
        Me.Btn_PartesDel.Size = New System.Drawing.Size(86, 24)
        Me.Btn_PartesDel.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateCommon.Back.Image = My.Resources.Resources.document_delete2
        Me.Btn_PartesDel.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.Btn_PartesDel.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesDel.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateNormal.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesDel.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.TabIndex = 31
        Me.Btn_PartesDel.Values.Text = "Eliminar"
        '
        'EA_OtrosGastos_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.KeyPreview = True
        Me.Name = "EA_OtrosGastos_T_General"
        Me.Text = "EA_OtrosGastos_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.BtnDelGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnModGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGastoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGastoOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BotonBuscarBancoP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarFPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtOtrosGastos_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosGastos_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtOtrosGastos_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosGastos_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosGastos_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosGastos_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosGastos_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosGastos_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtOtrosGastos_7 As CLPTextBox.TextBoxEx
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BotonBuscarBancoP As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarFPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnDelGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnModGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNewGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNewGastoNo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNewGastoOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesMod As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesDel As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
