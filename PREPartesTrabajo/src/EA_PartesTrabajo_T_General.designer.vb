Partial Class EA_PartesTrabajo_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_PartesTrabajo_T_General))
        Me.Btn_NewTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_NewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txtPdt_8 = New CLPTextBox.TextBoxEx
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtPdt_7 = New CLPTextBox.TextBoxEx
        Me.txtPdt_6 = New CLPTextBox.TextBoxEx
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtPdt_5 = New CLPTextBox.TextBoxEx
        Me.txtPdt_10 = New CLPTextBox.TextBoxEx
        Me.txtPdt_9 = New CLPTextBox.TextBoxEx
        Me.txtPdt_4 = New CLPTextBox.TextBoxEx
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtPdt_3 = New CLPTextBox.TextBoxEx
        Me.txtPdt_2 = New CLPTextBox.TextBoxEx
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtPdt_1 = New CLPTextBox.TextBoxEx
        Me.txtPdt_0 = New CLPTextBox.TextBoxEx
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Btn_DelPdT = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_ModPdT = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_AddPdT = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtNewTarea_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.BtnNewTareaNo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtNewTarea_3 = New CLPTextBox.TextBoxEx
        Me.BtnNewTareaOK = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewTareaBus = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtNewTarea_0 = New CLPTextBox.TextBoxEx
        Me.txtNewTarea_2 = New CLPTextBox.TextBoxEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.Btn_noNewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txt_TipTarea_1 = New CLPTextBox.TextBoxEx
        Me.Btn_okNewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txt_TipTarea_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtPersonal_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtPersonal_0 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_Filtro = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesMod = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesDel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_NewTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_NewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Btn_DelPdT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_ModPdT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_AddPdT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.BtnNewTareaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewTareaOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewTareaBus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage3.SuspendLayout()
        CType(Me.Btn_noNewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_okNewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage4.SuspendLayout()
        CType(Me.KryptonButton9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Filtro, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TlbTabla.Controls.Add(Me.Btn_Filtro)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlpha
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
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_Filtro, 0)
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
        Me.JTab.Controls.Add(Me.UiTabPage4)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage4, Me.UiTabPage2, Me.UiTabPage3})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.BackwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtPdt_2)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_4)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_6)
        Me.UiTabPage1.Controls.Add(Me.GroupBox4)
        Me.UiTabPage1.Controls.Add(Me.Btn_NewTarea)
        Me.UiTabPage1.Controls.Add(Me.Btn_NewTipTarea)
        Me.UiTabPage1.Controls.Add(Me.KryptonButton1)
        Me.UiTabPage1.Controls.Add(Me.KryptonButton5)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_0)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarCfgContador)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.KryptonButton3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.KryptonButton2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_8)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_9)
        Me.UiTabPage1.Controls.Add(Me.KryptonButton4)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_10)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_7)
        Me.UiTabPage1.Controls.Add(Me.txtPdt_5)
        Me.UiTabPage1.TabIndex = 1
        Me.UiTabPage1.Tag = "ordenestrabajo"
        Me.UiTabPage1.Text = "Partes de trabajo"
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_10, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_9, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_8, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarCfgContador, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_NewTipTarea, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_NewTarea, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPdt_2, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(863, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(57, 28)
        Me.GroupBox1.Visible = False
        '
        'Btn_NewTarea
        '
        Me.Btn_NewTarea.Location = New System.Drawing.Point(452, 53)
        Me.Btn_NewTarea.Name = "Btn_NewTarea"
        Me.Btn_NewTarea.Size = New System.Drawing.Size(26, 21)
        Me.Btn_NewTarea.StateDisabled.Back.Image = CType(resources.GetObject("Btn_NewTarea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTarea.StateNormal.Back.Image = CType(resources.GetObject("Btn_NewTarea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_NewTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTarea.StatePressed.Back.Image = CType(resources.GetObject("Btn_NewTarea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTarea.StateTracking.Back.Image = CType(resources.GetObject("Btn_NewTarea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTarea.TabIndex = 4324320
        Me.Btn_NewTarea.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.Btn_NewTarea, "Crear Tarea")
        '
        'Btn_NewTipTarea
        '
        Me.Btn_NewTipTarea.Location = New System.Drawing.Point(452, 19)
        Me.Btn_NewTipTarea.Name = "Btn_NewTipTarea"
        Me.Btn_NewTipTarea.Size = New System.Drawing.Size(26, 21)
        Me.Btn_NewTipTarea.StateDisabled.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTipTarea.StateNormal.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_NewTipTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTipTarea.StatePressed.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTipTarea.StateTracking.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_NewTipTarea.TabIndex = 4324319
        Me.Btn_NewTipTarea.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.Btn_NewTipTarea, "Crear Tipo Tarea")
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(838, 62)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(64, 21)
        Me.KryptonButton5.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton5.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton5.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton5.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton5.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton5.TabIndex = 4324318
        Me.KryptonButton5.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.KryptonButton5, "Cancelar")
        Me.KryptonButton5.Values.Text = "Cancelar"
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(768, 62)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(64, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.TabIndex = 4324317
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Aceptar")
        Me.BtnBuscarCfgContador.Values.Text = "Aceptar"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(492, 39)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx6.TabIndex = 4324316
        Me.LabelEx6.Text = "Total H. Extra"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(510, 3)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx5.TabIndex = 4324315
        Me.LabelEx5.Text = "Horas"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(326, 3)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx4.TabIndex = 4324314
        Me.LabelEx4.Text = "Tipo Tarea"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(327, 39)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx3.TabIndex = 4324313
        Me.LabelEx3.Text = "Tarea"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(32, 39)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx2.TabIndex = 4324312
        Me.LabelEx2.Text = "Proyecto"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(32, 3)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx1.TabIndex = 4324311
        Me.LabelEx1.Text = "Personal"
        '
        'txtPdt_8
        '
        Me.txtPdt_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_8.CbBuscarEntidad = Nothing
        Me.txtPdt_8.CbBuscarPosicion = 0
        Me.txtPdt_8.CbDecimals = CType(2, Byte)
        Me.txtPdt_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_8.CbEsRequerido = False
        Me.txtPdt_8.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_8.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtPdt_8.CbUserValues = Nothing
        Me.txtPdt_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_8.ForeColor = System.Drawing.Color.Red
        Me.txtPdt_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_8.Location = New System.Drawing.Point(327, 53)
        Me.txtPdt_8.Name = "txtPdt_8"
        Me.txtPdt_8.ReadOnly = True
        Me.txtPdt_8.Size = New System.Drawing.Size(119, 20)
        Me.txtPdt_8.TabIndex = 4324310
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(299, 53)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton4.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton4.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton4.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton4.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton4.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton4.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton4.TabIndex = 4324309
        Me.KryptonButton4.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.KryptonButton4, "Buscar Tarea")
        '
        'txtPdt_7
        '
        Me.txtPdt_7.BackColor = System.Drawing.Color.White
        Me.txtPdt_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_7.CbBuscarEntidad = Nothing
        Me.txtPdt_7.CbBuscarPosicion = 0
        Me.txtPdt_7.CbDecimals = CType(2, Byte)
        Me.txtPdt_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_7.CbEsRequerido = False
        Me.txtPdt_7.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_7.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPdt_7.CbUserValues = Nothing
        Me.txtPdt_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_7.ForeColor = System.Drawing.Color.Black
        Me.txtPdt_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_7.Location = New System.Drawing.Point(329, 53)
        Me.txtPdt_7.Name = "txtPdt_7"
        Me.txtPdt_7.Size = New System.Drawing.Size(29, 20)
        Me.txtPdt_7.TabIndex = 4324308
        '
        'txtPdt_6
        '
        Me.txtPdt_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_6.CbBuscarEntidad = Nothing
        Me.txtPdt_6.CbBuscarPosicion = 0
        Me.txtPdt_6.CbDecimals = CType(2, Byte)
        Me.txtPdt_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_6.CbEsRequerido = False
        Me.txtPdt_6.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_6.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtPdt_6.CbUserValues = Nothing
        Me.txtPdt_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_6.ForeColor = System.Drawing.Color.Red
        Me.txtPdt_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_6.Location = New System.Drawing.Point(327, 19)
        Me.txtPdt_6.Name = "txtPdt_6"
        Me.txtPdt_6.ReadOnly = True
        Me.txtPdt_6.Size = New System.Drawing.Size(119, 20)
        Me.txtPdt_6.TabIndex = 4324307
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(299, 19)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton3.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton3.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.TabIndex = 4324306
        Me.KryptonButton3.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.KryptonButton3, "Buscar Tipo Tarea")
        '
        'txtPdt_5
        '
        Me.txtPdt_5.BackColor = System.Drawing.Color.White
        Me.txtPdt_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_5.CbBuscarEntidad = Nothing
        Me.txtPdt_5.CbBuscarPosicion = 0
        Me.txtPdt_5.CbDecimals = CType(2, Byte)
        Me.txtPdt_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_5.CbEsRequerido = False
        Me.txtPdt_5.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_5.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPdt_5.CbUserValues = Nothing
        Me.txtPdt_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_5.ForeColor = System.Drawing.Color.Black
        Me.txtPdt_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_5.Location = New System.Drawing.Point(327, 19)
        Me.txtPdt_5.Name = "txtPdt_5"
        Me.txtPdt_5.Size = New System.Drawing.Size(29, 20)
        Me.txtPdt_5.TabIndex = 4324305
        '
        'txtPdt_10
        '
        Me.txtPdt_10.BackColor = System.Drawing.Color.White
        Me.txtPdt_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_10.CbBuscarEntidad = Nothing
        Me.txtPdt_10.CbBuscarPosicion = 0
        Me.txtPdt_10.CbDecimals = CType(2, Byte)
        Me.txtPdt_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_10.CbEsRequerido = False
        Me.txtPdt_10.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_10.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPdt_10.CbUserValues = Nothing
        Me.txtPdt_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_10.ForeColor = System.Drawing.Color.Black
        Me.txtPdt_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_10.Location = New System.Drawing.Point(512, 53)
        Me.txtPdt_10.Name = "txtPdt_10"
        Me.txtPdt_10.Size = New System.Drawing.Size(36, 20)
        Me.txtPdt_10.TabIndex = 4324304
        '
        'txtPdt_9
        '
        Me.txtPdt_9.BackColor = System.Drawing.Color.White
        Me.txtPdt_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_9.CbBuscarEntidad = Nothing
        Me.txtPdt_9.CbBuscarPosicion = 0
        Me.txtPdt_9.CbDecimals = CType(2, Byte)
        Me.txtPdt_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_9.CbEsRequerido = False
        Me.txtPdt_9.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_9.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPdt_9.CbUserValues = Nothing
        Me.txtPdt_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_9.ForeColor = System.Drawing.Color.Black
        Me.txtPdt_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_9.Location = New System.Drawing.Point(512, 19)
        Me.txtPdt_9.Name = "txtPdt_9"
        Me.txtPdt_9.Size = New System.Drawing.Size(36, 20)
        Me.txtPdt_9.TabIndex = 4324303
        '
        'txtPdt_4
        '
        Me.txtPdt_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_4.CbBuscarEntidad = Nothing
        Me.txtPdt_4.CbBuscarPosicion = 0
        Me.txtPdt_4.CbDecimals = CType(2, Byte)
        Me.txtPdt_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_4.CbEsRequerido = False
        Me.txtPdt_4.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_4.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtPdt_4.CbUserValues = Nothing
        Me.txtPdt_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_4.ForeColor = System.Drawing.Color.Red
        Me.txtPdt_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_4.Location = New System.Drawing.Point(35, 52)
        Me.txtPdt_4.Name = "txtPdt_4"
        Me.txtPdt_4.ReadOnly = True
        Me.txtPdt_4.Size = New System.Drawing.Size(258, 20)
        Me.txtPdt_4.TabIndex = 4324302
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(3, 52)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton2.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton2.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.TabIndex = 4324301
        Me.KryptonButton2.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.KryptonButton2, "Buscar Proyecto")
        '
        'txtPdt_3
        '
        Me.txtPdt_3.BackColor = System.Drawing.Color.White
        Me.txtPdt_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_3.CbBuscarEntidad = Nothing
        Me.txtPdt_3.CbBuscarPosicion = 0
        Me.txtPdt_3.CbDecimals = CType(2, Byte)
        Me.txtPdt_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_3.CbEsRequerido = False
        Me.txtPdt_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_3.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPdt_3.CbUserValues = Nothing
        Me.txtPdt_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_3.ForeColor = System.Drawing.Color.Black
        Me.txtPdt_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_3.Location = New System.Drawing.Point(35, 52)
        Me.txtPdt_3.Name = "txtPdt_3"
        Me.txtPdt_3.Size = New System.Drawing.Size(29, 20)
        Me.txtPdt_3.TabIndex = 4324300
        '
        'txtPdt_2
        '
        Me.txtPdt_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_2.CbBuscarEntidad = Nothing
        Me.txtPdt_2.CbBuscarPosicion = 0
        Me.txtPdt_2.CbDecimals = CType(2, Byte)
        Me.txtPdt_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_2.CbEsRequerido = False
        Me.txtPdt_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_2.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtPdt_2.CbUserValues = Nothing
        Me.txtPdt_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_2.ForeColor = System.Drawing.Color.Red
        Me.txtPdt_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_2.Location = New System.Drawing.Point(35, 19)
        Me.txtPdt_2.Name = "txtPdt_2"
        Me.txtPdt_2.ReadOnly = True
        Me.txtPdt_2.Size = New System.Drawing.Size(259, 20)
        Me.txtPdt_2.TabIndex = 4324299
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(3, 19)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton1.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton1.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton1.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton1.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton1.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton1.TabIndex = 4324298
        Me.KryptonButton1.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.KryptonButton1, "Buscar Personal")
        '
        'txtPdt_1
        '
        Me.txtPdt_1.BackColor = System.Drawing.Color.White
        Me.txtPdt_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_1.CbBuscarEntidad = Nothing
        Me.txtPdt_1.CbBuscarPosicion = 0
        Me.txtPdt_1.CbDecimals = CType(2, Byte)
        Me.txtPdt_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_1.CbEsRequerido = False
        Me.txtPdt_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPdt_1.CbUserValues = Nothing
        Me.txtPdt_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_1.ForeColor = System.Drawing.Color.Black
        Me.txtPdt_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_1.Location = New System.Drawing.Point(77, 19)
        Me.txtPdt_1.Name = "txtPdt_1"
        Me.txtPdt_1.Size = New System.Drawing.Size(29, 20)
        Me.txtPdt_1.TabIndex = 4324297
        '
        'txtPdt_0
        '
        Me.txtPdt_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPdt_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdt_0.CbBuscarEntidad = Nothing
        Me.txtPdt_0.CbBuscarPosicion = 0
        Me.txtPdt_0.CbDecimals = CType(2, Byte)
        Me.txtPdt_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPdt_0.CbEsRequerido = False
        Me.txtPdt_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPdt_0.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtPdt_0.CbUserValues = Nothing
        Me.txtPdt_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPdt_0.ForeColor = System.Drawing.Color.Red
        Me.txtPdt_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPdt_0.Location = New System.Drawing.Point(96, 19)
        Me.txtPdt_0.Name = "txtPdt_0"
        Me.txtPdt_0.ReadOnly = True
        Me.txtPdt_0.Size = New System.Drawing.Size(36, 20)
        Me.txtPdt_0.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Btn_DelPdT)
        Me.GroupBox4.Controls.Add(Me.Btn_ModPdT)
        Me.GroupBox4.Controls.Add(Me.Btn_AddPdT)
        Me.GroupBox4.Location = New System.Drawing.Point(801, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(47, 21)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Partes de trabajo"
        Me.GroupBox4.Visible = False
        '
        'Btn_DelPdT
        '
        Me.Btn_DelPdT.Location = New System.Drawing.Point(6, 57)
        Me.Btn_DelPdT.Name = "Btn_DelPdT"
        Me.Btn_DelPdT.Size = New System.Drawing.Size(116, 23)
        Me.Btn_DelPdT.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_DelPdT.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_DelPdT.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_DelPdT.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_DelPdT.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_DelPdT.TabIndex = 4324297
        Me.Btn_DelPdT.Tag = "CfgContador"
        Me.Btn_DelPdT.Values.Text = "Eliminar"
        '
        'Btn_ModPdT
        '
        Me.Btn_ModPdT.Location = New System.Drawing.Point(6, 35)
        Me.Btn_ModPdT.Name = "Btn_ModPdT"
        Me.Btn_ModPdT.Size = New System.Drawing.Size(116, 23)
        Me.Btn_ModPdT.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_ModPdT.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_ModPdT.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_ModPdT.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_ModPdT.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_ModPdT.TabIndex = 4324296
        Me.Btn_ModPdT.Tag = "CfgContador"
        Me.Btn_ModPdT.Values.Text = "Modificar"
        '
        'Btn_AddPdT
        '
        Me.Btn_AddPdT.Location = New System.Drawing.Point(6, 13)
        Me.Btn_AddPdT.Name = "Btn_AddPdT"
        Me.Btn_AddPdT.Size = New System.Drawing.Size(116, 23)
        Me.Btn_AddPdT.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_AddPdT.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_AddPdT.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_AddPdT.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_AddPdT.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_AddPdT.TabIndex = 4324295
        Me.Btn_AddPdT.Tag = "CfgContador"
        Me.Btn_AddPdT.Values.Text = "Nuevo"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txtNewTarea_1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx8)
        Me.UiTabPage2.Controls.Add(Me.LabelEx7)
        Me.UiTabPage2.Controls.Add(Me.BtnNewTareaNo)
        Me.UiTabPage2.Controls.Add(Me.txtNewTarea_3)
        Me.UiTabPage2.Controls.Add(Me.BtnNewTareaOK)
        Me.UiTabPage2.Controls.Add(Me.BtnNewTareaBus)
        Me.UiTabPage2.Controls.Add(Me.txtNewTarea_0)
        Me.UiTabPage2.Controls.Add(Me.txtNewTarea_2)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(931, 91)
        Me.UiTabPage2.TabIndex = 3
        Me.UiTabPage2.Tag = "nuevatarea"
        Me.UiTabPage2.Text = "Nueva Tarea"
        '
        'txtNewTarea_1
        '
        Me.txtNewTarea_1.BackColor = System.Drawing.Color.White
        Me.txtNewTarea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNewTarea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewTarea_1.CbBuscarEntidad = Nothing
        Me.txtNewTarea_1.CbBuscarPosicion = 0
        Me.txtNewTarea_1.CbDecimals = CType(2, Byte)
        Me.txtNewTarea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNewTarea_1.CbEsRequerido = False
        Me.txtNewTarea_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtNewTarea_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtNewTarea_1.CbUserValues = Nothing
        Me.txtNewTarea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNewTarea_1.ForeColor = System.Drawing.Color.Black
        Me.txtNewTarea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNewTarea_1.Location = New System.Drawing.Point(10, 24)
        Me.txtNewTarea_1.Name = "txtNewTarea_1"
        Me.txtNewTarea_1.Size = New System.Drawing.Size(438, 20)
        Me.txtNewTarea_1.TabIndex = 4324324
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(7, 8)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx8.TabIndex = 4324329
        Me.LabelEx8.Text = "Tarea"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(7, 44)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx7.TabIndex = 4324328
        Me.LabelEx7.Text = "Tipo Tarea"
        '
        'BtnNewTareaNo
        '
        Me.BtnNewTareaNo.Location = New System.Drawing.Point(838, 62)
        Me.BtnNewTareaNo.Name = "BtnNewTareaNo"
        Me.BtnNewTareaNo.Size = New System.Drawing.Size(64, 21)
        Me.BtnNewTareaNo.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaNo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewTareaNo.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaNo.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaNo.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaNo.TabIndex = 4324322
        Me.BtnNewTareaNo.Tag = "CfgContador"
        Me.BtnNewTareaNo.Values.Text = "Cancelar"
        '
        'txtNewTarea_3
        '
        Me.txtNewTarea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNewTarea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNewTarea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewTarea_3.CbBuscarEntidad = Nothing
        Me.txtNewTarea_3.CbBuscarPosicion = 0
        Me.txtNewTarea_3.CbDecimals = CType(2, Byte)
        Me.txtNewTarea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNewTarea_3.CbEsRequerido = False
        Me.txtNewTarea_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtNewTarea_3.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtNewTarea_3.CbUserValues = Nothing
        Me.txtNewTarea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNewTarea_3.ForeColor = System.Drawing.Color.Red
        Me.txtNewTarea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNewTarea_3.Location = New System.Drawing.Point(42, 60)
        Me.txtNewTarea_3.Name = "txtNewTarea_3"
        Me.txtNewTarea_3.ReadOnly = True
        Me.txtNewTarea_3.Size = New System.Drawing.Size(406, 20)
        Me.txtNewTarea_3.TabIndex = 4324327
        '
        'BtnNewTareaOK
        '
        Me.BtnNewTareaOK.Location = New System.Drawing.Point(768, 62)
        Me.BtnNewTareaOK.Name = "BtnNewTareaOK"
        Me.BtnNewTareaOK.Size = New System.Drawing.Size(64, 21)
        Me.BtnNewTareaOK.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaOK.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewTareaOK.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaOK.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaOK.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaOK.TabIndex = 4324321
        Me.BtnNewTareaOK.Tag = "CfgContador"
        Me.BtnNewTareaOK.Values.Text = "Aceptar"
        '
        'BtnNewTareaBus
        '
        Me.BtnNewTareaBus.Location = New System.Drawing.Point(10, 60)
        Me.BtnNewTareaBus.Name = "BtnNewTareaBus"
        Me.BtnNewTareaBus.Size = New System.Drawing.Size(26, 21)
        Me.BtnNewTareaBus.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaBus.StateNormal.Back.Image = CType(resources.GetObject("BtnNewTareaBus.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnNewTareaBus.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewTareaBus.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaBus.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaBus.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnNewTareaBus.TabIndex = 4324326
        Me.BtnNewTareaBus.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.BtnNewTareaBus, "Buscar tipo de tarea")
        '
        'txtNewTarea_0
        '
        Me.txtNewTarea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNewTarea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNewTarea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewTarea_0.CbBuscarEntidad = Nothing
        Me.txtNewTarea_0.CbBuscarPosicion = 0
        Me.txtNewTarea_0.CbDecimals = CType(2, Byte)
        Me.txtNewTarea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNewTarea_0.CbEsRequerido = False
        Me.txtNewTarea_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtNewTarea_0.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtNewTarea_0.CbUserValues = Nothing
        Me.txtNewTarea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNewTarea_0.ForeColor = System.Drawing.Color.Red
        Me.txtNewTarea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNewTarea_0.Location = New System.Drawing.Point(56, 24)
        Me.txtNewTarea_0.Name = "txtNewTarea_0"
        Me.txtNewTarea_0.ReadOnly = True
        Me.txtNewTarea_0.Size = New System.Drawing.Size(32, 20)
        Me.txtNewTarea_0.TabIndex = 4324323
        '
        'txtNewTarea_2
        '
        Me.txtNewTarea_2.BackColor = System.Drawing.Color.White
        Me.txtNewTarea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNewTarea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewTarea_2.CbBuscarEntidad = Nothing
        Me.txtNewTarea_2.CbBuscarPosicion = 0
        Me.txtNewTarea_2.CbDecimals = CType(2, Byte)
        Me.txtNewTarea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNewTarea_2.CbEsRequerido = False
        Me.txtNewTarea_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtNewTarea_2.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtNewTarea_2.CbUserValues = Nothing
        Me.txtNewTarea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNewTarea_2.ForeColor = System.Drawing.Color.Black
        Me.txtNewTarea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNewTarea_2.Location = New System.Drawing.Point(42, 60)
        Me.txtNewTarea_2.Name = "txtNewTarea_2"
        Me.txtNewTarea_2.Size = New System.Drawing.Size(29, 20)
        Me.txtNewTarea_2.TabIndex = 4324325
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx11)
        Me.UiTabPage3.Controls.Add(Me.Btn_noNewTipTarea)
        Me.UiTabPage3.Controls.Add(Me.txt_TipTarea_1)
        Me.UiTabPage3.Controls.Add(Me.Btn_okNewTipTarea)
        Me.UiTabPage3.Controls.Add(Me.txt_TipTarea_0)
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(931, 91)
        Me.UiTabPage3.TabIndex = 2
        Me.UiTabPage3.Tag = "nuevotipodetarea"
        Me.UiTabPage3.Text = "Nuevo Tipo de Tarea"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(6, 6)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx11.TabIndex = 4324332
        Me.LabelEx11.Text = "Tipo de Tarea"
        '
        'Btn_noNewTipTarea
        '
        Me.Btn_noNewTipTarea.Location = New System.Drawing.Point(838, 62)
        Me.Btn_noNewTipTarea.Name = "Btn_noNewTipTarea"
        Me.Btn_noNewTipTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_noNewTipTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_noNewTipTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTipTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTipTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTipTarea.TabIndex = 4324320
        Me.Btn_noNewTipTarea.Tag = "CfgContador"
        Me.Btn_noNewTipTarea.Values.Text = "Cancelar"
        '
        'txt_TipTarea_1
        '
        Me.txt_TipTarea_1.BackColor = System.Drawing.Color.White
        Me.txt_TipTarea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_TipTarea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TipTarea_1.CbBuscarEntidad = Nothing
        Me.txt_TipTarea_1.CbBuscarPosicion = 0
        Me.txt_TipTarea_1.CbDecimals = CType(2, Byte)
        Me.txt_TipTarea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_TipTarea_1.CbEsRequerido = False
        Me.txt_TipTarea_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txt_TipTarea_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txt_TipTarea_1.CbUserValues = Nothing
        Me.txt_TipTarea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_TipTarea_1.ForeColor = System.Drawing.Color.Black
        Me.txt_TipTarea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_TipTarea_1.Location = New System.Drawing.Point(9, 22)
        Me.txt_TipTarea_1.Name = "txt_TipTarea_1"
        Me.txt_TipTarea_1.Size = New System.Drawing.Size(438, 20)
        Me.txt_TipTarea_1.TabIndex = 1
        '
        'Btn_okNewTipTarea
        '
        Me.Btn_okNewTipTarea.Location = New System.Drawing.Point(768, 62)
        Me.Btn_okNewTipTarea.Name = "Btn_okNewTipTarea"
        Me.Btn_okNewTipTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_okNewTipTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_okNewTipTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTipTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTipTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTipTarea.TabIndex = 4324319
        Me.Btn_okNewTipTarea.Tag = "CfgContador"
        Me.Btn_okNewTipTarea.Values.Text = "Aceptar"
        '
        'txt_TipTarea_0
        '
        Me.txt_TipTarea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_TipTarea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_TipTarea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TipTarea_0.CbBuscarEntidad = Nothing
        Me.txt_TipTarea_0.CbBuscarPosicion = 0
        Me.txt_TipTarea_0.CbDecimals = CType(2, Byte)
        Me.txt_TipTarea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_TipTarea_0.CbEsRequerido = False
        Me.txt_TipTarea_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txt_TipTarea_0.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txt_TipTarea_0.CbUserValues = Nothing
        Me.txt_TipTarea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_TipTarea_0.ForeColor = System.Drawing.Color.Red
        Me.txt_TipTarea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_TipTarea_0.Location = New System.Drawing.Point(59, 22)
        Me.txt_TipTarea_0.Name = "txt_TipTarea_0"
        Me.txt_TipTarea_0.ReadOnly = True
        Me.txt_TipTarea_0.Size = New System.Drawing.Size(30, 20)
        Me.txt_TipTarea_0.TabIndex = 0
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.txtPersonal_1)
        Me.UiTabPage4.Controls.Add(Me.LabelEx12)
        Me.UiTabPage4.Controls.Add(Me.KryptonButton9)
        Me.UiTabPage4.Controls.Add(Me.KryptonButton8)
        Me.UiTabPage4.Controls.Add(Me.txtPersonal_0)
        Me.UiTabPage4.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(931, 91)
        Me.UiTabPage4.TabIndex = 0
        Me.UiTabPage4.Tag = "filtro"
        Me.UiTabPage4.Text = "Filtro"
        '
        'txtPersonal_1
        '
        Me.txtPersonal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPersonal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPersonal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPersonal_1.CbBuscarEntidad = Nothing
        Me.txtPersonal_1.CbBuscarPosicion = 0
        Me.txtPersonal_1.CbDecimals = CType(2, Byte)
        Me.txtPersonal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPersonal_1.CbEsRequerido = False
        Me.txtPersonal_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPersonal_1.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.txtPersonal_1.CbUserValues = Nothing
        Me.txtPersonal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPersonal_1.ForeColor = System.Drawing.Color.Red
        Me.txtPersonal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPersonal_1.Location = New System.Drawing.Point(43, 23)
        Me.txtPersonal_1.Name = "txtPersonal_1"
        Me.txtPersonal_1.ReadOnly = True
        Me.txtPersonal_1.Size = New System.Drawing.Size(211, 20)
        Me.txtPersonal_1.TabIndex = 4324296
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(43, 9)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx12.TabIndex = 4324329
        Me.LabelEx12.Text = "Personal"
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(838, 62)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(64, 21)
        Me.KryptonButton9.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton9.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton9.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton9.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton9.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton9.TabIndex = 4324298
        Me.KryptonButton9.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.KryptonButton9, "Vaciar el filtro de personal")
        Me.KryptonButton9.Values.Text = "Limpiar"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Location = New System.Drawing.Point(768, 62)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(64, 21)
        Me.KryptonButton8.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton8.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton8.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton8.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton8.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton8.TabIndex = 4324297
        Me.KryptonButton8.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.KryptonButton8, "Buscar partes de trabajo por personal")
        Me.KryptonButton8.Values.Text = "Buscar"
        '
        'txtPersonal_0
        '
        Me.txtPersonal_0.BackColor = System.Drawing.Color.White
        Me.txtPersonal_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPersonal_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPersonal_0.CbBuscarEntidad = Nothing
        Me.txtPersonal_0.CbBuscarPosicion = 0
        Me.txtPersonal_0.CbDecimals = CType(2, Byte)
        Me.txtPersonal_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPersonal_0.CbEsRequerido = False
        Me.txtPersonal_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPersonal_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtPersonal_0.CbUserValues = Nothing
        Me.txtPersonal_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPersonal_0.ForeColor = System.Drawing.Color.Black
        Me.txtPersonal_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPersonal_0.Location = New System.Drawing.Point(43, 23)
        Me.txtPersonal_0.Name = "txtPersonal_0"
        Me.txtPersonal_0.Size = New System.Drawing.Size(29, 20)
        Me.txtPersonal_0.TabIndex = 0
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(11, 23)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.TabIndex = 4324295
        Me.BtnBuscarPersonal.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal, "Buscar Personal")
        '
        'Btn_Filtro
        '
        Me.Btn_Filtro.Location = New System.Drawing.Point(3, 0)
        Me.Btn_Filtro.Name = "Btn_Filtro"
        Me.Btn_Filtro.Size = New System.Drawing.Size(111, 24)
        Me.Btn_Filtro.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_Filtro.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Filtro.TabIndex = 27
        Me.Btn_Filtro.Values.Text = "Filtro"
        '
        'Btn_PartesAdd
        '
        Me.Btn_PartesAdd.Location = New System.Drawing.Point(115, 0)
        Me.Btn_PartesAdd.Name = "Btn_PartesAdd"
        Me.Btn_PartesAdd.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesAdd.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesAdd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesAdd.TabIndex = 28
        Me.Btn_PartesAdd.Values.Text = "Nuevo"
        '
        'Btn_PartesMod
        '
        Me.Btn_PartesMod.Location = New System.Drawing.Point(228, 0)
        Me.Btn_PartesMod.Name = "Btn_PartesMod"
        Me.Btn_PartesMod.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesMod.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesMod.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesMod.TabIndex = 29
        Me.Btn_PartesMod.Values.Text = "Modificar"
        '
        'Btn_PartesDel
        '
        Me.Btn_PartesDel.Location = New System.Drawing.Point(341, 0)
        Me.Btn_PartesDel.Name = "Btn_PartesDel"
        Me.Btn_PartesDel.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesDel.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesDel.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesDel.TabIndex = 30
        Me.Btn_PartesDel.Values.Text = "Eliminar"
        '
        'EA_PartesTrabajo_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_PartesTrabajo_T_General"
        Me.Text = "EA_PartesTrabajo_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_NewTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_NewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Btn_DelPdT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_ModPdT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_AddPdT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.BtnNewTareaNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewTareaOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewTareaBus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.Btn_noNewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_okNewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        CType(Me.KryptonButton9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Filtro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
