Partial Class EA_CosteHoraInterno_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_CosteHoraInterno_T_General))
        Me.LabelEx19 = New CLPLabel.LabelEx()
        Me.BtnFiltro = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.txtFiltro_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.txtFiltro_1 = New CLPDateTimePicker.DateTimePickerEx()
        Me.CmbFiltro_0 = New CLPComboBox.ComboBoxEx()
        Me.txtFormula_3 = New CLPTextBox.TextBoxEx()
        Me.txtFormula_5 = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.txtFormula_2 = New CLPTextBox.TextBoxEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.txtFormula_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.txtFormula_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.LabelEx24 = New CLPLabel.LabelEx()
        Me.LabelEx23 = New CLPLabel.LabelEx()
        Me.cmbGastoAdd_3 = New CLPComboBox.ComboBoxEx()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtGastoAdd_1 = New CLPTextBox.TextBoxEx()
        Me.txtGastoAdd_4 = New CLPTextBox.TextBoxEx()
        Me.LabelEx18 = New CLPLabel.LabelEx()
        Me.cmbGastoAdd_5 = New CLPComboBox.ComboBoxEx()
        Me.txtGastoAdd_7 = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.BtnNewGastoNo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.LabelEx15 = New CLPLabel.LabelEx()
        Me.BtnNewGastoOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtGastoAdd_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx17 = New CLPLabel.LabelEx()
        Me.LabelEx16 = New CLPLabel.LabelEx()
        Me.txtGastoAdd_6 = New CLPTextBox.TextBoxEx()
        Me.Btn_PartesDel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_PartesMod = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_PartesAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtFormula_4 = New CLPComboBox.ComboBoxEx()
        Me.BtnDepartamentos = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnCalcular = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage()
        Me.LabelEx21 = New CLPLabel.LabelEx()
        Me.BtnCancelarDep = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnAceptarDep = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx20 = New CLPLabel.LabelEx()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        Me.CMCombo.SuspendLayout()
        CType(Me.BtnNewGastoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGastoOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnDepartamentos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCalcular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage5.SuspendLayout()
        CType(Me.BtnCancelarDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnAceptarDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.Btn_PartesDel)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesMod)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesAdd)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Opaque
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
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
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage5)
        Me.JTab.Size = New System.Drawing.Size(933, 223)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2, Me.UiTabPage5})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage5, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.BtnCalcular)
        Me.UiTabPage1.Controls.Add(Me.BtnDepartamentos)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_4)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_3)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx7)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.BtnFiltro)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.txtFiltro_2)
        Me.UiTabPage1.Controls.Add(Me.txtFiltro_1)
        Me.UiTabPage1.Controls.Add(Me.CmbFiltro_0)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage1.Tag = "200"
        Me.UiTabPage1.Text = "Busqueda"
        Me.UiTabPage1.Controls.SetChildIndex(Me.ShapeContainer1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.CmbFiltro_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFiltro_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFiltro_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx11, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx12, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnFiltro, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx19, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx8, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx9, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx10, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnDepartamentos, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnCalcular, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(904, 12)
        Me.GroupBox1.Size = New System.Drawing.Size(16, 26)
        Me.GroupBox1.Visible = False
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(9, 13)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(109, 13)
        Me.LabelEx19.TabIndex = 4324339
        Me.LabelEx19.Text = "Tipo de Busqueda "
        '
        'BtnFiltro
        '
        Me.BtnFiltro.Location = New System.Drawing.Point(192, 167)
        Me.BtnFiltro.Name = "BtnFiltro"
        Me.BtnFiltro.Size = New System.Drawing.Size(59, 22)
        Me.BtnFiltro.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnFiltro.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnFiltro.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnFiltro.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnFiltro.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnFiltro.TabIndex = 3
        Me.BtnFiltro.Tag = "personal"
        Me.BtnFiltro.Values.Text = "Buscar"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(9, 67)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx12.TabIndex = 4324337
        Me.LabelEx12.Text = "Fecha Hasta"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(9, 41)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx11.TabIndex = 4324336
        Me.LabelEx11.Text = "Fecha Desde"
        '
        'txtFiltro_2
        '
        Me.txtFiltro_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFiltro_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFiltro_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFiltro_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFiltro_2.Location = New System.Drawing.Point(153, 63)
        Me.txtFiltro_2.Name = "txtFiltro_2"
        Me.txtFiltro_2.Size = New System.Drawing.Size(98, 20)
        Me.txtFiltro_2.TabIndex = 2
        '
        'txtFiltro_1
        '
        Me.txtFiltro_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFiltro_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFiltro_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFiltro_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFiltro_1.Location = New System.Drawing.Point(153, 37)
        Me.txtFiltro_1.Name = "txtFiltro_1"
        Me.txtFiltro_1.Size = New System.Drawing.Size(98, 20)
        Me.txtFiltro_1.TabIndex = 1
        '
        'CmbFiltro_0
        '
        Me.CmbFiltro_0.BackColor = System.Drawing.Color.White
        Me.CmbFiltro_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CmbFiltro_0.CbBuscarEntidad = Nothing
        Me.CmbFiltro_0.CbBuscarPosicion = 0
        Me.CmbFiltro_0.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayuscula
        Me.CmbFiltro_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFiltro_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CmbFiltro_0.ForeColor = System.Drawing.Color.Black
        Me.CmbFiltro_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.CmbFiltro_0.FormattingEnabled = True
        Me.CmbFiltro_0.Items.AddRange(New Object() {"C.H.I. Hoy", "C.H.I. Entre 2 Fechas"})
        Me.CmbFiltro_0.Location = New System.Drawing.Point(118, 10)
        Me.CmbFiltro_0.Name = "CmbFiltro_0"
        Me.CmbFiltro_0.Size = New System.Drawing.Size(133, 21)
        Me.CmbFiltro_0.TabIndex = 0
        '
        'txtFormula_3
        '
        Me.txtFormula_3.BackColor = System.Drawing.Color.White
        Me.txtFormula_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula_3.CbBuscarEntidad = Nothing
        Me.txtFormula_3.CbBuscarPosicion = 0
        Me.txtFormula_3.CbDecimals = CType(2, Byte)
        Me.txtFormula_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFormula_3.CbEsRequerido = False
        Me.txtFormula_3.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtFormula_3.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtFormula_3.CbUserValues = Nothing
        Me.txtFormula_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_3.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_3.Location = New System.Drawing.Point(335, 70)
        Me.txtFormula_3.Name = "txtFormula_3"
        Me.txtFormula_3.Size = New System.Drawing.Size(44, 20)
        Me.txtFormula_3.TabIndex = 6
        Me.txtFormula_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFormula_5
        '
        Me.txtFormula_5.BackColor = System.Drawing.Color.White
        Me.txtFormula_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula_5.CbBuscarEntidad = Nothing
        Me.txtFormula_5.CbBuscarPosicion = 0
        Me.txtFormula_5.CbDecimals = CType(2, Byte)
        Me.txtFormula_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFormula_5.CbEsRequerido = False
        Me.txtFormula_5.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtFormula_5.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtFormula_5.CbUserValues = Nothing
        Me.txtFormula_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_5.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_5.Location = New System.Drawing.Point(631, 55)
        Me.txtFormula_5.Name = "txtFormula_5"
        Me.txtFormula_5.Size = New System.Drawing.Size(100, 20)
        Me.txtFormula_5.TabIndex = 8
        Me.txtFormula_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(274, 25)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx1.TabIndex = 4324340
        Me.LabelEx1.Text = "Σ Salarios Taller "
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(383, 25)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx2.TabIndex = 4324341
        Me.LabelEx2.Text = "Seguridad Social "
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(612, 58)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx10.TabIndex = 4324355
        Me.LabelEx10.Text = "="
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(498, 25)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx3.TabIndex = 4324342
        Me.LabelEx3.Text = "Σ Gastos Generales "
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(626, 41)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx9.TabIndex = 4324354
        Me.LabelEx9.Text = "Coste Hora Interno"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(300, 91)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx4.TabIndex = 4324343
        Me.LabelEx4.Text = "Nº de Trabajadores"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(440, 91)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(139, 13)
        Me.LabelEx5.TabIndex = 4324344
        Me.LabelEx5.Text = "Nº Horas Convenio Año "
        '
        'txtFormula_2
        '
        Me.txtFormula_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula_2.CbBuscarEntidad = Nothing
        Me.txtFormula_2.CbBuscarPosicion = 0
        Me.txtFormula_2.CbDecimals = CType(2, Byte)
        Me.txtFormula_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFormula_2.CbEsRequerido = False
        Me.txtFormula_2.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtFormula_2.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtFormula_2.CbUserValues = Nothing
        Me.txtFormula_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_2.ForeColor = System.Drawing.Color.Red
        Me.txtFormula_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_2.Location = New System.Drawing.Point(522, 40)
        Me.txtFormula_2.Name = "txtFormula_2"
        Me.txtFormula_2.ReadOnly = True
        Me.txtFormula_2.Size = New System.Drawing.Size(67, 20)
        Me.txtFormula_2.TabIndex = 9
        Me.txtFormula_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(420, 93)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx6.TabIndex = 4324345
        Me.LabelEx6.Text = "*"
        '
        'txtFormula_1
        '
        Me.txtFormula_1.BackColor = System.Drawing.Color.White
        Me.txtFormula_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula_1.CbBuscarEntidad = Nothing
        Me.txtFormula_1.CbBuscarPosicion = 0
        Me.txtFormula_1.CbDecimals = CType(2, Byte)
        Me.txtFormula_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFormula_1.CbEsRequerido = False
        Me.txtFormula_1.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtFormula_1.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtFormula_1.CbUserValues = Nothing
        Me.txtFormula_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_1.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_1.Location = New System.Drawing.Point(400, 40)
        Me.txtFormula_1.Name = "txtFormula_1"
        Me.txtFormula_1.Size = New System.Drawing.Size(67, 20)
        Me.txtFormula_1.TabIndex = 5
        Me.txtFormula_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(482, 27)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx7.TabIndex = 4324346
        Me.LabelEx7.Text = "+"
        '
        'txtFormula_0
        '
        Me.txtFormula_0.BackColor = System.Drawing.Color.White
        Me.txtFormula_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula_0.CbBuscarEntidad = Nothing
        Me.txtFormula_0.CbBuscarPosicion = 0
        Me.txtFormula_0.CbDecimals = CType(2, Byte)
        Me.txtFormula_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFormula_0.CbEsRequerido = False
        Me.txtFormula_0.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtFormula_0.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtFormula_0.CbUserValues = Nothing
        Me.txtFormula_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_0.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_0.Location = New System.Drawing.Point(291, 40)
        Me.txtFormula_0.Name = "txtFormula_0"
        Me.txtFormula_0.Size = New System.Drawing.Size(67, 20)
        Me.txtFormula_0.TabIndex = 4
        Me.txtFormula_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(370, 27)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx8.TabIndex = 4324347
        Me.LabelEx8.Text = "+"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(931, 201)
        Me.ShapeContainer1.TabIndex = 4324356
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 275
        Me.LineShape2.X2 = 613
        Me.LineShape2.Y1 = 64
        Me.LineShape2.Y2 = 64
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 260
        Me.LineShape1.X2 = 261
        Me.LineShape1.Y1 = 8
        Me.LineShape1.Y2 = 188
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.LabelEx23)
        Me.UiTabPage2.Controls.Add(Me.cmbGastoAdd_3)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_1)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_4)
        Me.UiTabPage2.Controls.Add(Me.LabelEx18)
        Me.UiTabPage2.Controls.Add(Me.cmbGastoAdd_5)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx13)
        Me.UiTabPage2.Controls.Add(Me.BtnNewGastoNo)
        Me.UiTabPage2.Controls.Add(Me.LabelEx14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.BtnNewGastoOK)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.LabelEx16)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_6)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage2.TabIndex = 110
        Me.UiTabPage2.Tag = ""
        Me.UiTabPage2.Text = "Coste Hora Interno"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(350, 100)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx24.TabIndex = 4324368
        Me.LabelEx24.Text = "€"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(84, 100)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx23.TabIndex = 4324367
        Me.LabelEx23.Text = "€"
        '
        'cmbGastoAdd_3
        '
        Me.cmbGastoAdd_3.BackColor = System.Drawing.Color.White
        Me.cmbGastoAdd_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbGastoAdd_3.CbBuscarEntidad = "tipgastosgenerales"
        Me.cmbGastoAdd_3.CbBuscarPosicion = 0
        Me.cmbGastoAdd_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayuscula
        Me.cmbGastoAdd_3.ContextMenuStrip = Me.CMCombo
        Me.cmbGastoAdd_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGastoAdd_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbGastoAdd_3.ForeColor = System.Drawing.Color.Black
        Me.cmbGastoAdd_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbGastoAdd_3.FormattingEnabled = True
        Me.cmbGastoAdd_3.Location = New System.Drawing.Point(8, 57)
        Me.cmbGastoAdd_3.Name = "cmbGastoAdd_3"
        Me.cmbGastoAdd_3.Size = New System.Drawing.Size(251, 21)
        Me.cmbGastoAdd_3.TabIndex = 4324366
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
        'txtGastoAdd_1
        '
        Me.txtGastoAdd_1.BackColor = System.Drawing.Color.White
        Me.txtGastoAdd_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGastoAdd_1.CbBuscarEntidad = Nothing
        Me.txtGastoAdd_1.CbBuscarPosicion = 0
        Me.txtGastoAdd_1.CbDecimals = CType(2, Byte)
        Me.txtGastoAdd_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtGastoAdd_1.CbEsRequerido = False
        Me.txtGastoAdd_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtGastoAdd_1.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtGastoAdd_1.CbUserValues = Nothing
        Me.txtGastoAdd_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_1.ForeColor = System.Drawing.Color.Black
        Me.txtGastoAdd_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_1.Location = New System.Drawing.Point(8, 19)
        Me.txtGastoAdd_1.Name = "txtGastoAdd_1"
        Me.txtGastoAdd_1.Size = New System.Drawing.Size(356, 20)
        Me.txtGastoAdd_1.TabIndex = 0
        '
        'txtGastoAdd_4
        '
        Me.txtGastoAdd_4.BackColor = System.Drawing.Color.White
        Me.txtGastoAdd_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGastoAdd_4.CbBuscarEntidad = Nothing
        Me.txtGastoAdd_4.CbBuscarPosicion = 0
        Me.txtGastoAdd_4.CbDecimals = CType(2, Byte)
        Me.txtGastoAdd_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtGastoAdd_4.CbEsRequerido = False
        Me.txtGastoAdd_4.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtGastoAdd_4.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtGastoAdd_4.CbUserValues = Nothing
        Me.txtGastoAdd_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_4.ForeColor = System.Drawing.Color.Black
        Me.txtGastoAdd_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_4.Location = New System.Drawing.Point(8, 97)
        Me.txtGastoAdd_4.Name = "txtGastoAdd_4"
        Me.txtGastoAdd_4.Size = New System.Drawing.Size(72, 20)
        Me.txtGastoAdd_4.TabIndex = 4
        Me.txtGastoAdd_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(266, 42)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx18.TabIndex = 4324365
        Me.LabelEx18.Text = "Fecha"
        '
        'cmbGastoAdd_5
        '
        Me.cmbGastoAdd_5.BackColor = System.Drawing.Color.White
        Me.cmbGastoAdd_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbGastoAdd_5.CbBuscarEntidad = "tipperiodo"
        Me.cmbGastoAdd_5.CbBuscarPosicion = 0
        Me.cmbGastoAdd_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayuscula
        Me.cmbGastoAdd_5.ContextMenuStrip = Me.CMCombo
        Me.cmbGastoAdd_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGastoAdd_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbGastoAdd_5.ForeColor = System.Drawing.Color.Black
        Me.cmbGastoAdd_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbGastoAdd_5.FormattingEnabled = True
        Me.cmbGastoAdd_5.Location = New System.Drawing.Point(104, 96)
        Me.cmbGastoAdd_5.Name = "cmbGastoAdd_5"
        Me.cmbGastoAdd_5.Size = New System.Drawing.Size(152, 21)
        Me.cmbGastoAdd_5.TabIndex = 6
        '
        'txtGastoAdd_7
        '
        Me.txtGastoAdd_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtGastoAdd_7.Location = New System.Drawing.Point(268, 58)
        Me.txtGastoAdd_7.Name = "txtGastoAdd_7"
        Me.txtGastoAdd_7.Size = New System.Drawing.Size(96, 20)
        Me.txtGastoAdd_7.TabIndex = 5
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(14, 3)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx13.TabIndex = 4324357
        Me.LabelEx13.Text = "Gasto"
        '
        'BtnNewGastoNo
        '
        Me.BtnNewGastoNo.Location = New System.Drawing.Point(803, 168)
        Me.BtnNewGastoNo.Name = "BtnNewGastoNo"
        Me.BtnNewGastoNo.Size = New System.Drawing.Size(58, 21)
        Me.BtnNewGastoNo.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoNo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGastoNo.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoNo.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoNo.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoNo.TabIndex = 9
        Me.BtnNewGastoNo.Tag = "CfgContador"
        Me.BtnNewGastoNo.Values.Text = "Cancelar"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(10, 42)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx14.TabIndex = 4324358
        Me.LabelEx14.Text = "Tipo de Gasto"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(9, 81)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx15.TabIndex = 4324359
        Me.LabelEx15.Text = "Importe"
        '
        'BtnNewGastoOK
        '
        Me.BtnNewGastoOK.Location = New System.Drawing.Point(738, 168)
        Me.BtnNewGastoOK.Name = "BtnNewGastoOK"
        Me.BtnNewGastoOK.Size = New System.Drawing.Size(58, 21)
        Me.BtnNewGastoOK.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoOK.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGastoOK.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoOK.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoOK.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewGastoOK.TabIndex = 8
        Me.BtnNewGastoOK.Tag = "CfgContador"
        Me.BtnNewGastoOK.Values.Text = "Aceptar"
        '
        'txtGastoAdd_0
        '
        Me.txtGastoAdd_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGastoAdd_0.CbBuscarEntidad = Nothing
        Me.txtGastoAdd_0.CbBuscarPosicion = 0
        Me.txtGastoAdd_0.CbDecimals = CType(2, Byte)
        Me.txtGastoAdd_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtGastoAdd_0.CbEsRequerido = False
        Me.txtGastoAdd_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtGastoAdd_0.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtGastoAdd_0.CbUserValues = Nothing
        Me.txtGastoAdd_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_0.ForeColor = System.Drawing.Color.Red
        Me.txtGastoAdd_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_0.Location = New System.Drawing.Point(17, 19)
        Me.txtGastoAdd_0.Name = "txtGastoAdd_0"
        Me.txtGastoAdd_0.ReadOnly = True
        Me.txtGastoAdd_0.Size = New System.Drawing.Size(23, 20)
        Me.txtGastoAdd_0.TabIndex = 4324348
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(259, 81)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx17.TabIndex = 4324361
        Me.LabelEx17.Text = "Importe Anual"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(106, 81)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx16.TabIndex = 4324360
        Me.LabelEx16.Text = "Periodicidad"
        '
        'txtGastoAdd_6
        '
        Me.txtGastoAdd_6.BackColor = System.Drawing.Color.White
        Me.txtGastoAdd_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGastoAdd_6.CbBuscarEntidad = Nothing
        Me.txtGastoAdd_6.CbBuscarPosicion = 0
        Me.txtGastoAdd_6.CbDecimals = CType(2, Byte)
        Me.txtGastoAdd_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtGastoAdd_6.CbEsRequerido = False
        Me.txtGastoAdd_6.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtGastoAdd_6.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtGastoAdd_6.CbUserValues = Nothing
        Me.txtGastoAdd_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_6.ForeColor = System.Drawing.Color.Black
        Me.txtGastoAdd_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_6.Location = New System.Drawing.Point(262, 97)
        Me.txtGastoAdd_6.Name = "txtGastoAdd_6"
        Me.txtGastoAdd_6.Size = New System.Drawing.Size(84, 20)
        Me.txtGastoAdd_6.TabIndex = 7
        Me.txtGastoAdd_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_PartesDel
        '
        Me.Btn_PartesDel.Location = New System.Drawing.Point(172, 0)
        Me.Btn_PartesDel.Name = "Btn_PartesDel"
        Me.Btn_PartesDel.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.OverrideDefault.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.OverrideDefault.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesDel.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Btn_PartesDel.OverrideFocus.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.OverrideFocus.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.OverrideFocus.Border.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.OverrideFocus.Border.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesDel.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Btn_PartesDel.Size = New System.Drawing.Size(83, 24)
        Me.Btn_PartesDel.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateCommon.Back.Image = My.Resources.Resources.document_delete2
        Me.Btn_PartesDel.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_PartesDel.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesDel.StateDisabled.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateDisabled.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Silver
        Me.Btn_PartesDel.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Silver
        Me.Btn_PartesDel.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesDel.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesDel.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.Btn_PartesDel.StateNormal.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesDel.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_PartesDel.StatePressed.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.StatePressed.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesDel.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesDel.TabIndex = 37
        Me.Btn_PartesDel.Values.Text = "Eliminar"
        '
        'Btn_PartesMod
        '
        Me.Btn_PartesMod.Location = New System.Drawing.Point(82, 0)
        Me.Btn_PartesMod.Name = "Btn_PartesMod"
        Me.Btn_PartesMod.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.OverrideDefault.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.OverrideDefault.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesMod.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Btn_PartesMod.OverrideFocus.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.OverrideFocus.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.OverrideFocus.Border.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.OverrideFocus.Border.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesMod.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Btn_PartesMod.Size = New System.Drawing.Size(91, 24)
        Me.Btn_PartesMod.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateCommon.Back.Image = My.Resources.Resources.document_edit2
        Me.Btn_PartesMod.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_PartesMod.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesMod.StateDisabled.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateDisabled.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Silver
        Me.Btn_PartesMod.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Silver
        Me.Btn_PartesMod.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesMod.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesMod.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.Btn_PartesMod.StateNormal.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesMod.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_PartesMod.StatePressed.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.StatePressed.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesMod.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesMod.TabIndex = 36
        Me.Btn_PartesMod.Values.Text = "Modificar"
        '
        'Btn_PartesAdd
        '
        Me.Btn_PartesAdd.Location = New System.Drawing.Point(9, 0)
        Me.Btn_PartesAdd.Name = "Btn_PartesAdd"
        Me.Btn_PartesAdd.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.OverrideDefault.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.OverrideDefault.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesAdd.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.OverrideFocus.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.OverrideFocus.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.OverrideFocus.Border.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.OverrideFocus.Border.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesAdd.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.Size = New System.Drawing.Size(73, 24)
        Me.Btn_PartesAdd.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateCommon.Back.Image = My.Resources.Resources.document_new2
        Me.Btn_PartesAdd.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_PartesAdd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesAdd.StateDisabled.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateDisabled.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Silver
        Me.Btn_PartesAdd.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Silver
        Me.Btn_PartesAdd.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesAdd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesAdd.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.Btn_PartesAdd.StateNormal.Border.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesAdd.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_PartesAdd.StatePressed.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.StatePressed.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesAdd.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesAdd.TabIndex = 35
        Me.Btn_PartesAdd.Values.Text = "Nuevo"
        '
        'txtFormula_4
        '
        Me.txtFormula_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFormula_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtFormula_4.BackColor = System.Drawing.Color.White
        Me.txtFormula_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_4.CbBuscarEntidad = "tiphoraconvenio"
        Me.txtFormula_4.CbBuscarPosicion = 0
        Me.txtFormula_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayuscula
        Me.txtFormula_4.ContextMenuStrip = Me.CMCombo
        Me.txtFormula_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtFormula_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_4.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_4.FormattingEnabled = True
        Me.txtFormula_4.Location = New System.Drawing.Point(435, 70)
        Me.txtFormula_4.Name = "txtFormula_4"
        Me.txtFormula_4.Size = New System.Drawing.Size(151, 21)
        Me.txtFormula_4.TabIndex = 4324357
        '
        'BtnDepartamentos
        '
        Me.BtnDepartamentos.Location = New System.Drawing.Point(738, 168)
        Me.BtnDepartamentos.Name = "BtnDepartamentos"
        Me.BtnDepartamentos.Size = New System.Drawing.Size(59, 22)
        Me.BtnDepartamentos.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDepartamentos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnDepartamentos.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDepartamentos.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDepartamentos.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDepartamentos.TabIndex = 4324358
        Me.BtnDepartamentos.Tag = "personal"
        Me.BtnDepartamentos.Values.Text = "Dept."
        '
        'BtnCalcular
        '
        Me.BtnCalcular.Location = New System.Drawing.Point(803, 168)
        Me.BtnCalcular.Name = "BtnCalcular"
        Me.BtnCalcular.Size = New System.Drawing.Size(59, 22)
        Me.BtnCalcular.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCalcular.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCalcular.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCalcular.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCalcular.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCalcular.TabIndex = 4324359
        Me.BtnCalcular.Tag = "calcular"
        Me.BtnCalcular.Values.Text = "Calcular"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.LabelEx21)
        Me.UiTabPage5.Controls.Add(Me.BtnCancelarDep)
        Me.UiTabPage5.Controls.Add(Me.BtnAceptarDep)
        Me.UiTabPage5.Controls.Add(Me.LabelEx20)
        Me.UiTabPage5.Controls.Add(Me.GridControl1)
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage5.TabIndex = 277
        Me.UiTabPage5.Text = "Departamentos"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(387, 17)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(357, 13)
        Me.LabelEx21.TabIndex = 38
        Me.LabelEx21.Text = "la variable 'Nº trabajadores' del calculo del coste hora interno."
        '
        'BtnCancelarDep
        '
        Me.BtnCancelarDep.Location = New System.Drawing.Point(453, 43)
        Me.BtnCancelarDep.Name = "BtnCancelarDep"
        Me.BtnCancelarDep.Size = New System.Drawing.Size(58, 21)
        Me.BtnCancelarDep.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCancelarDep.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCancelarDep.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCancelarDep.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCancelarDep.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCancelarDep.TabIndex = 37
        Me.BtnCancelarDep.Tag = "CfgContador"
        Me.BtnCancelarDep.Values.Text = "Cancelar"
        '
        'BtnAceptarDep
        '
        Me.BtnAceptarDep.Location = New System.Drawing.Point(389, 43)
        Me.BtnAceptarDep.Name = "BtnAceptarDep"
        Me.BtnAceptarDep.Size = New System.Drawing.Size(58, 21)
        Me.BtnAceptarDep.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAceptarDep.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnAceptarDep.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAceptarDep.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAceptarDep.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAceptarDep.TabIndex = 36
        Me.BtnAceptarDep.Tag = "CfgContador"
        Me.BtnAceptarDep.Values.Text = "Aceptar"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(387, 2)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(274, 13)
        Me.LabelEx20.TabIndex = 35
        Me.LabelEx20.Text = "Seleccione los departamentos que precise para"
        '
        'GridControl1
        '
        Me.GridControl1.EmbeddedNavigator.ButtonStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(10, 2)
        Me.GridControl1.LookAndFeel.SkinName = "Coffee"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(371, 196)
        Me.GridControl1.TabIndex = 34
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.LayoutView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GridView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GridView1.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.BorderStyle = CType(6, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GridView1.HorzScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllGroups = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowChildrenInGroupPanel = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "MixedXP"
        Me.GridView1.VertScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GridView1.ViewCaption = "Prueba"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        '
        'EA_CosteHoraInterno_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.MinimoEspacio
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.KeyPreview = True
        Me.Name = "EA_CosteHoraInterno_T_General"
        Me.Text = "EA_CosteHoraInterno_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnNewGastoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGastoOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnDepartamentos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCalcular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        CType(Me.BtnCancelarDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAceptarDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
