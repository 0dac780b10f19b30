Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnCnPago = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCliBanco = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarclidomiciliofact = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbpedventaanexo_4 = New CLPComboBox.ComboBoxEx
        Me.cmbpedventaanexo_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.cmbpedventaanexo_2 = New CLPComboBox.ComboBoxEx
        Me.LabelEx29 = New CLPLabel.LabelEx
        Me.txtpedventaanexo_0 = New CLPTextBox.TextBoxEx
        Me.txtpedventaanexo_1 = New CLPTextBox.TextBoxEx
        Me.txtpedventaanexo_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.Btn_Pry = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx62 = New CLPLabel.LabelEx
        Me.txtpedventalinea_21 = New CLPTextBox.TextBoxEx
        Me.LabelEx61 = New CLPLabel.LabelEx
        Me.txtpedventalinea_20 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx57 = New CLPLabel.LabelEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.LabelEx48 = New CLPLabel.LabelEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.txtpedventalinea_18 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_19 = New CLPTextBox.TextBoxEx
        Me.chkpedventalinea_17 = New CLPCheckBox.CheckBoxEx
        Me.txtpedventalinea_7 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_8 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_13 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_6 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_9 = New CLPTextBox.TextBoxEx
        Me.cmbpedventalinea_16 = New CLPComboBox.ComboBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.txtpedventalinea_5 = New CLPTextBox.TextBoxEx
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtpedventalinea_15 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_4 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_12 = New CLPTextBox.TextBoxEx
        Me.cmbpedventalinea_11 = New CLPComboBox.ComboBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.txtpedventalinea_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton
        Me.BtnBuscarPreLinea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.txtpedventalinea_3 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.txtpedventalinea_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.txtpedventalinea_1 = New CLPTextBox.TextBoxEx
        Me.txtpedventalinea_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtpedventatransporte_10 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_9 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_8 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_7 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_6 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_5 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_4 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_3 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_2 = New CLPTextBox.TextBoxEx
        Me.txtpedventatransporte_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx39 = New CLPLabel.LabelEx
        Me.txtpedventatransporte_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx40 = New CLPLabel.LabelEx
        Me.LabelEx41 = New CLPLabel.LabelEx
        Me.LabelEx42 = New CLPLabel.LabelEx
        Me.LabelEx43 = New CLPLabel.LabelEx
        Me.LabelEx44 = New CLPLabel.LabelEx
        Me.LabelEx45 = New CLPLabel.LabelEx
        Me.LabelEx46 = New CLPLabel.LabelEx
        Me.LabelEx47 = New CLPLabel.LabelEx
        Me.text_6 = New CLPComboBox.ComboBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.text_16 = New CLPTextBox.TextBoxEx
        Me.text_19 = New CLPTextBox.TextBoxEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.text_12 = New CLPTextBox.TextBoxEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.text_13 = New CLPComboBox.ComboBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.LabelEx37 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.text_8 = New CLPComboBox.ComboBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.text_18 = New CLPTextBox.TextBoxEx
        Me.text_30 = New CLPTextBox.TextBoxEx
        Me.text_20 = New CLPTextBox.TextBoxEx
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.text_31 = New CLPTextBox.TextBoxEx
        Me.text_21 = New CLPTextBox.TextBoxEx
        Me.text_29 = New CLPTextBox.TextBoxEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.text_22 = New CLPTextBox.TextBoxEx
        Me.text_23 = New CLPTextBox.TextBoxEx
        Me.LabelEx38 = New CLPLabel.LabelEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.LabelEx50 = New CLPLabel.LabelEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.LabelEx52 = New CLPLabel.LabelEx
        Me.LabelEx53 = New CLPLabel.LabelEx
        Me.LabelEx49 = New CLPLabel.LabelEx
        Me.LabelEx54 = New CLPLabel.LabelEx
        Me.LabelEx55 = New CLPLabel.LabelEx
        Me.LabelEx56 = New CLPLabel.LabelEx
        Me.LabelEx58 = New CLPLabel.LabelEx
        Me.LabelEx59 = New CLPLabel.LabelEx
        Me.LabelEx60 = New CLPLabel.LabelEx
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.text_24 = New CLPTextBox.TextBoxEx
        Me.text_26 = New CLPTextBox.TextBoxEx
        Me.text_25 = New CLPTextBox.TextBoxEx
        Me.text_27 = New CLPTextBox.TextBoxEx
        Me.LabelEx68 = New CLPLabel.LabelEx
        Me.text_28 = New CLPTextBox.TextBoxEx
        Me.LabelEx69 = New CLPLabel.LabelEx
        Me.LabelEx70 = New CLPLabel.LabelEx
        Me.LabelEx71 = New CLPLabel.LabelEx
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPreLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.SplitterDistance = 120
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 613)
        Me.SplitContainer3.SplitterDistance = 220
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.Location = New System.Drawing.Point(260, 2)
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.Size = New System.Drawing.Size(69, 21)
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnImprimirCuadricula
        '
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_24)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarclidomiciliofact)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_25)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_27)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx68)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_28)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx69)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx70)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx71)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx17)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_29)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_21)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliBanco)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_31)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnCnPago)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_30)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCfgContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_20)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx30)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx14)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx10)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliente)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 120)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(972, 220)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'bntBarFicha
        '
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.Transparent
        Me.bntBarFicha.GroupsBackgroundFormatStyle.ForeColorAlphaMode = CType(2, Janus.Windows.ButtonBar.AlphaMode)
        Me.bntBarFicha.HoverGroupFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverGroupFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.HoverItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.SelectedItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.bntBarFicha.SelectedItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.bntBarFicha.SelectedItemFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.SelectedItemFormatStyle.FontItalic = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 120)
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.text_10)
        Me.Panel1.Controls.Add(Me.LabelEx60)
        Me.Panel1.Controls.Add(Me.LabelEx59)
        Me.Panel1.Controls.Add(Me.LabelEx58)
        Me.Panel1.Controls.Add(Me.LabelEx56)
        Me.Panel1.Controls.Add(Me.LabelEx55)
        Me.Panel1.Controls.Add(Me.LabelEx49)
        Me.Panel1.Controls.Add(Me.LabelEx54)
        Me.Panel1.Controls.Add(Me.LabelEx50)
        Me.Panel1.Controls.Add(Me.LabelEx51)
        Me.Panel1.Controls.Add(Me.LabelEx52)
        Me.Panel1.Controls.Add(Me.LabelEx53)
        Me.Panel1.Controls.Add(Me.text_22)
        Me.Panel1.Controls.Add(Me.text_23)
        Me.Panel1.Controls.Add(Me.LabelEx38)
        Me.Panel1.Controls.Add(Me.text_9)
        Me.Panel1.Controls.Add(Me.text_15)
        Me.Panel1.Controls.Add(Me.text_18)
        Me.Panel1.Controls.Add(Me.text_17)
        Me.Panel1.Controls.Add(Me.LabelEx11)
        Me.Panel1.Controls.Add(Me.text_16)
        Me.Panel1.Controls.Add(Me.text_19)
        Me.Panel1.Controls.Add(Me.text_14)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.LabelEx5)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.text_12)
        Me.Panel1.Controls.Add(Me.text_11)
        Me.Panel1.Controls.Add(Me.text_13)
        Me.Panel1.Controls.Add(Me.LabelEx7)
        Me.Panel1.Controls.Add(Me.LabelEx32)
        Me.Panel1.Controls.Add(Me.LabelEx37)
        Me.Panel1.Controls.Add(Me.LabelEx23)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Size = New System.Drawing.Size(173, 389)
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Controls.Add(Me.UiTabPage4)
        Me.JTab.Size = New System.Drawing.Size(799, 389)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(731, 362)
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(676, 362)
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(603, 362)
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = CType(0, C1.Win.C1TrueDBGrid.LineStyleEnum)
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 120)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(5, 91)
        Me.BtnBuscarCliente.Name = "BtnBuscarCliente"
        Me.BtnBuscarCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCliente.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.TabIndex = 10270
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(167, 18)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324305
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar CfgContador")
        Me.BtnBuscarCfgContador.Values.Text = My.Resources.Resources.cadena
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(216, 56)
        Me.BtnCnPago.Name = "BtnCnPago"
        Me.BtnCnPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnCnPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnCnPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCnPago.StateNormal.Back.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCnPago.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCnPago.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnCnPago.StateNormal.Border.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Border.Image"), System.Drawing.Image)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
