Partial Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. No lo modifique
    'con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracionResidencia))
        Me.KrNavConfiguracion = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.KrPageDatosGenerales = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCerrarDatGen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptarDatGen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEliminarDatGen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEditarDatGen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnNuevoDatGen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtNuevasPlazas = New CLPTextBox.TextBoxEx
        Me.brnAñadirPlazas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnGenerarPlazas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_25 = New CLPTextBox.TextBoxEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.text_24 = New CLPTextBox.TextBoxEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.text_23 = New CLPTextBox.TextBoxEx
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.text_21 = New CLPTextBox.TextBoxEx
        Me.LabelEx29 = New CLPLabel.LabelEx
        Me.text_22 = New CLPTextBox.TextBoxEx
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.text_20 = New CLPTextBox.TextBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.text_19 = New CLPTextBox.TextBoxEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.text_18 = New CLPTextBox.TextBoxEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.text_12 = New CLPTextBox.TextBoxEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.text_13 = New CLPTextBox.TextBoxEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.text_16 = New CLPTextBox.TextBoxEx
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.text_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.KrPageCfgHabitaciones = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.TDBGridPlantas = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEliminar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEditar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnNuevo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.JTab = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chkGenerarAutomaticamente = New CLPCheckBox.CheckBoxEx
        Me.txtNumHabitaciones = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txtDescripcion = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.GrupoHabitaciones = New System.Windows.Forms.GroupBox
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.cmbTipPlazaPredefinida = New CLPComboBox.ComboBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.cmbTipHabitacionPredefinida = New CLPComboBox.ComboBoxEx
        Me.txtNumPlazasPredefinidas = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.TrueDBDropdownTipHabitacion = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown
        Me.TDBGridHabitaciones = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Label2 = New System.Windows.Forms.Label
        Me.TrueDBDropdownTipPlaza = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown
        Me.TDBGridPlazas = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Label3 = New System.Windows.Forms.Label
        Me.KrPageCfgComedores = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.TDBGridComedores = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCancelarComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptarComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEliminarComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEditarComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnNuevoComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.JTabComedores = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.btnCancelarComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAceptarComedores = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.cmbPlanta = New CLPComboBox.ComboBoxEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.GroupBoxComedores = New System.Windows.Forms.GroupBox
        Me.txtNumPuestosPredefinidos = New CLPTextBox.TextBoxEx
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.cmbtipcomedor = New CLPComboBox.ComboBoxEx
        Me.chkGenerarComedores = New CLPCheckBox.CheckBoxEx
        Me.txtNumeroMesas = New CLPTextBox.TextBoxEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.txtDescripcionComedor = New CLPTextBox.TextBoxEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.TrueDBDropdownTipEstadoMesaPuesto = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown
        Me.TDBGridMesas = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.TDBGridPuestos = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.KrNavConfiguracion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrNavConfiguracion.SuspendLayout()
        CType(Me.KrPageDatosGenerales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrPageDatosGenerales.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.TBtnCerrarDatGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptarDatGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminarDatGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditarDatGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevoDatGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.brnAñadirPlazas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnGenerarPlazas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrPageCfgHabitaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrPageCfgHabitaciones.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGridPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupoHabitaciones.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.TrueDBDropdownTipHabitacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridHabitaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrueDBDropdownTipPlaza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridPlazas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrPageCfgComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrPageCfgComedores.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.TDBGridComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.TBtnCancelarComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptarComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminarComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditarComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevoComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTabComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTabComedores.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.btnCancelarComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptarComedores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxComedores.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.TrueDBDropdownTipEstadoMesaPuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridMesas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridPuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KrNavConfiguracion
        '
        Me.KrNavConfiguracion.Bar.CheckButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.KrNavConfiguracion.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KrNavConfiguracion.Button.CloseButton.UniqueName = "9AF91CDFA4AD4A6D9AF91CDFA4AD4A6D"
        Me.KrNavConfiguracion.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KrNavConfiguracion.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KrNavConfiguracion.Button.ContextButton.UniqueName = "5EBAA2991E694DE15EBAA2991E694DE1"
        Me.KrNavConfiguracion.Button.NextButton.UniqueName = "904F942A67634BE6904F942A67634BE6"
        Me.KrNavConfiguracion.Button.PreviousButton.UniqueName = "E057D5F18E6741F6E057D5F18E6741F6"
        Me.KrNavConfiguracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KrNavConfiguracion.Location = New System.Drawing.Point(0, 0)
        Me.KrNavConfiguracion.Name = "KrNavConfiguracion"
        Me.KrNavConfiguracion.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarRibbonTabGroup
        Me.KrNavConfiguracion.PageBackStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KrNavConfiguracion.Pages.Add(Me.KrPageDatosGenerales)
        Me.KrNavConfiguracion.Pages.Add(Me.KrPageCfgHabitaciones)
        Me.KrNavConfiguracion.Pages.Add(Me.KrPageCfgComedores)
        Me.KrNavConfiguracion.SelectedIndex = 0
        Me.KrNavConfiguracion.Size = New System.Drawing.Size(965, 780)
        Me.KrNavConfiguracion.TabIndex = 1
        Me.KrNavConfiguracion.Text = "KryptonNavigator1"
        '
        'KrPageDatosGenerales
        '
        Me.KrPageDatosGenerales.Controls.Add(Me.SplitContainer7)
        Me.KrPageDatosGenerales.ImageSmall = CType(resources.GetObject("KrPageDatosGenerales.ImageSmall"), System.Drawing.Image)
        Me.KrPageDatosGenerales.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrPageDatosGenerales.Name = "KrPageDatosGenerales"
        Me.KrPageDatosGenerales.Size = New System.Drawing.Size(963, 754)
        Me.KrPageDatosGenerales.Text = "Datos Generales"
        Me.KrPageDatosGenerales.UniqueName = "16E0328B354749DA16E0328B354749DA"
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.KryptonPanel2)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer7.Panel2.Controls.Add(Me.txtNuevasPlazas)
        Me.SplitContainer7.Panel2.Controls.Add(Me.brnAñadirPlazas)
        Me.SplitContainer7.Panel2.Controls.Add(Me.btnGenerarPlazas)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_25)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx26)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_24)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx27)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_23)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx28)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_21)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx29)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_22)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx30)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_20)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx16)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_19)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx17)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_17)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx24)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_18)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx18)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_12)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx19)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_13)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx20)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_14)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx21)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_15)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx22)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_16)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx36)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx23)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_11)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx25)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_10)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx15)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_9)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx14)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx13)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx12)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx11)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx10)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx9)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx7)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer7.Panel2.Controls.Add(Me.LabelEx6)
        Me.SplitContainer7.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer7.Size = New System.Drawing.Size(963, 754)
        Me.SplitContainer7.SplitterDistance = 27
        Me.SplitContainer7.TabIndex = 0
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.TBtnCerrarDatGen)
        Me.KryptonPanel2.Controls.Add(Me.TBtnAceptarDatGen)
        Me.KryptonPanel2.Controls.Add(Me.TBtnEliminarDatGen)
        Me.KryptonPanel2.Controls.Add(Me.TBtnEditarDatGen)
        Me.KryptonPanel2.Controls.Add(Me.TBtnNuevoDatGen)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(963, 25)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanel2.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanel2.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanel2.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanel2.TabIndex = 162
        '
        'TBtnCerrarDatGen
        '
        Me.TBtnCerrarDatGen.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrarDatGen.Location = New System.Drawing.Point(67, 3)
        Me.TBtnCerrarDatGen.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrarDatGen.Name = "TBtnCerrarDatGen"
        Me.TBtnCerrarDatGen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnCerrarDatGen.Size = New System.Drawing.Size(56, 21)
        Me.TBtnCerrarDatGen.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrarDatGen.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrarDatGen.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrarDatGen.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrarDatGen.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrarDatGen.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrarDatGen.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrarDatGen.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrarDatGen.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrarDatGen.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrarDatGen.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrarDatGen.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrarDatGen.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrarDatGen.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrarDatGen.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrarDatGen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrarDatGen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrarDatGen.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrarDatGen.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrarDatGen.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrarDatGen.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrarDatGen.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrarDatGen.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrarDatGen.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrarDatGen.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrarDatGen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrarDatGen.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrarDatGen.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrarDatGen.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrarDatGen.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrarDatGen.TabIndex = 11
        Me.TBtnCerrarDatGen.Values.Text = "Cerrar"
        '
        'TBtnAceptarDatGen
        '
        Me.TBtnAceptarDatGen.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptarDatGen.Location = New System.Drawing.Point(3, 3)
        Me.TBtnAceptarDatGen.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptarDatGen.Name = "TBtnAceptarDatGen"
        Me.TBtnAceptarDatGen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnAceptarDatGen.Size = New System.Drawing.Size(64, 21)
        Me.TBtnAceptarDatGen.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptarDatGen.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptarDatGen.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptarDatGen.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptarDatGen.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptarDatGen.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptarDatGen.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptarDatGen.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptarDatGen.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptarDatGen.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptarDatGen.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptarDatGen.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptarDatGen.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptarDatGen.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptarDatGen.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptarDatGen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptarDatGen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptarDatGen.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptarDatGen.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptarDatGen.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptarDatGen.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptarDatGen.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptarDatGen.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptarDatGen.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptarDatGen.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptarDatGen.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptarDatGen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptarDatGen.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptarDatGen.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptarDatGen.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptarDatGen.TabIndex = 10
        Me.TBtnAceptarDatGen.Values.Text = "Aceptar"
        '
        'TBtnEliminarDatGen
        '
        Me.TBtnEliminarDatGen.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEliminarDatGen.Location = New System.Drawing.Point(256, 3)
        Me.TBtnEliminarDatGen.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEliminarDatGen.Name = "TBtnEliminarDatGen"
        Me.TBtnEliminarDatGen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnEliminarDatGen.Size = New System.Drawing.Size(64, 21)
        Me.TBtnEliminarDatGen.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarDatGen.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarDatGen.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarDatGen.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarDatGen.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminarDatGen.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminarDatGen.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarDatGen.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminarDatGen.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminarDatGen.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminarDatGen.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarDatGen.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarDatGen.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarDatGen.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarDatGen.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminarDatGen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminarDatGen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarDatGen.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminarDatGen.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminarDatGen.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminarDatGen.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminarDatGen.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarDatGen.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarDatGen.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarDatGen.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarDatGen.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminarDatGen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminarDatGen.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarDatGen.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminarDatGen.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminarDatGen.TabIndex = 9
        Me.TBtnEliminarDatGen.Values.Text = "Eliminar"
        '
        'TBtnEditarDatGen
        '
        Me.TBtnEditarDatGen.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEditarDatGen.Location = New System.Drawing.Point(184, 3)
        Me.TBtnEditarDatGen.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEditarDatGen.Name = "TBtnEditarDatGen"
        Me.TBtnEditarDatGen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnEditarDatGen.Size = New System.Drawing.Size(70, 21)
        Me.TBtnEditarDatGen.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditarDatGen.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditarDatGen.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditarDatGen.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditarDatGen.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditarDatGen.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditarDatGen.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditarDatGen.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditarDatGen.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditarDatGen.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditarDatGen.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditarDatGen.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditarDatGen.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditarDatGen.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditarDatGen.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditarDatGen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditarDatGen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditarDatGen.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditarDatGen.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditarDatGen.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditarDatGen.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditarDatGen.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditarDatGen.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditarDatGen.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditarDatGen.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditarDatGen.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditarDatGen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditarDatGen.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditarDatGen.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditarDatGen.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditarDatGen.TabIndex = 8
        Me.TBtnEditarDatGen.Values.Text = "Modificar"
        '
        'TBtnNuevoDatGen
        '
        Me.TBtnNuevoDatGen.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnNuevoDatGen.Location = New System.Drawing.Point(126, 3)
        Me.TBtnNuevoDatGen.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnNuevoDatGen.Name = "TBtnNuevoDatGen"
        Me.TBtnNuevoDatGen.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnNuevoDatGen.Size = New System.Drawing.Size(58, 21)
        Me.TBtnNuevoDatGen.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevoDatGen.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevoDatGen.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevoDatGen.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevoDatGen.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevoDatGen.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevoDatGen.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevoDatGen.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevoDatGen.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevoDatGen.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevoDatGen.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevoDatGen.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevoDatGen.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevoDatGen.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevoDatGen.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevoDatGen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevoDatGen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevoDatGen.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevoDatGen.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevoDatGen.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevoDatGen.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevoDatGen.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevoDatGen.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevoDatGen.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevoDatGen.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevoDatGen.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevoDatGen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevoDatGen.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevoDatGen.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevoDatGen.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevoDatGen.TabIndex = 7
        Me.TBtnNuevoDatGen.Values.Text = "Nuevo"
        '
        'txtNuevasPlazas
        '
        Me.txtNuevasPlazas.BackColor = System.Drawing.Color.White
        Me.txtNuevasPlazas.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNuevasPlazas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNuevasPlazas.CbBuscarEntidad = Nothing
        Me.txtNuevasPlazas.CbBuscarPosicion = 0
        Me.txtNuevasPlazas.CbDecimals = CType(2, Byte)
        Me.txtNuevasPlazas.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNuevasPlazas.CbEsRequerido = False
        Me.txtNuevasPlazas.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtNuevasPlazas.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtNuevasPlazas.CbUserValues = Nothing
        Me.txtNuevasPlazas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNuevasPlazas.ForeColor = System.Drawing.Color.Black
        Me.txtNuevasPlazas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNuevasPlazas.Location = New System.Drawing.Point(691, 315)
        Me.txtNuevasPlazas.MaxLength = 4
        Me.txtNuevasPlazas.Name = "txtNuevasPlazas"
        Me.txtNuevasPlazas.Size = New System.Drawing.Size(48, 20)
        Me.txtNuevasPlazas.TabIndex = 406
        Me.txtNuevasPlazas.Tag = "16"
        Me.txtNuevasPlazas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'brnAñadirPlazas
        '
        Me.brnAñadirPlazas.Location = New System.Drawing.Point(746, 314)
        Me.brnAñadirPlazas.Name = "brnAñadirPlazas"
        Me.brnAñadirPlazas.Size = New System.Drawing.Size(124, 21)
        Me.brnAñadirPlazas.TabIndex = 405
        Me.brnAñadirPlazas.Values.Text = "Añadir nuevas plazas"
        '
        'btnGenerarPlazas
        '
        Me.btnGenerarPlazas.Location = New System.Drawing.Point(746, 278)
        Me.btnGenerarPlazas.Name = "btnGenerarPlazas"
        Me.btnGenerarPlazas.Size = New System.Drawing.Size(124, 20)
        Me.btnGenerarPlazas.TabIndex = 405
        Me.btnGenerarPlazas.Values.Text = "Generar Plazas"
        '
        'text_25
        '
        Me.text_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = Nothing
        Me.text_25.CbBuscarPosicion = 0
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_25.CbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(487, 474)
        Me.text_25.MaxLength = 12
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(162, 20)
        Me.text_25.TabIndex = 399
        Me.text_25.Tag = "25"
        Me.text_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(484, 458)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(132, 13)
        Me.LabelEx26.TabIndex = 404
        Me.LabelEx26.Text = "Cuenta Cont. Compras"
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
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(297, 526)
        Me.text_24.MaxLength = 12
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(162, 20)
        Me.text_24.TabIndex = 398
        Me.text_24.Tag = "24"
        Me.text_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(298, 509)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(126, 13)
        Me.LabelEx27.TabIndex = 403
        Me.LabelEx27.Text = "Cuenta Cont. IVA Sop"
        '
        'text_23
        '
        Me.text_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = Nothing
        Me.text_23.CbBuscarPosicion = 0
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_23.CbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Red
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(297, 474)
        Me.text_23.MaxLength = 12
        Me.text_23.Name = "text_23"
        Me.text_23.ReadOnly = True
        Me.text_23.Size = New System.Drawing.Size(162, 20)
        Me.text_23.TabIndex = 397
        Me.text_23.Tag = "23"
        Me.text_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(298, 458)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(130, 13)
        Me.LabelEx28.TabIndex = 402
        Me.LabelEx28.Text = "Cuenta Cont. IVA Rep."
        '
        'text_21
        '
        Me.text_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_21.CbBuscarEntidad = Nothing
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbDecimals = CType(2, Byte)
        Me.text_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_21.CbEsRequerido = False
        Me.text_21.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Red
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(102, 474)
        Me.text_21.MaxLength = 12
        Me.text_21.Name = "text_21"
        Me.text_21.ReadOnly = True
        Me.text_21.Size = New System.Drawing.Size(162, 20)
        Me.text_21.TabIndex = 395
        Me.text_21.Tag = "21"
        Me.text_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(102, 458)
        Me.LabelEx29.Name = "LabelEx29"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
