<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_CosteHoraInterno_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Form invalida a Dispose para limpiar la lista de componentes.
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
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_CosteHoraInterno_T_General))
        Me.BtnFiltro = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.txtFiltro_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtFiltro_1 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.txtFormula_5 = New CLPTextBox.TextBoxEx
        Me.txtFormula_2 = New CLPTextBox.TextBoxEx
        Me.txtFormula_1 = New CLPTextBox.TextBoxEx
        Me.txtFormula_0 = New CLPTextBox.TextBoxEx
        Me.txtFormula_3 = New CLPTextBox.TextBoxEx
        Me.txtFormula_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.CmbFiltro_0 = New CLPComboBox.ComboBoxEx
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Btn_AccionFiltro = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesDel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesMod = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_Filtro = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtGastoAdd_1 = New CLPTextBox.TextBoxEx
        Me.txtGastoAdd_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.txtGastoAdd_7 = New CLPDateTimePicker.DateTimePickerEx
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.BtnDelGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnModGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_NewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewGastoNo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarTipGasto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNewGastoOK = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.txtGastoAdd_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.txtGastoAdd_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.txtGastoAdd_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.cmbGastoAdd_5 = New CLPComboBox.ComboBoxEx
        Me.txtGastoAdd_4 = New CLPTextBox.TextBoxEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.txtTipGasto_1 = New CLPTextBox.TextBoxEx
        Me.btnTipGasto_No = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtTipGasto_0 = New CLPTextBox.TextBoxEx
        Me.btnTipGasto_Ok = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Btn_AccionFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Filtro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.BtnDelGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnModGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_NewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGastoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarTipGasto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNewGastoOK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage3.SuspendLayout()
        CType(Me.btnTipGasto_No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTipGasto_Ok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.Btn_PartesDel)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesMod)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesAdd)
        Me.TlbTabla.Controls.Add(Me.Btn_Filtro)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Transparent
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
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Size = New System.Drawing.Size(933, 123)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2, Me.UiTabPage3})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.GroupBox3)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_3)
        Me.UiTabPage1.Controls.Add(Me.BtnFiltro)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.txtFiltro_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.txtFiltro_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.CmbFiltro_0)
        Me.UiTabPage1.Controls.Add(Me.txtFormula_4)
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
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 101)
        Me.UiTabPage1.Tag = "200"
        Me.UiTabPage1.Text = "Busqueda"
        Me.UiTabPage1.Controls.SetChildIndex(Me.ShapeContainer1, 0)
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
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.CmbFiltro_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx10, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFiltro_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFiltro_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx11, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx12, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnFiltro, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtFormula_3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx19, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(865, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(55, 30)
        Me.GroupBox1.Visible = False
        '
        'BtnFiltro
        '
        Me.BtnFiltro.Location = New System.Drawing.Point(285, 68)
        Me.BtnFiltro.Name = "BtnFiltro"
        Me.BtnFiltro.Size = New System.Drawing.Size(59, 21)
        Me.BtnFiltro.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltro.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnFiltro.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltro.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltro.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltro.TabIndex = 4324331
        Me.BtnFiltro.Tag = "personal"
        Me.BtnFiltro.Values.Text = "Buscar"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(249, 12)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx12.TabIndex = 21
        Me.LabelEx12.Text = "Fecha Hasta"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(148, 12)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx11.TabIndex = 20
        Me.LabelEx11.Text = "Fecha Desde"
        '
        'txtFiltro_2
        '
        Me.txtFiltro_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFiltro_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFiltro_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFiltro_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFiltro_2.Location = New System.Drawing.Point(246, 27)
        Me.txtFiltro_2.Name = "txtFiltro_2"
        Me.txtFiltro_2.Size = New System.Drawing.Size(98, 20)
        Me.txtFiltro_2.TabIndex = 19
        '
        'txtFiltro_1
        '
        Me.txtFiltro_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFiltro_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFiltro_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFiltro_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFiltro_1.Location = New System.Drawing.Point(145, 27)
        Me.txtFiltro_1.Name = "txtFiltro_1"
        Me.txtFiltro_1.Size = New System.Drawing.Size(98, 20)
        Me.txtFiltro_1.TabIndex = 18
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(692, 41)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx10.TabIndex = 17
        Me.LabelEx10.Text = "="
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(707, 24)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx9.TabIndex = 16
        Me.LabelEx9.Text = "Coste Hora Interno"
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
        Me.txtFormula_5.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtFormula_5.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtFormula_5.CbUserValues = Nothing
        Me.txtFormula_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_5.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_5.Location = New System.Drawing.Point(712, 38)
        Me.txtFormula_5.Name = "txtFormula_5"
        Me.txtFormula_5.Size = New System.Drawing.Size(100, 20)
        Me.txtFormula_5.TabIndex = 15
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
        Me.txtFormula_2.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtFormula_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtFormula_2.CbUserValues = Nothing
        Me.txtFormula_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_2.ForeColor = System.Drawing.Color.Red
        Me.txtFormula_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_2.Location = New System.Drawing.Point(608, 23)
        Me.txtFormula_2.Name = "txtFormula_2"
        Me.txtFormula_2.ReadOnly = True
        Me.txtFormula_2.Size = New System.Drawing.Size(67, 20)
        Me.txtFormula_2.TabIndex = 14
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
        Me.txtFormula_1.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtFormula_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtFormula_1.CbUserValues = Nothing
        Me.txtFormula_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_1.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_1.Location = New System.Drawing.Point(486, 23)
        Me.txtFormula_1.Name = "txtFormula_1"
        Me.txtFormula_1.Size = New System.Drawing.Size(67, 20)
        Me.txtFormula_1.TabIndex = 13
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
        Me.txtFormula_0.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtFormula_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtFormula_0.CbUserValues = Nothing
        Me.txtFormula_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_0.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_0.Location = New System.Drawing.Point(377, 23)
        Me.txtFormula_0.Name = "txtFormula_0"
        Me.txtFormula_0.Size = New System.Drawing.Size(67, 20)
        Me.txtFormula_0.TabIndex = 12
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
        Me.txtFormula_3.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtFormula_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtFormula_3.CbUserValues = Nothing
        Me.txtFormula_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_3.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_3.Location = New System.Drawing.Point(427, 53)
        Me.txtFormula_3.Name = "txtFormula_3"
        Me.txtFormula_3.Size = New System.Drawing.Size(44, 20)
        Me.txtFormula_3.TabIndex = 11
        '
        'txtFormula_4
        '
        Me.txtFormula_4.BackColor = System.Drawing.Color.White
        Me.txtFormula_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFormula_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula_4.CbBuscarEntidad = Nothing
        Me.txtFormula_4.CbBuscarPosicion = 0
        Me.txtFormula_4.CbDecimals = CType(2, Byte)
        Me.txtFormula_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFormula_4.CbEsRequerido = False
        Me.txtFormula_4.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtFormula_4.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtFormula_4.CbUserValues = Nothing
        Me.txtFormula_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFormula_4.ForeColor = System.Drawing.Color.Black
        Me.txtFormula_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFormula_4.Location = New System.Drawing.Point(599, 53)
        Me.txtFormula_4.Name = "txtFormula_4"
        Me.txtFormula_4.Size = New System.Drawing.Size(44, 20)
        Me.txtFormula_4.TabIndex = 10
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(456, 10)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx8.TabIndex = 9
        Me.LabelEx8.Text = "+"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(568, 10)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx7.TabIndex = 8
        Me.LabelEx7.Text = "+"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(535, 76)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx6.TabIndex = 7
        Me.LabelEx6.Text = "*"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(555, 74)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(139, 13)
        Me.LabelEx5.TabIndex = 6
        Me.LabelEx5.Text = "Nº Horas Convenio Año "
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(363, 74)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(168, 13)
        Me.LabelEx4.TabIndex = 5
        Me.LabelEx4.Text = "Nº de Trabajadores directos "
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(584, 8)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx3.TabIndex = 4
        Me.LabelEx3.Text = "Σ Gastos Generales "
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(469, 8)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx2.TabIndex = 3
        Me.LabelEx2.Text = "Seguridad Social "
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(360, 8)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx1.TabIndex = 2
        Me.LabelEx1.Text = "Σ Salarios Taller "
        '
        'CmbFiltro_0
        '
        Me.CmbFiltro_0.BackColor = System.Drawing.Color.White
        Me.CmbFiltro_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CmbFiltro_0.CbBuscarEntidad = Nothing
        Me.CmbFiltro_0.CbBuscarPosicion = 0
        Me.CmbFiltro_0.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numero
        Me.CmbFiltro_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFiltro_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CmbFiltro_0.ForeColor = System.Drawing.Color.Black
        Me.CmbFiltro_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.CmbFiltro_0.FormattingEnabled = True
        Me.CmbFiltro_0.Items.AddRange(New Object() {"C.H.I. Hoy", "C.H.I. Entre 2 Fechas"})
        Me.CmbFiltro_0.Location = New System.Drawing.Point(10, 26)
        Me.CmbFiltro_0.Name = "CmbFiltro_0"
        Me.CmbFiltro_0.Size = New System.Drawing.Size(129, 21)
        Me.CmbFiltro_0.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Btn_AccionFiltro)
        Me.GroupBox3.Location = New System.Drawing.Point(895, 39)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(25, 19)
        Me.GroupBox3.TabIndex = 107
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Acción"
        Me.GroupBox3.Visible = False
        '
        'Btn_AccionFiltro
        '
        Me.Btn_AccionFiltro.Location = New System.Drawing.Point(22, 25)
        Me.Btn_AccionFiltro.Name = "Btn_AccionFiltro"
        Me.Btn_AccionFiltro.Size = New System.Drawing.Size(77, 21)
        Me.Btn_AccionFiltro.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_AccionFiltro.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_AccionFiltro.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_AccionFiltro.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_AccionFiltro.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_AccionFiltro.TabIndex = 4324334
        Me.Btn_AccionFiltro.Tag = My.Resources.Resources.cadena
        Me.Btn_AccionFiltro.Values.Text = "Filtro"
        '
        'Btn_PartesDel
        '
        Me.Btn_PartesDel.Location = New System.Drawing.Point(228, 0)
        Me.Btn_PartesDel.Name = "Btn_PartesDel"
        Me.Btn_PartesDel.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesDel.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesDel.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesDel.TabIndex = 34
        Me.Btn_PartesDel.Values.Text = "Eliminar"
        '
        'Btn_PartesMod
        '
        Me.Btn_PartesMod.Location = New System.Drawing.Point(115, 0)
        Me.Btn_PartesMod.Name = "Btn_PartesMod"
        Me.Btn_PartesMod.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesMod.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesMod.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesMod.TabIndex = 33
        Me.Btn_PartesMod.Values.Text = "Modificar"
        '
        'Btn_PartesAdd
        '
        Me.Btn_PartesAdd.Location = New System.Drawing.Point(2, 0)
        Me.Btn_PartesAdd.Name = "Btn_PartesAdd"
        Me.Btn_PartesAdd.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesAdd.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesAdd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesAdd.TabIndex = 32
        Me.Btn_PartesAdd.Values.Text = "Nuevo"
        '
        'Btn_Filtro
        '
        Me.Btn_Filtro.Location = New System.Drawing.Point(1, 0)
        Me.Btn_Filtro.Name = "Btn_Filtro"
        Me.Btn_Filtro.Size = New System.Drawing.Size(111, 24)
        Me.Btn_Filtro.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_Filtro.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Filtro.TabIndex = 31
        Me.Btn_Filtro.Values.Text = "Filtro"
        Me.Btn_Filtro.Visible = False
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_1)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx18)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_7)
        Me.UiTabPage2.Controls.Add(Me.GroupBox4)
        Me.UiTabPage2.Controls.Add(Me.Btn_NewTipTarea)
        Me.UiTabPage2.Controls.Add(Me.BtnNewGastoNo)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarTipGasto)
        Me.UiTabPage2.Controls.Add(Me.BtnNewGastoOK)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_6)
        Me.UiTabPage2.Controls.Add(Me.LabelEx16)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx14)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx13)
        Me.UiTabPage2.Controls.Add(Me.cmbGastoAdd_5)
        Me.UiTabPage2.Controls.Add(Me.txtGastoAdd_4)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(931, 101)
        Me.UiTabPage2.TabIndex = 110
        Me.UiTabPage2.Text = "Coste Hora Interno"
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
        Me.txtGastoAdd_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtGastoAdd_1.CbUserValues = Nothing
        Me.txtGastoAdd_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_1.ForeColor = System.Drawing.Color.Black
        Me.txtGastoAdd_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_1.Location = New System.Drawing.Point(13, 24)
        Me.txtGastoAdd_1.Name = "txtGastoAdd_1"
        Me.txtGastoAdd_1.Size = New System.Drawing.Size(257, 20)
        Me.txtGastoAdd_1.TabIndex = 4324333
        '
        'txtGastoAdd_3
        '
        Me.txtGastoAdd_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGastoAdd_3.CbBuscarEntidad = Nothing
        Me.txtGastoAdd_3.CbBuscarPosicion = 0
        Me.txtGastoAdd_3.CbDecimals = CType(2, Byte)
        Me.txtGastoAdd_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtGastoAdd_3.CbEsRequerido = False
        Me.txtGastoAdd_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtGastoAdd_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtGastoAdd_3.CbUserValues = Nothing
        Me.txtGastoAdd_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_3.ForeColor = System.Drawing.Color.Red
        Me.txtGastoAdd_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_3.Location = New System.Drawing.Point(304, 24)
        Me.txtGastoAdd_3.Name = "txtGastoAdd_3"
        Me.txtGastoAdd_3.ReadOnly = True
        Me.txtGastoAdd_3.Size = New System.Drawing.Size(130, 20)
        Me.txtGastoAdd_3.TabIndex = 4324335
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(11, 52)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx18.TabIndex = 4324347
        Me.LabelEx18.Text = "Fecha"
        '
        'txtGastoAdd_7
        '
        Me.txtGastoAdd_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtGastoAdd_7.Location = New System.Drawing.Point(13, 68)
        Me.txtGastoAdd_7.Name = "txtGastoAdd_7"
        Me.txtGastoAdd_7.Size = New System.Drawing.Size(96, 20)
        Me.txtGastoAdd_7.TabIndex = 4324346
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BtnDelGasto)
        Me.GroupBox4.Controls.Add(Me.BtnNewGasto)
        Me.GroupBox4.Controls.Add(Me.BtnModGasto)
        Me.GroupBox4.Location = New System.Drawing.Point(880, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(40, 96)
        Me.GroupBox4.TabIndex = 110
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gastos Generales"
        Me.GroupBox4.Visible = False
        '
        'BtnDelGasto
        '
        Me.BtnDelGasto.Location = New System.Drawing.Point(23, 71)
        Me.BtnDelGasto.Name = "BtnDelGasto"
        Me.BtnDelGasto.Size = New System.Drawing.Size(77, 21)
        Me.BtnDelGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDelGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnDelGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDelGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDelGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDelGasto.TabIndex = 4324333
        Me.BtnDelGasto.Tag = My.Resources.Resources.cadena
        Me.BtnDelGasto.Values.Text = "Eliminar"
        '
        'BtnNewGasto
        '
        Me.BtnNewGasto.Location = New System.Drawing.Point(23, 31)
        Me.BtnNewGasto.Name = "BtnNewGasto"
        Me.BtnNewGasto.Size = New System.Drawing.Size(77, 21)
        Me.BtnNewGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGasto.TabIndex = 4324331
        Me.BtnNewGasto.Tag = My.Resources.Resources.cadena
        Me.BtnNewGasto.Values.Text = "Nuevo"
        '
        'BtnModGasto
        '
        Me.BtnModGasto.Location = New System.Drawing.Point(23, 51)
        Me.BtnModGasto.Name = "BtnModGasto"
        Me.BtnModGasto.Size = New System.Drawing.Size(77, 21)
        Me.BtnModGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnModGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnModGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnModGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnModGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnModGasto.TabIndex = 4324332
        Me.BtnModGasto.Tag = My.Resources.Resources.cadena
        Me.BtnModGasto.Values.Text = "Modificar"
        '
        'Btn_NewTipTarea
        '
        Me.Btn_NewTipTarea.Location = New System.Drawing.Point(437, 23)
        Me.Btn_NewTipTarea.Name = "Btn_NewTipTarea"
        Me.Btn_NewTipTarea.Size = New System.Drawing.Size(26, 21)
        Me.Btn_NewTipTarea.StateCommon.Back.Image = My.Resources.Resources.ToolBox
        Me.Btn_NewTipTarea.StateDisabled.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_NewTipTarea.StateNormal.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_NewTipTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_NewTipTarea.StatePressed.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_NewTipTarea.StateTracking.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_NewTipTarea.TabIndex = 4324345
        Me.Btn_NewTipTarea.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.Btn_NewTipTarea, "Nuevo tipo de gasto")
        Me.Btn_NewTipTarea.Values.Text = My.Resources.Resources.cadena
        '
        'BtnNewGastoNo
        '
        Me.BtnNewGastoNo.Location = New System.Drawing.Point(796, 68)
        Me.BtnNewGastoNo.Name = "BtnNewGastoNo"
        Me.BtnNewGastoNo.Size = New System.Drawing.Size(58, 21)
        Me.BtnNewGastoNo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoNo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGastoNo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoNo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoNo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoNo.TabIndex = 4324332
        Me.BtnNewGastoNo.Tag = "CfgContador"
        Me.BtnNewGastoNo.Values.Text = "Cancelar"
        '
        'BtnBuscarTipGasto
        '
        Me.BtnBuscarTipGasto.Location = New System.Drawing.Point(276, 24)
        Me.BtnBuscarTipGasto.Name = "BtnBuscarTipGasto"
        Me.BtnBuscarTipGasto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarTipGasto.StateCommon.Back.Image = My.Resources.Resources.view15
        Me.BtnBuscarTipGasto.StateDisabled.Back.Image = My.Resources.Resources.view15
        Me.BtnBuscarTipGasto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTipGasto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTipGasto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTipGasto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTipGasto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTipGasto.StatePressed.Back.Image = My.Resources.Resources.view15
        Me.BtnBuscarTipGasto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTipGasto.StateTracking.Back.Image = My.Resources.Resources.view15
        Me.BtnBuscarTipGasto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTipGasto.TabIndex = 4324344
        Me.BtnBuscarTipGasto.Tag = "tipgastosgenerales"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarTipGasto, "Buscar tipo de gasto")
        Me.BtnBuscarTipGasto.Values.Text = My.Resources.Resources.cadena
        '
        'BtnNewGastoOK
        '
        Me.BtnNewGastoOK.Location = New System.Drawing.Point(732, 68)
        Me.BtnNewGastoOK.Name = "BtnNewGastoOK"
        Me.BtnNewGastoOK.Size = New System.Drawing.Size(58, 21)
        Me.BtnNewGastoOK.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoOK.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnNewGastoOK.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoOK.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoOK.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNewGastoOK.TabIndex = 4324331
        Me.BtnNewGastoOK.Tag = "CfgContador"
        Me.BtnNewGastoOK.Values.Text = "Aceptar"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(245, 52)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx17.TabIndex = 4324343
        Me.LabelEx17.Text = "Importe Anual"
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
        Me.txtGastoAdd_6.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtGastoAdd_6.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtGastoAdd_6.CbUserValues = Nothing
        Me.txtGastoAdd_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_6.ForeColor = System.Drawing.Color.Black
        Me.txtGastoAdd_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_6.Location = New System.Drawing.Point(248, 68)
        Me.txtGastoAdd_6.Name = "txtGastoAdd_6"
        Me.txtGastoAdd_6.Size = New System.Drawing.Size(84, 20)
        Me.txtGastoAdd_6.TabIndex = 4324337
        Me.txtGastoAdd_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(116, 52)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx16.TabIndex = 4324342
        Me.LabelEx16.Text = "Periodicidad"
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
        Me.txtGastoAdd_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtGastoAdd_0.CbUserValues = Nothing
        Me.txtGastoAdd_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_0.ForeColor = System.Drawing.Color.Red
        Me.txtGastoAdd_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_0.Location = New System.Drawing.Point(22, 24)
        Me.txtGastoAdd_0.Name = "txtGastoAdd_0"
        Me.txtGastoAdd_0.ReadOnly = True
        Me.txtGastoAdd_0.Size = New System.Drawing.Size(23, 20)
        Me.txtGastoAdd_0.TabIndex = 0
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(469, 8)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx15.TabIndex = 4324341
        Me.LabelEx15.Text = "Importe"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(292, 8)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx14.TabIndex = 4324340
        Me.LabelEx14.Text = "Tipo de Gasto"
        '
        'txtGastoAdd_2
        '
        Me.txtGastoAdd_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtGastoAdd_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGastoAdd_2.CbBuscarEntidad = Nothing
        Me.txtGastoAdd_2.CbBuscarPosicion = 0
        Me.txtGastoAdd_2.CbDecimals = CType(2, Byte)
        Me.txtGastoAdd_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtGastoAdd_2.CbEsRequerido = False
        Me.txtGastoAdd_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtGastoAdd_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtGastoAdd_2.CbUserValues = Nothing
        Me.txtGastoAdd_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_2.ForeColor = System.Drawing.Color.Red
        Me.txtGastoAdd_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_2.Location = New System.Drawing.Point(304, 24)
        Me.txtGastoAdd_2.Name = "txtGastoAdd_2"
        Me.txtGastoAdd_2.ReadOnly = True
        Me.txtGastoAdd_2.Size = New System.Drawing.Size(31, 20)
        Me.txtGastoAdd_2.TabIndex = 4324334
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(19, 8)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx13.TabIndex = 4324339
        Me.LabelEx13.Text = "Gasto"
        '
        'cmbGastoAdd_5
        '
        Me.cmbGastoAdd_5.BackColor = System.Drawing.Color.White
        Me.cmbGastoAdd_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbGastoAdd_5.CbBuscarEntidad = Nothing
        Me.cmbGastoAdd_5.CbBuscarPosicion = 0
        Me.cmbGastoAdd_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numero
        Me.cmbGastoAdd_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGastoAdd_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbGastoAdd_5.ForeColor = System.Drawing.Color.Black
        Me.cmbGastoAdd_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbGastoAdd_5.FormattingEnabled = True
        Me.cmbGastoAdd_5.Location = New System.Drawing.Point(114, 68)
        Me.cmbGastoAdd_5.Name = "cmbGastoAdd_5"
        Me.cmbGastoAdd_5.Size = New System.Drawing.Size(126, 21)
        Me.cmbGastoAdd_5.TabIndex = 4324338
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
        Me.txtGastoAdd_4.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtGastoAdd_4.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtGastoAdd_4.CbUserValues = Nothing
        Me.txtGastoAdd_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtGastoAdd_4.ForeColor = System.Drawing.Color.Black
        Me.txtGastoAdd_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtGastoAdd_4.Location = New System.Drawing.Point(472, 24)
        Me.txtGastoAdd_4.Name = "txtGastoAdd_4"
        Me.txtGastoAdd_4.Size = New System.Drawing.Size(55, 20)
        Me.txtGastoAdd_4.TabIndex = 4324336
        Me.txtGastoAdd_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx22)
        Me.UiTabPage3.Controls.Add(Me.txtTipGasto_1)
        Me.UiTabPage3.Controls.Add(Me.btnTipGasto_No)
        Me.UiTabPage3.Controls.Add(Me.txtTipGasto_0)
        Me.UiTabPage3.Controls.Add(Me.btnTipGasto_Ok)
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(931, 101)
        Me.UiTabPage3.TabIndex = 275
        Me.UiTabPage3.Text = "Nuevo Gasto General"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(6, 13)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx22.TabIndex = 4324339
        Me.LabelEx22.Text = "Tipo de Gasto"
        '
        'txtTipGasto_1
        '
        Me.txtTipGasto_1.BackColor = System.Drawing.Color.White
        Me.txtTipGasto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTipGasto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipGasto_1.CbBuscarEntidad = Nothing
        Me.txtTipGasto_1.CbBuscarPosicion = 0
        Me.txtTipGasto_1.CbDecimals = CType(2, Byte)
        Me.txtTipGasto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTipGasto_1.CbEsRequerido = False
        Me.txtTipGasto_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtTipGasto_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtTipGasto_1.CbUserValues = Nothing
        Me.txtTipGasto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTipGasto_1.ForeColor = System.Drawing.Color.Black
        Me.txtTipGasto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTipGasto_1.Location = New System.Drawing.Point(9, 29)
        Me.txtTipGasto_1.Name = "txtTipGasto_1"
        Me.txtTipGasto_1.Size = New System.Drawing.Size(285, 20)
        Me.txtTipGasto_1.TabIndex = 4324333
        '
        'btnTipGasto_No
        '
        Me.btnTipGasto_No.Location = New System.Drawing.Point(800, 69)
        Me.btnTipGasto_No.Name = "btnTipGasto_No"
        Me.btnTipGasto_No.Size = New System.Drawing.Size(61, 21)
        Me.btnTipGasto_No.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_No.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnTipGasto_No.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_No.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_No.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_No.TabIndex = 4324332
        Me.btnTipGasto_No.Tag = "CfgContador"
        Me.btnTipGasto_No.Values.Text = "Cancelar"
        '
        'txtTipGasto_0
        '
        Me.txtTipGasto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTipGasto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTipGasto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipGasto_0.CbBuscarEntidad = Nothing
        Me.txtTipGasto_0.CbBuscarPosicion = 0
        Me.txtTipGasto_0.CbDecimals = CType(2, Byte)
        Me.txtTipGasto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTipGasto_0.CbEsRequerido = False
        Me.txtTipGasto_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtTipGasto_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtTipGasto_0.CbUserValues = Nothing
        Me.txtTipGasto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTipGasto_0.ForeColor = System.Drawing.Color.Red
        Me.txtTipGasto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTipGasto_0.Location = New System.Drawing.Point(9, 29)
        Me.txtTipGasto_0.Name = "txtTipGasto_0"
        Me.txtTipGasto_0.ReadOnly = True
        Me.txtTipGasto_0.Size = New System.Drawing.Size(23, 20)
        Me.txtTipGasto_0.TabIndex = 0
        '
        'btnTipGasto_Ok
        '
        Me.btnTipGasto_Ok.Location = New System.Drawing.Point(733, 69)
        Me.btnTipGasto_Ok.Name = "btnTipGasto_Ok"
        Me.btnTipGasto_Ok.Size = New System.Drawing.Size(61, 21)
        Me.btnTipGasto_Ok.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_Ok.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnTipGasto_Ok.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_Ok.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_Ok.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnTipGasto_Ok.TabIndex = 4324331
        Me.btnTipGasto_Ok.Tag = "CfgContador"
        Me.btnTipGasto_Ok.Values.Text = "Aceptar"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(10, 10)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(109, 13)
        Me.LabelEx19.TabIndex = 4324332
        Me.LabelEx19.Text = "Tipo de Busqueda "
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(931, 101)
        Me.ShapeContainer1.TabIndex = 4324333
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 367
        Me.LineShape2.X2 = 692
        Me.LineShape2.Y1 = 48
        Me.LineShape2.Y2 = 48
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 353
        Me.LineShape1.X2 = 353
        Me.LineShape1.Y1 = 7
        Me.LineShape1.Y2 = 86
        '
        'EA_CosteHoraInterno_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.SinEspacio
        Me.ClientSize = New System.Drawing.Size(933, 677)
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
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Btn_AccionFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Filtro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.BtnDelGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnModGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_NewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGastoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarTipGasto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNewGastoOK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.btnTipGasto_No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTipGasto_Ok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmbFiltro_0 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents txtFormula_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtFormula_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtFormula_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtFormula_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtFormula_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtFormula_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents txtFiltro_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtFiltro_1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents BtnFiltro As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_AccionFiltro As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesDel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesMod As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Filtro As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents txtGastoAdd_7 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents Btn_NewTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarTipGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents cmbGastoAdd_5 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtGastoAdd_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtGastoAdd_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtGastoAdd_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtGastoAdd_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtGastoAdd_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnNewGastoNo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNewGastoOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtGastoAdd_0 As CLPTextBox.TextBoxEx
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDelGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnNewGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnModGasto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents txtTipGasto_1 As CLPTextBox.TextBoxEx
    Friend WithEvents btnTipGasto_No As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnTipGasto_Ok As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtTipGasto_0 As CLPTextBox.TextBoxEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
