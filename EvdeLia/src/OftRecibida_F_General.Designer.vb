Partial Class OftRecibida_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OftRecibida_F_General))
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.txtoftlinea_5 = New CLPTextBox.TextBoxEx
        Me.txtoftlinea_4 = New CLPTextBox.TextBoxEx
        Me.txtoftlinea_6 = New CLPTextBox.TextBoxEx
        Me.txtoftlinea_12 = New CLPTextBox.TextBoxEx
        Me.txtoftlinea_13 = New CLPTextBox.TextBoxEx
        Me.cmboftlinea_11 = New CLPComboBox.ComboBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.txtoftlinea_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.txtoftlinea_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.txtoftlinea_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.txtoftlinea_7 = New CLPTextBox.TextBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.txtoftlinea_3 = New CLPTextBox.TextBoxEx
        Me.txtoftlinea_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.txtoftlinea_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.txtoftlinea_1 = New CLPTextBox.TextBoxEx
        Me.txtoftlinea_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.alventa_1 = New CLPTextBox.TextBoxEx
        Me.faventa_1 = New CLPTextBox.TextBoxEx
        Me.pedventa_1 = New CLPTextBox.TextBoxEx
        Me.txtoftseguimiento_2 = New CLPTextBox.TextBoxEx
        Me.txtoftseguimiento_1 = New CLPTextBox.TextBoxEx
        Me.txtoftseguimiento_3 = New CLPTextBox.TextBoxEx
        Me.txtoftseguimiento_4 = New CLPTextBox.TextBoxEx
        Me.txtoftseguimiento_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.text_13 = New CLPTextBox.TextBoxEx
        Me.text_12 = New CLPTextBox.TextBoxEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.text_8 = New CLPComboBox.ComboBoxEx
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.LabelEx37 = New CLPLabel.LabelEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx66 = New CLPLabel.LabelEx
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.LabelEx47 = New CLPLabel.LabelEx
        Me.LabelEx56 = New CLPLabel.LabelEx
        Me.text_16 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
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
        Me.UiTabPage1.SuspendLayout()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.SplitterDistance = 80
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 653)
        Me.SplitContainer3.SplitterDistance = 200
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
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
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
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'SplitContainer4
        '
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_17)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarProveedor)
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 80)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(972, 200)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'bntBarFicha
        '
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.Transparent
        Me.bntBarFicha.GroupsBackgroundFormatStyle.ForeColorAlphaMode = Janus.Windows.ButtonBar.AlphaMode.Subpixel
        Me.bntBarFicha.HoverGroupFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverGroupFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.HoverItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.SelectedItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.bntBarFicha.SelectedItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.bntBarFicha.SelectedItemFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.SelectedItemFormatStyle.FontItalic = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = Janus.Windows.ButtonBar.VisualStyle.Office2003
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = Janus.Windows.ButtonBar.VisualStyle.Office2003
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = Janus.Windows.ButtonBar.VisualStyle.Office2003
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = Janus.Windows.ButtonBar.VisualStyle.Office2003
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelEx28)
        Me.Panel1.Controls.Add(Me.LabelEx23)
        Me.Panel1.Controls.Add(Me.LabelEx27)
        Me.Panel1.Controls.Add(Me.LabelEx22)
        Me.Panel1.Controls.Add(Me.LabelEx26)
        Me.Panel1.Controls.Add(Me.LabelEx21)
        Me.Panel1.Controls.Add(Me.LabelEx25)
        Me.Panel1.Controls.Add(Me.LabelEx56)
        Me.Panel1.Controls.Add(Me.text_16)
        Me.Panel1.Controls.Add(Me.LabelEx66)
        Me.Panel1.Controls.Add(Me.text_15)
        Me.Panel1.Controls.Add(Me.LabelEx47)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.text_14)
        Me.Panel1.Controls.Add(Me.text_7)
        Me.Panel1.Controls.Add(Me.text_4)
        Me.Panel1.Controls.Add(Me.text_10)
        Me.Panel1.Controls.Add(Me.text_5)
        Me.Panel1.Controls.Add(Me.text_13)
        Me.Panel1.Controls.Add(Me.text_12)
        Me.Panel1.Controls.Add(Me.LabelEx11)
        Me.Panel1.Controls.Add(Me.text_11)
        Me.Panel1.Controls.Add(Me.text_9)
        Me.Panel1.Controls.Add(Me.LabelEx13)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.text_6)
        Me.Panel1.Controls.Add(Me.text_8)
        Me.Panel1.Controls.Add(Me.LabelEx30)
        Me.Panel1.Controls.Add(Me.LabelEx32)
        Me.Panel1.Controls.Add(Me.LabelEx34)
        Me.Panel1.Controls.Add(Me.LabelEx37)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Size = New System.Drawing.Size(173, 449)
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Size = New System.Drawing.Size(799, 449)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(731, 422)
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(676, 422)
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(603, 422)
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
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 80)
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
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.LabelEx18)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_5)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_4)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_6)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_12)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_13)
        Me.UiTabPage1.Controls.Add(Me.cmboftlinea_11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx31)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx24)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx17)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_7)
        Me.UiTabPage1.Controls.Add(Me.LabelEx15)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage1.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage1.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage1.Controls.Add(Me.LabelEx33)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_3)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx35)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx36)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_1)
        Me.UiTabPage1.Controls.Add(Me.txtoftlinea_0)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage1.Key = "oftlinea"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 426)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "200"
        Me.UiTabPage1.Text = "Líneas"
        '
        'LabelEx20
        '
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(702, 150)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx20.TabIndex = 10335
        Me.LabelEx20.Text = "€"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(702, 172)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx19.TabIndex = 10334
        Me.LabelEx19.Text = "€"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx18
        '
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(702, 197)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx18.TabIndex = 10333
        Me.LabelEx18.Text = "€"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx14
        '
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(702, 128)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx14.TabIndex = 10332
        Me.LabelEx14.Text = "€"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx10
        '
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(702, 104)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx10.TabIndex = 10331
        Me.LabelEx10.Text = "€"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelEx10.Visible = False
        '
        'txtoftlinea_5
        '
        Me.txtoftlinea_5.BackColor = System.Drawing.Color.White
        Me.txtoftlinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_5.CbBuscarEntidad = My.Resources.cadena
        Me.txtoftlinea_5.CbBuscarPosicion = 0
        Me.txtoftlinea_5.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_5.CbEsRequerido = False
        Me.txtoftlinea_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftlinea_5.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.txtoftlinea_5.CbUserValues = Nothing
        Me.txtoftlinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtoftlinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_5.Location = New System.Drawing.Point(138, 99)
        Me.txtoftlinea_5.Multiline = True
        Me.txtoftlinea_5.Name = "txtoftlinea_5"
        Me.txtoftlinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtoftlinea_5.Size = New System.Drawing.Size(385, 66)
        Me.txtoftlinea_5.TabIndex = 10306
        Me.txtoftlinea_5.Tag = "5"
        '
        'txtoftlinea_4
        '
        Me.txtoftlinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_4.CbBuscarEntidad = "CntFacturable"
        Me.txtoftlinea_4.CbBuscarPosicion = 0
        Me.txtoftlinea_4.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_4.CbEsRequerido = False
        Me.txtoftlinea_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftlinea_4.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_4.CbUserValues = Nothing
        Me.txtoftlinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_4.Location = New System.Drawing.Point(279, 108)
        Me.txtoftlinea_4.Name = "txtoftlinea_4"
        Me.txtoftlinea_4.ReadOnly = True
        Me.txtoftlinea_4.Size = New System.Drawing.Size(28, 20)
        Me.txtoftlinea_4.TabIndex = 10311
        Me.txtoftlinea_4.Tag = "4"
        '
        'txtoftlinea_6
        '
        Me.txtoftlinea_6.BackColor = System.Drawing.Color.White
        Me.txtoftlinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_6.CbBuscarEntidad = Nothing
        Me.txtoftlinea_6.CbBuscarPosicion = 0
        Me.txtoftlinea_6.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_6.CbEsRequerido = False
        Me.txtoftlinea_6.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.txtoftlinea_6.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.txtoftlinea_6.CbUserValues = Nothing
        Me.txtoftlinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_6.ForeColor = System.Drawing.Color.Black
        Me.txtoftlinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_6.Location = New System.Drawing.Point(624, 102)
        Me.txtoftlinea_6.MaxLength = 50
        Me.txtoftlinea_6.Name = "txtoftlinea_6"
        Me.txtoftlinea_6.Size = New System.Drawing.Size(77, 20)
        Me.txtoftlinea_6.TabIndex = 10329
        Me.txtoftlinea_6.Tag = "6"
        Me.txtoftlinea_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtoftlinea_12
        '
        Me.txtoftlinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_12.CbBuscarEntidad = Nothing
        Me.txtoftlinea_12.CbBuscarPosicion = 0
        Me.txtoftlinea_12.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_12.CbEsRequerido = False
        Me.txtoftlinea_12.CbFormat = CLPTextBox.tbFormats.NomalCaseCondicionDeNumero
        Me.txtoftlinea_12.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_12.CbUserValues = Nothing
        Me.txtoftlinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_12.Location = New System.Drawing.Point(293, 134)
        Me.txtoftlinea_12.Name = "txtoftlinea_12"
        Me.txtoftlinea_12.ReadOnly = True
        Me.txtoftlinea_12.Size = New System.Drawing.Size(95, 20)
        Me.txtoftlinea_12.TabIndex = 10320
        Me.txtoftlinea_12.Tag = "12"
        Me.txtoftlinea_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtoftlinea_13
        '
        Me.txtoftlinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_13.CbBuscarEntidad = Nothing
        Me.txtoftlinea_13.CbBuscarPosicion = 0
        Me.txtoftlinea_13.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_13.CbEsRequerido = False
        Me.txtoftlinea_13.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.txtoftlinea_13.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_13.CbUserValues = Nothing
        Me.txtoftlinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_13.Location = New System.Drawing.Point(624, 195)
        Me.txtoftlinea_13.MaxLength = 50
        Me.txtoftlinea_13.Name = "txtoftlinea_13"
        Me.txtoftlinea_13.ReadOnly = True
        Me.txtoftlinea_13.Size = New System.Drawing.Size(77, 20)
        Me.txtoftlinea_13.TabIndex = 10321
        Me.txtoftlinea_13.Tag = "13"
        Me.txtoftlinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmboftlinea_11
        '
        Me.cmboftlinea_11.BackColor = System.Drawing.Color.White
        Me.cmboftlinea_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmboftlinea_11.CbBuscarEntidad = "tipiva"
        Me.cmboftlinea_11.CbBuscarPosicion = 0
        Me.cmboftlinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TodoMayuscula
        Me.cmboftlinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmboftlinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmboftlinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmboftlinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmboftlinea_11.FormattingEnabled = True
        Me.cmboftlinea_11.Location = New System.Drawing.Point(293, 106)
        Me.cmboftlinea_11.Name = "cmboftlinea_11"
        Me.cmboftlinea_11.Size = New System.Drawing.Size(95, 21)
        Me.cmboftlinea_11.TabIndex = 10319
        Me.cmboftlinea_11.Tag = "11"
        '
        'LabelEx3
        '
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(206, 136)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx3.TabIndex = 10326
        Me.LabelEx3.Text = "IVA €:"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtoftlinea_8
        '
        Me.txtoftlinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_8.CbBuscarEntidad = Nothing
        Me.txtoftlinea_8.CbBuscarPosicion = 0
        Me.txtoftlinea_8.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_8.CbEsRequerido = False
        Me.txtoftlinea_8.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.txtoftlinea_8.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_8.CbUserValues = Nothing
        Me.txtoftlinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_8.Location = New System.Drawing.Point(624, 148)
        Me.txtoftlinea_8.MaxLength = 50
        Me.txtoftlinea_8.Name = "txtoftlinea_8"
        Me.txtoftlinea_8.ReadOnly = True
        Me.txtoftlinea_8.Size = New System.Drawing.Size(77, 20)
        Me.txtoftlinea_8.TabIndex = 10316
        Me.txtoftlinea_8.Tag = "8"
        Me.txtoftlinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx31
        '
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(206, 109)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx31.TabIndex = 10325
        Me.LabelEx31.Text = "Tipo IVA:"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtoftlinea_10
        '
        Me.txtoftlinea_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_10.CbBuscarEntidad = Nothing
        Me.txtoftlinea_10.CbBuscarPosicion = 0
        Me.txtoftlinea_10.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_10.CbEsRequerido = False
        Me.txtoftlinea_10.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.txtoftlinea_10.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_10.CbUserValues = Nothing
        Me.txtoftlinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_10.Location = New System.Drawing.Point(624, 171)
        Me.txtoftlinea_10.MaxLength = 50
        Me.txtoftlinea_10.Name = "txtoftlinea_10"
        Me.txtoftlinea_10.ReadOnly = True
        Me.txtoftlinea_10.Size = New System.Drawing.Size(77, 20)
        Me.txtoftlinea_10.TabIndex = 10318
        Me.txtoftlinea_10.Tag = "10"
        Me.txtoftlinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(548, 197)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10324
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtoftlinea_9
        '
        Me.txtoftlinea_9.BackColor = System.Drawing.Color.White
        Me.txtoftlinea_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_9.CbBuscarEntidad = Nothing
        Me.txtoftlinea_9.CbBuscarPosicion = 0
        Me.txtoftlinea_9.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_9.CbEsRequerido = False
        Me.txtoftlinea_9.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.txtoftlinea_9.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.txtoftlinea_9.CbUserValues = Nothing
        Me.txtoftlinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtoftlinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_9.Location = New System.Drawing.Point(572, 175)
        Me.txtoftlinea_9.MaxLength = 50
        Me.txtoftlinea_9.Name = "txtoftlinea_9"
        Me.txtoftlinea_9.Size = New System.Drawing.Size(31, 20)
        Me.txtoftlinea_9.TabIndex = 10317
        Me.txtoftlinea_9.Tag = "9"
        Me.txtoftlinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(537, 176)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10323
        Me.LabelEx17.Text = "Desc.            %:"
        '
        'txtoftlinea_7
        '
        Me.txtoftlinea_7.BackColor = System.Drawing.Color.White
        Me.txtoftlinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_7.CbBuscarEntidad = Nothing
        Me.txtoftlinea_7.CbBuscarPosicion = 0
        Me.txtoftlinea_7.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_7.CbEsRequerido = False
        Me.txtoftlinea_7.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.txtoftlinea_7.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.txtoftlinea_7.CbUserValues = Nothing
        Me.txtoftlinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtoftlinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_7.Location = New System.Drawing.Point(624, 125)
        Me.txtoftlinea_7.MaxLength = 50
        Me.txtoftlinea_7.Name = "txtoftlinea_7"
        Me.txtoftlinea_7.Size = New System.Drawing.Size(77, 20)
        Me.txtoftlinea_7.TabIndex = 10330
        Me.txtoftlinea_7.Tag = "7"
        Me.txtoftlinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(537, 152)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10322
        Me.LabelEx15.Text = "SubTotal:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx5
        '
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(537, 130)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx5.TabIndex = 10328
        Me.LabelEx5.Text = "Precio Unit.:"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx4
        '
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(537, 106)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx4.TabIndex = 10327
        Me.LabelEx4.Text = "Cantidad:"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(18, 143)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(114, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10314
        Me.RadioButConceptosFacturables.Text = "Conceptos Fact."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = True
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(18, 122)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(114, 19)
        Me.RadioButMaterial.TabIndex = 10315
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(106, 97)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 10313
        Me.BtnBusquedaEspecial.Tag = My.Resources.cadena
        Me.BtnBusquedaEspecial.Values.Text = My.Resources.cadena
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(140, 83)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx33.TabIndex = 10312
        Me.LabelEx33.Text = "Descripción Línea"
        '
        'txtoftlinea_3
        '
        Me.txtoftlinea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_3.CbBuscarEntidad = "MaterialCompra"
        Me.txtoftlinea_3.CbBuscarPosicion = 0
        Me.txtoftlinea_3.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_3.CbEsRequerido = False
        Me.txtoftlinea_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftlinea_3.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_3.CbUserValues = Nothing
        Me.txtoftlinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_3.Location = New System.Drawing.Point(245, 108)
        Me.txtoftlinea_3.Name = "txtoftlinea_3"
        Me.txtoftlinea_3.ReadOnly = True
        Me.txtoftlinea_3.Size = New System.Drawing.Size(28, 20)
        Me.txtoftlinea_3.TabIndex = 10310
        Me.txtoftlinea_3.Tag = "3"
        '
        'txtoftlinea_14
        '
        Me.txtoftlinea_14.BackColor = System.Drawing.Color.White
        Me.txtoftlinea_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_14.CbBuscarEntidad = Nothing
        Me.txtoftlinea_14.CbBuscarPosicion = 0
        Me.txtoftlinea_14.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_14.CbEsRequerido = False
        Me.txtoftlinea_14.CbFormat = CLPTextBox.tbFormats.ConDecimales
        Me.txtoftlinea_14.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.txtoftlinea_14.CbUserValues = Nothing
        Me.txtoftlinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtoftlinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_14.Location = New System.Drawing.Point(19, 181)
        Me.txtoftlinea_14.Multiline = True
        Me.txtoftlinea_14.Name = "txtoftlinea_14"
        Me.txtoftlinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtoftlinea_14.Size = New System.Drawing.Size(504, 40)
        Me.txtoftlinea_14.TabIndex = 10307
        Me.txtoftlinea_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(17, 165)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx35.TabIndex = 10309
        Me.LabelEx35.Text = "Observaciones"
        '
        'txtoftlinea_2
        '
        Me.txtoftlinea_2.BackColor = System.Drawing.Color.White
        Me.txtoftlinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_2.CbBuscarEntidad = Nothing
        Me.txtoftlinea_2.CbBuscarPosicion = 0
        Me.txtoftlinea_2.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_2.CbEsRequerido = False
        Me.txtoftlinea_2.CbFormat = CLPTextBox.tbFormats.NomalCaseCondicionDeNumero
        Me.txtoftlinea_2.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.txtoftlinea_2.CbUserValues = Nothing
        Me.txtoftlinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtoftlinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_2.Location = New System.Drawing.Point(19, 96)
        Me.txtoftlinea_2.MaxLength = 4
        Me.txtoftlinea_2.Name = "txtoftlinea_2"
        Me.txtoftlinea_2.Size = New System.Drawing.Size(51, 20)
        Me.txtoftlinea_2.TabIndex = 10305
        Me.txtoftlinea_2.Tag = "2"
        Me.txtoftlinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(16, 80)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx36.TabIndex = 10308
        Me.LabelEx36.Text = "Orden"
        '
        'txtoftlinea_1
        '
        Me.txtoftlinea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_1.CbBuscarEntidad = Nothing
        Me.txtoftlinea_1.CbBuscarPosicion = 0
        Me.txtoftlinea_1.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_1.CbEsRequerido = False
        Me.txtoftlinea_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftlinea_1.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_1.CbUserValues = Nothing
        Me.txtoftlinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_1.Location = New System.Drawing.Point(217, 108)
        Me.txtoftlinea_1.Name = "txtoftlinea_1"
        Me.txtoftlinea_1.ReadOnly = True
        Me.txtoftlinea_1.Size = New System.Drawing.Size(24, 20)
        Me.txtoftlinea_1.TabIndex = 10304
        Me.txtoftlinea_1.Tag = "1"
        '
        'txtoftlinea_0
        '
        Me.txtoftlinea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftlinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftlinea_0.CbBuscarEntidad = Nothing
        Me.txtoftlinea_0.CbBuscarPosicion = 0
        Me.txtoftlinea_0.CbDecimals = CType(2, Byte)
        Me.txtoftlinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftlinea_0.CbEsRequerido = False
        Me.txtoftlinea_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftlinea_0.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftlinea_0.CbUserValues = Nothing
        Me.txtoftlinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftlinea_0.ForeColor = System.Drawing.Color.Red
        Me.txtoftlinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftlinea_0.Location = New System.Drawing.Point(187, 108)
        Me.txtoftlinea_0.Name = "txtoftlinea_0"
        Me.txtoftlinea_0.ReadOnly = True
        Me.txtoftlinea_0.Size = New System.Drawing.Size(24, 20)
        Me.txtoftlinea_0.TabIndex = 10303
        Me.txtoftlinea_0.Tag = "0"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(797, 426)
        Me.ShapeContainer2.TabIndex = 10336
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(17, 121)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(117, 42)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(533, 97)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(188, 121)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.alventa_1)
        Me.UiTabPage2.Controls.Add(Me.faventa_1)
        Me.UiTabPage2.Controls.Add(Me.pedventa_1)
        Me.UiTabPage2.Controls.Add(Me.txtoftseguimiento_2)
        Me.UiTabPage2.Controls.Add(Me.txtoftseguimiento_1)
        Me.UiTabPage2.Controls.Add(Me.txtoftseguimiento_3)
        Me.UiTabPage2.Controls.Add(Me.txtoftseguimiento_4)
        Me.UiTabPage2.Controls.Add(Me.txtoftseguimiento_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx12)
        Me.UiTabPage2.Controls.Add(Me.LabelEx6)
        Me.UiTabPage2.Controls.Add(Me.LabelEx8)
        Me.UiTabPage2.Key = "oftseguimiento"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 426)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "-1"
        Me.UiTabPage2.Text = "Seguimiento"
        '
        'alventa_1
        '
        Me.alventa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.alventa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.alventa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alventa_1.CbBuscarEntidad = "alventa"
        Me.alventa_1.CbBuscarPosicion = 2
        Me.alventa_1.CbDecimals = CType(2, Byte)
        Me.alventa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.alventa_1.CbEsRequerido = False
        Me.alventa_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.alventa_1.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.alventa_1.CbUserValues = Nothing
        Me.alventa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.alventa_1.ForeColor = System.Drawing.Color.Red
        Me.alventa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.alventa_1.Location = New System.Drawing.Point(311, 27)
        Me.alventa_1.Name = "alventa_1"
        Me.alventa_1.ReadOnly = True
        Me.alventa_1.Size = New System.Drawing.Size(100, 20)
        Me.alventa_1.TabIndex = 10189
        Me.alventa_1.Tag = "7"
        '
        'faventa_1
        '
        Me.faventa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.faventa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.faventa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faventa_1.CbBuscarEntidad = "faventa"
        Me.faventa_1.CbBuscarPosicion = 1
        Me.faventa_1.CbDecimals = CType(2, Byte)
        Me.faventa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.faventa_1.CbEsRequerido = False
        Me.faventa_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.faventa_1.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.faventa_1.CbUserValues = Nothing
        Me.faventa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.faventa_1.ForeColor = System.Drawing.Color.Red
        Me.faventa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.faventa_1.Location = New System.Drawing.Point(205, 27)
        Me.faventa_1.Name = "faventa_1"
        Me.faventa_1.ReadOnly = True
        Me.faventa_1.Size = New System.Drawing.Size(100, 20)
        Me.faventa_1.TabIndex = 10188
        Me.faventa_1.Tag = "6"
        '
        'pedventa_1
        '
        Me.pedventa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pedventa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pedventa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pedventa_1.CbBuscarEntidad = "pedventa"
        Me.pedventa_1.CbBuscarPosicion = 2
        Me.pedventa_1.CbDecimals = CType(2, Byte)
        Me.pedventa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.pedventa_1.CbEsRequerido = False
        Me.pedventa_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.pedventa_1.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.pedventa_1.CbUserValues = Nothing
        Me.pedventa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.pedventa_1.ForeColor = System.Drawing.Color.Red
        Me.pedventa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.pedventa_1.Location = New System.Drawing.Point(99, 27)
        Me.pedventa_1.Name = "pedventa_1"
        Me.pedventa_1.ReadOnly = True
        Me.pedventa_1.Size = New System.Drawing.Size(100, 20)
        Me.pedventa_1.TabIndex = 10187
        Me.pedventa_1.Tag = "5"
        '
        'txtoftseguimiento_2
        '
        Me.txtoftseguimiento_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftseguimiento_2.CbBuscarEntidad = "pedventa"
        Me.txtoftseguimiento_2.CbBuscarPosicion = 0
        Me.txtoftseguimiento_2.CbDecimals = CType(2, Byte)
        Me.txtoftseguimiento_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftseguimiento_2.CbEsRequerido = False
        Me.txtoftseguimiento_2.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftseguimiento_2.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftseguimiento_2.CbUserValues = Nothing
        Me.txtoftseguimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftseguimiento_2.ForeColor = System.Drawing.Color.Red
        Me.txtoftseguimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftseguimiento_2.Location = New System.Drawing.Point(161, 27)
        Me.txtoftseguimiento_2.Name = "txtoftseguimiento_2"
        Me.txtoftseguimiento_2.ReadOnly = True
        Me.txtoftseguimiento_2.Size = New System.Drawing.Size(21, 20)
        Me.txtoftseguimiento_2.TabIndex = 10186
        Me.txtoftseguimiento_2.Tag = "2"
        '
        'txtoftseguimiento_1
        '
        Me.txtoftseguimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftseguimiento_1.CbBuscarEntidad = Nothing
        Me.txtoftseguimiento_1.CbBuscarPosicion = 0
        Me.txtoftseguimiento_1.CbDecimals = CType(2, Byte)
        Me.txtoftseguimiento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftseguimiento_1.CbEsRequerido = False
        Me.txtoftseguimiento_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftseguimiento_1.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftseguimiento_1.CbUserValues = Nothing
        Me.txtoftseguimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftseguimiento_1.ForeColor = System.Drawing.Color.Red
        Me.txtoftseguimiento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftseguimiento_1.Location = New System.Drawing.Point(134, 27)
        Me.txtoftseguimiento_1.Name = "txtoftseguimiento_1"
        Me.txtoftseguimiento_1.ReadOnly = True
        Me.txtoftseguimiento_1.Size = New System.Drawing.Size(21, 20)
        Me.txtoftseguimiento_1.TabIndex = 10185
        Me.txtoftseguimiento_1.Tag = "1"
        '
        'txtoftseguimiento_3
        '
        Me.txtoftseguimiento_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftseguimiento_3.CbBuscarEntidad = "faventa"
        Me.txtoftseguimiento_3.CbBuscarPosicion = 0
        Me.txtoftseguimiento_3.CbDecimals = CType(2, Byte)
        Me.txtoftseguimiento_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftseguimiento_3.CbEsRequerido = False
        Me.txtoftseguimiento_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftseguimiento_3.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftseguimiento_3.CbUserValues = Nothing
        Me.txtoftseguimiento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftseguimiento_3.ForeColor = System.Drawing.Color.Red
        Me.txtoftseguimiento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftseguimiento_3.Location = New System.Drawing.Point(243, 27)
        Me.txtoftseguimiento_3.Name = "txtoftseguimiento_3"
        Me.txtoftseguimiento_3.ReadOnly = True
        Me.txtoftseguimiento_3.Size = New System.Drawing.Size(21, 20)
        Me.txtoftseguimiento_3.TabIndex = 10184
        Me.txtoftseguimiento_3.Tag = "3"
        '
        'txtoftseguimiento_4
        '
        Me.txtoftseguimiento_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftseguimiento_4.CbBuscarEntidad = "alventa"
        Me.txtoftseguimiento_4.CbBuscarPosicion = 0
        Me.txtoftseguimiento_4.CbDecimals = CType(2, Byte)
        Me.txtoftseguimiento_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftseguimiento_4.CbEsRequerido = False
        Me.txtoftseguimiento_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftseguimiento_4.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftseguimiento_4.CbUserValues = Nothing
        Me.txtoftseguimiento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftseguimiento_4.ForeColor = System.Drawing.Color.Red
        Me.txtoftseguimiento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftseguimiento_4.Location = New System.Drawing.Point(339, 27)
        Me.txtoftseguimiento_4.Name = "txtoftseguimiento_4"
        Me.txtoftseguimiento_4.ReadOnly = True
        Me.txtoftseguimiento_4.Size = New System.Drawing.Size(21, 20)
        Me.txtoftseguimiento_4.TabIndex = 10183
        Me.txtoftseguimiento_4.Tag = "4"
        '
        'txtoftseguimiento_0
        '
        Me.txtoftseguimiento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtoftseguimiento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtoftseguimiento_0.CbBuscarEntidad = Nothing
        Me.txtoftseguimiento_0.CbBuscarPosicion = 0
        Me.txtoftseguimiento_0.CbDecimals = CType(2, Byte)
        Me.txtoftseguimiento_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtoftseguimiento_0.CbEsRequerido = False
        Me.txtoftseguimiento_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtoftseguimiento_0.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.txtoftseguimiento_0.CbUserValues = Nothing
        Me.txtoftseguimiento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtoftseguimiento_0.ForeColor = System.Drawing.Color.Red
        Me.txtoftseguimiento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtoftseguimiento_0.Location = New System.Drawing.Point(109, 27)
        Me.txtoftseguimiento_0.Name = "txtoftseguimiento_0"
        Me.txtoftseguimiento_0.ReadOnly = True
        Me.txtoftseguimiento_0.Size = New System.Drawing.Size(21, 20)
        Me.txtoftseguimiento_0.TabIndex = 10182
        Me.txtoftseguimiento_0.Tag = "0"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(203, 10)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx12.TabIndex = 10181
        Me.LabelEx12.Text = "Nº Factura Venta"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(311, 10)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx6.TabIndex = 10180
        Me.LabelEx6.Text = "Nº Albarán Venta"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(101, 10)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx8.TabIndex = 10179
        Me.LabelEx8.Text = "Nº Pedido Venta"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.NomalCaseCondicionDeNumero
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(11, 14)
        Me.text_1.MaxLength = 4
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(59, 20)
        Me.text_1.TabIndex = 10183
        Me.text_1.Tag = "1"
        Me.text_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Proveedor"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(354, 15)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(23, 20)
        Me.text_3.TabIndex = 10195
        Me.text_3.Tag = "3"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(15, 14)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(23, 20)
        Me.text_0.TabIndex = 10194
        Me.text_0.Tag = "0"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(76, 14)
        Me.text_2.Name = "text_2"
        Me.text_2.ShowCheckBox = True
        Me.text_2.Size = New System.Drawing.Size(105, 20)
        Me.text_2.TabIndex = 10184
        Me.text_2.Tag = "2"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(211, 1)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx7.TabIndex = 10191
        Me.LabelEx7.Text = "Razón Social Proveedor"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(11, -1)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(23, 13)
        Me.LabelEx2.TabIndex = 10189
        Me.LabelEx2.Text = "Nº "
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(77, -1)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx1.TabIndex = 10188
        Me.LabelEx1.Text = "Fecha "
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(183, 13)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 10187
        Me.BtnBuscarProveedor.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor, "Buscar Proveedor")
        Me.BtnBuscarProveedor.Values.Text = My.Resources.cadena
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_14.CbBuscarEntidad = Nothing
        Me.text_14.CbBuscarPosicion = 0
        Me.text_14.CbDecimals = CType(2, Byte)
        Me.text_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_14.CbEsRequerido = False
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(68, 166)
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(87, 20)
        Me.text_14.TabIndex = 10421
        Me.text_14.Tag = "14"
        Me.text_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = Nothing
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(90, 72)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(65, 20)
        Me.text_7.TabIndex = 10420
        Me.text_7.Tag = "7"
        Me.text_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = Nothing
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(90, 6)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(65, 20)
        Me.text_4.TabIndex = 10419
        Me.text_4.Tag = "4"
        Me.text_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = Nothing
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(35, 118)
        Me.text_10.MaxLength = 50
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(34, 20)
        Me.text_10.TabIndex = 10437
        Me.text_10.Tag = "10"
        Me.text_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = Nothing
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(36, 26)
        Me.text_5.MaxLength = 50
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(34, 20)
        Me.text_5.TabIndex = 10436
        Me.text_5.Tag = "5"
        Me.text_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_13.CbBuscarEntidad = Nothing
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbDecimals = CType(2, Byte)
        Me.text_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_13.CbEsRequerido = False
        Me.text_13.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_13.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_13.CbUserValues = Nothing
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Red
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.Location = New System.Drawing.Point(90, 142)
        Me.text_13.Name = "text_13"
        Me.text_13.ReadOnly = True
        Me.text_13.Size = New System.Drawing.Size(65, 20)
        Me.text_13.TabIndex = 10435
        Me.text_13.Tag = "13"
        Me.text_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(35, 141)
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(34, 20)
        Me.text_12.TabIndex = 10426
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(8, 145)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx11.TabIndex = 10434
        Me.LabelEx11.Text = "R.F.             %:"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(90, 120)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(65, 20)
        Me.text_11.TabIndex = 10425
        Me.text_11.Tag = "11"
        Me.text_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = Nothing
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(90, 94)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(65, 20)
        Me.text_9.TabIndex = 10424
        Me.text_9.Tag = "9"
        Me.text_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(9, 121)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx13.TabIndex = 10432
        Me.LabelEx13.Text = "R.E.             %:"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(9, 168)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx9.TabIndex = 10431
        Me.LabelEx9.Text = "Total:"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = Nothing
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(90, 27)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(65, 20)
        Me.text_6.TabIndex = 10422
        Me.text_6.Tag = "6"
        Me.text_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_8
        '
        Me.text_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.CbBuscarEntidad = "tipiva"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TodoMayuscula
        Me.text_8.ContextMenuStrip = Me.CMCombo
        Me.text_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.FormattingEnabled = True
        Me.text_8.Location = New System.Drawing.Point(31, 94)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(53, 21)
        Me.text_8.TabIndex = 10423
        Me.text_8.Tag = "8"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'LabelEx30
        '
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(3, 96)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(30, 13)
        Me.LabelEx30.TabIndex = 10430
        Me.LabelEx30.Text = "IVA:"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx32
        '
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(9, 73)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx32.TabIndex = 10429
        Me.LabelEx32.Text = "Base Imp.:"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx34
        '
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(9, 7)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx34.TabIndex = 10428
        Me.LabelEx34.Text = "Imp. Línea:"
        Me.LabelEx34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx37
        '
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(3, 29)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx37.TabIndex = 10427
        Me.LabelEx37.Text = "Desc"
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = "Proveedor"
        Me.text_17.CbBuscarPosicion = 2
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Red
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(215, 15)
        Me.text_17.Name = "text_17"
        Me.text_17.ReadOnly = True
        Me.text_17.Size = New System.Drawing.Size(422, 20)
        Me.text_17.TabIndex = 10196
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(70, 29)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(16, 13)
        Me.LabelEx16.TabIndex = 10427
        Me.LabelEx16.Text = "%"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx66
        '
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(73, 53)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(17, 13)
        Me.LabelEx66.TabIndex = 74786
        Me.LabelEx66.Text = "%"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_15.CbBuscarEntidad = Nothing
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbDecimals = CType(2, Byte)
        Me.text_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_15.CbEsRequerido = False
        Me.text_15.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.TodoMayuscula
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(36, 49)
        Me.text_15.MaxLength = 50
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(34, 20)
        Me.text_15.TabIndex = 74784
        Me.text_15.Tag = "15"
        Me.text_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx47
        '
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(4, 52)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx47.TabIndex = 74785
        Me.LabelEx47.Text = "D.P.P"
        Me.LabelEx47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx56
        '
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(157, 54)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx56.TabIndex = 74788
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_16.CbBuscarEntidad = Nothing
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbDecimals = CType(2, Byte)
        Me.text_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_16.CbEsRequerido = False
        Me.text_16.CbFormat = CLPTextBox.tbFormats.Dinero
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.SinMascara
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Red
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(90, 50)
        Me.text_16.Name = "text_16"
        Me.text_16.ReadOnly = True
        Me.text_16.Size = New System.Drawing.Size(65, 20)
        Me.text_16.TabIndex = 74787
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(157, 75)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx21.TabIndex = 74788
        Me.LabelEx21.Text = "€"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx22
        '
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(156, 31)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx22.TabIndex = 74788
        Me.LabelEx22.Text = "€"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx23
        '
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(156, 9)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx23.TabIndex = 74788
        Me.LabelEx23.Text = "€"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx25
        '
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(157, 168)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx25.TabIndex = 74788
        Me.LabelEx25.Text = "€"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx26
        '
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(157, 144)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx26.TabIndex = 74788
        Me.LabelEx26.Text = "€"
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx27
        '
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(156, 120)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx27.TabIndex = 74788
        Me.LabelEx27.Text = "€"
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx28
        '
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(156, 98)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx28.TabIndex = 74788
        Me.LabelEx28.Text = "€"
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(173, 449)
        Me.ShapeContainer1.TabIndex = 74789
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(168, 188)
        '
        'OftRecibida_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Minimizado
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "OftRecibida_F_General"
        Me.Text = "OftRecibida_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
