Imports CLPConexion.Conexion
Imports PREHerramientaBuscar.Buscar
Imports PREHerramientaBuscarAG.BuscarAG
Imports NEGocio.Datos
Imports NEGocio.CustomDataGridView
Imports NEGocio.Familia
Imports NEGocio.MaterialDB
Imports NEGocio.Colores
Imports NEGocio.ImagenProducto
Imports NEGocio.MAtriz
Imports System.Drawing
Imports System.Data.SqlClient
Imports NEGocio.Utiles
Imports NEGocio.grafico
Imports NEGocio.Propiedades
Imports NEGocio.Proveedor
Imports NEGocio.GestionPrecios
Imports NEGocio.ConFecha
Imports PREVentG.VentanaG

Partial Public Class frmGenerarMaterial
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGenerarMaterial))
        Me.SCGeneral = New System.Windows.Forms.SplitContainer()
        Me.SCCabecera = New System.Windows.Forms.SplitContainer()
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TBtnTodas = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnVerSeleccionados = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnGenerar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.JTab = New Janus.Windows.UI.Tab.UITab()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.LabelEx19 = New CLPLabel.LabelEx()
        Me.BtnProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TxtProveedor_1 = New CLPTextBox.TextBoxEx()
        Me.TxtProveedor_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx20 = New CLPLabel.LabelEx()
        Me.ChkVenta = New CLPCheckBox.CheckBoxEx()
        Me.ChkInterna = New CLPCheckBox.CheckBoxEx()
        Me.chkCompra = New CLPCheckBox.CheckBoxEx()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.cmbUdVenta = New CLPComboBox.ComboBoxEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.cmbUdInterna = New CLPComboBox.ComboBoxEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.cmbUdCompra = New CLPComboBox.ComboBoxEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.cmbComposicion = New CLPComboBox.ComboBoxEx()
        Me.BtnGenerarCodebar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TextBoxEx1 = New CLPTextBox.TextBoxEx()
        Me.cmbgrupotalla = New CLPComboBox.ComboBoxEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.cmbTejido = New CLPComboBox.ComboBoxEx()
        Me.LabelEx79 = New CLPLabel.LabelEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.txtModelo = New CLPTextBox.TextBoxEx()
        Me.Tejido = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.txtComposicion = New CLPTextBox.TextBoxEx()
        Me.BtnSubFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.text_9 = New CLPCheckBox.CheckBoxEx()
        Me.BtnMrpFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GBPrecio = New System.Windows.Forms.GroupBox()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.txtPVPVentaIVA = New CLPTextBox.TextBoxEx()
        Me.LabelEx17 = New CLPLabel.LabelEx()
        Me.cmbTipIva = New CLPComboBox.ComboBoxEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.txtPVPCoste = New CLPTextBox.TextBoxEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.txtPVPVenta = New CLPTextBox.TextBoxEx()
        Me.BtnMtrTipo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.text_8 = New CLPCheckBox.CheckBoxEx()
        Me.subfamilia_1 = New CLPTextBox.TextBoxEx()
        Me.mtrfamilia_1 = New CLPTextBox.TextBoxEx()
        Me.text_6 = New CLPCheckBox.CheckBoxEx()
        Me.mtrtipo_1 = New CLPTextBox.TextBoxEx()
        Me.txtmatanexo_3 = New CLPTextBox.TextBoxEx()
        Me.txtmatanexo_18 = New CLPTextBox.TextBoxEx()
        Me.text_7 = New CLPCheckBox.CheckBoxEx()
        Me.mtrtipo_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx25 = New CLPLabel.LabelEx()
        Me.text_5 = New CLPCheckBox.CheckBoxEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.chkmatanexo_23 = New CLPCheckBox.CheckBoxEx()
        Me.label1233 = New CLPLabel.LabelEx()
        Me.text_2 = New CLPTextBox.TextBoxEx()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GCSedes = New DevExpress.XtraGrid.GridControl()
        Me.GVSedes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutView2 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GCColor = New DevExpress.XtraGrid.GridControl()
        Me.GVColor = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GCTalla = New DevExpress.XtraGrid.GridControl()
        Me.GVTalla = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SCGeneral.Panel1.SuspendLayout()
        Me.SCGeneral.Panel2.SuspendLayout()
        Me.SCGeneral.SuspendLayout()
        Me.SCCabecera.Panel1.SuspendLayout()
        Me.SCCabecera.Panel2.SuspendLayout()
        Me.SCCabecera.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnTodas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnVerSeleccionados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGenerar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.BtnProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGenerarCodebar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMrpFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBPrecio.SuspendLayout()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSedes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSedes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GCTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SCGeneral
        '
        Me.SCGeneral.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SCGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCGeneral.Location = New System.Drawing.Point(0, 0)
        Me.SCGeneral.Name = "SCGeneral"
        Me.SCGeneral.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SCGeneral.Panel1
        '
        Me.SCGeneral.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SCGeneral.Panel1.Controls.Add(Me.SCCabecera)
        '
        'SCGeneral.Panel2
        '
        Me.SCGeneral.Panel2.Controls.Add(Me.Panel3)
        Me.SCGeneral.Panel2.Controls.Add(Me.Panel2)
        Me.SCGeneral.Panel2.Controls.Add(Me.Panel1)
        Me.SCGeneral.Size = New System.Drawing.Size(952, 539)
        Me.SCGeneral.SplitterDistance = 246
        Me.SCGeneral.TabIndex = 0
        '
        'SCCabecera
        '
        Me.SCCabecera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCCabecera.IsSplitterFixed = True
        Me.SCCabecera.Location = New System.Drawing.Point(0, 0)
        Me.SCCabecera.Name = "SCCabecera"
        Me.SCCabecera.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SCCabecera.Panel1
        '
        Me.SCCabecera.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        '
        'SCCabecera.Panel2
        '
        Me.SCCabecera.Panel2.Controls.Add(Me.JTab)
        Me.SCCabecera.Size = New System.Drawing.Size(952, 246)
        Me.SCCabecera.SplitterDistance = 25
        Me.SCCabecera.TabIndex = 10204
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnTodas)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnVerSeleccionados)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnGenerar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(952, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 10
        '
        'TBtnTodas
        '
        Me.TBtnTodas.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnTodas.Location = New System.Drawing.Point(391, 2)
        Me.TBtnTodas.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnTodas.Name = "TBtnTodas"
        Me.TBtnTodas.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnTodas.Size = New System.Drawing.Size(126, 21)
        Me.TBtnTodas.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTodas.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTodas.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnTodas.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTodas.StateCommon.Back.Image = CType(resources.GetObject("TBtnTodas.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnTodas.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTodas.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnTodas.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnTodas.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnTodas.StateDisabled.Back.Image = CType(resources.GetObject("TBtnTodas.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.TBtnTodas.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTodas.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTodas.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnTodas.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTodas.StateNormal.Back.Image = CType(resources.GetObject("TBtnTodas.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnTodas.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTodas.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnTodas.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnTodas.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnTodas.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnTodas.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTodas.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTodas.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnTodas.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTodas.StatePressed.Back.Image = CType(resources.GetObject("TBtnTodas.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnTodas.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTodas.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnTodas.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnTodas.TabIndex = 7
        Me.TBtnTodas.Values.Text = "Ver Todas las Tallas"
        '
        'TBtnVerSeleccionados
        '
        Me.TBtnVerSeleccionados.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnVerSeleccionados.Location = New System.Drawing.Point(251, 2)
        Me.TBtnVerSeleccionados.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnVerSeleccionados.Name = "TBtnVerSeleccionados"
        Me.TBtnVerSeleccionados.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnVerSeleccionados.Size = New System.Drawing.Size(146, 21)
        Me.TBtnVerSeleccionados.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnVerSeleccionados.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnVerSeleccionados.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnVerSeleccionados.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnVerSeleccionados.StateCommon.Back.Image = CType(resources.GetObject("TBtnVerSeleccionados.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnVerSeleccionados.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnVerSeleccionados.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnVerSeleccionados.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnVerSeleccionados.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnVerSeleccionados.StateDisabled.Back.Image = CType(resources.GetObject("TBtnVerSeleccionados.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.TBtnVerSeleccionados.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnVerSeleccionados.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnVerSeleccionados.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnVerSeleccionados.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnVerSeleccionados.StateNormal.Back.Image = CType(resources.GetObject("TBtnVerSeleccionados.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnVerSeleccionados.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnVerSeleccionados.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnVerSeleccionados.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnVerSeleccionados.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnVerSeleccionados.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnVerSeleccionados.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnVerSeleccionados.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnVerSeleccionados.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnVerSeleccionados.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnVerSeleccionados.StatePressed.Back.Image = CType(resources.GetObject("TBtnVerSeleccionados.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnVerSeleccionados.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnVerSeleccionados.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnVerSeleccionados.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnVerSeleccionados.TabIndex = 7
        Me.TBtnVerSeleccionados.Values.Text = "Ver Tallas Seleccionadas"
        '
        'TBtnGenerar
        '
        Me.TBtnGenerar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnGenerar.Location = New System.Drawing.Point(129, 2)
        Me.TBtnGenerar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnGenerar.Name = "TBtnGenerar"
        Me.TBtnGenerar.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnGenerar.Size = New System.Drawing.Size(120, 21)
        Me.TBtnGenerar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGenerar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGenerar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGenerar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGenerar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGenerar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGenerar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGenerar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGenerar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGenerar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGenerar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGenerar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGenerar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGenerar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGenerar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGenerar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGenerar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGenerar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGenerar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGenerar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGenerar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGenerar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGenerar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGenerar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGenerar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGenerar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGenerar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGenerar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGenerar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGenerar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGenerar.TabIndex = 7
        Me.TBtnGenerar.Values.Text = "Generar materiales"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.Location = New System.Drawing.Point(73, 2)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnCerrar.Size = New System.Drawing.Size(56, 21)
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(9, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnAceptar.Size = New System.Drawing.Size(64, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'JTab
        '
        Me.JTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JTab.Location = New System.Drawing.Point(0, 0)
        Me.JTab.Name = "JTab"
        Me.JTab.PageBorder = CType(2, Janus.Windows.UI.Tab.PageBorder)
        Me.JTab.ShowFocusRectangle = False
        Me.JTab.ShowTabs = False
        Me.JTab.ShowToolTips = False
        Me.JTab.Size = New System.Drawing.Size(952, 217)
        Me.JTab.TabDisplay = CType(1, Janus.Windows.UI.Tab.TabDisplay)
        Me.JTab.TabIndex = 10210
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.VisualStyle = CType(1, Janus.Windows.UI.Tab.TabVisualStyle)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.BtnProveedor)
        Me.UiTabPage1.Controls.Add(Me.TxtProveedor_1)
        Me.UiTabPage1.Controls.Add(Me.TxtProveedor_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx20)
        Me.UiTabPage1.Controls.Add(Me.ChkVenta)
        Me.UiTabPage1.Controls.Add(Me.ChkInterna)
        Me.UiTabPage1.Controls.Add(Me.chkCompra)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx13)
        Me.UiTabPage1.Controls.Add(Me.cmbUdVenta)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.cmbUdInterna)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.cmbUdCompra)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.cmbComposicion)
        Me.UiTabPage1.Controls.Add(Me.BtnGenerarCodebar)
        Me.UiTabPage1.Controls.Add(Me.TextBoxEx1)
        Me.UiTabPage1.Controls.Add(Me.cmbgrupotalla)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.cmbTejido)
        Me.UiTabPage1.Controls.Add(Me.LabelEx79)
        Me.UiTabPage1.Controls.Add(Me.LabelEx7)
        Me.UiTabPage1.Controls.Add(Me.txtModelo)
        Me.UiTabPage1.Controls.Add(Me.Tejido)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.txtComposicion)
        Me.UiTabPage1.Controls.Add(Me.BtnSubFamilia)
        Me.UiTabPage1.Controls.Add(Me.text_9)
        Me.UiTabPage1.Controls.Add(Me.BtnMrpFamilia)
        Me.UiTabPage1.Controls.Add(Me.GBPrecio)
        Me.UiTabPage1.Controls.Add(Me.BtnMtrTipo)
        Me.UiTabPage1.Controls.Add(Me.text_8)
        Me.UiTabPage1.Controls.Add(Me.subfamilia_1)
        Me.UiTabPage1.Controls.Add(Me.mtrfamilia_1)
        Me.UiTabPage1.Controls.Add(Me.text_6)
        Me.UiTabPage1.Controls.Add(Me.mtrtipo_1)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_3)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_18)
        Me.UiTabPage1.Controls.Add(Me.text_7)
        Me.UiTabPage1.Controls.Add(Me.mtrtipo_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx25)
        Me.UiTabPage1.Controls.Add(Me.text_5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.chkmatanexo_23)
        Me.UiTabPage1.Controls.Add(Me.label1233)
        Me.UiTabPage1.Controls.Add(Me.text_2)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Key = "matanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(952, 217)
        Me.UiTabPage1.TabIndex = 0
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(594, 123)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(38, 13)
        Me.LabelEx19.TabIndex = 10238
        Me.LabelEx19.Text = "Otros"
        '
        'BtnProveedor
        '
        Me.BtnProveedor.Location = New System.Drawing.Point(595, 157)
        Me.BtnProveedor.Name = "BtnProveedor"
        Me.BtnProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnProveedor.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.TabIndex = 10234
        Me.BtnProveedor.Tag = "mtrtipo"
        Me.BtnProveedor.Values.Text = ""
        '
        'TxtProveedor_1
        '
        Me.TxtProveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtProveedor_1.CbBuscarEntidad = "mtrtipo"
        Me.TxtProveedor_1.CbBuscarPosicion = 1
        Me.TxtProveedor_1.CbDecimals = CType(2, Byte)
        Me.TxtProveedor_1.CbDecSeparator = ","c
        Me.TxtProveedor_1.CbEsRequerido = False
        Me.TxtProveedor_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.TxtProveedor_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.TxtProveedor_1.CbUserValues = Nothing
        Me.TxtProveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtProveedor_1.ForeColor = System.Drawing.Color.Red
        Me.TxtProveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtProveedor_1.Location = New System.Drawing.Point(627, 157)
        Me.TxtProveedor_1.Name = "TxtProveedor_1"
        Me.TxtProveedor_1.ReadOnly = True
        Me.TxtProveedor_1.Size = New System.Drawing.Size(301, 20)
        Me.TxtProveedor_1.TabIndex = 10237
        Me.TxtProveedor_1.Tag = "25"
        '
        'TxtProveedor_0
        '
        Me.TxtProveedor_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtProveedor_0.CbBuscarEntidad = "mtrtipo"
        Me.TxtProveedor_0.CbBuscarPosicion = 0
        Me.TxtProveedor_0.CbDecimals = CType(2, Byte)
        Me.TxtProveedor_0.CbDecSeparator = ","c
        Me.TxtProveedor_0.CbEsRequerido = False
        Me.TxtProveedor_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.TxtProveedor_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.TxtProveedor_0.CbUserValues = Nothing
        Me.TxtProveedor_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtProveedor_0.ForeColor = System.Drawing.Color.Red
        Me.TxtProveedor_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtProveedor_0.Location = New System.Drawing.Point(627, 157)
        Me.TxtProveedor_0.Name = "TxtProveedor_0"
        Me.TxtProveedor_0.ReadOnly = True
        Me.TxtProveedor_0.Size = New System.Drawing.Size(54, 20)
        Me.TxtProveedor_0.TabIndex = 10236
        Me.TxtProveedor_0.Tag = "2"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(631, 143)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(138, 13)
        Me.LabelEx20.TabIndex = 10235
        Me.LabelEx20.Text = "Proveedor / Fabricante"
        '
        'ChkVenta
        '
        Me.ChkVenta.BackColor = System.Drawing.Color.Transparent
        Me.ChkVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkVenta.Location = New System.Drawing.Point(639, 80)
        Me.ChkVenta.Name = "ChkVenta"
        Me.ChkVenta.Size = New System.Drawing.Size(16, 21)
        Me.ChkVenta.TabIndex = 16
        Me.ChkVenta.Tag = "5"
        Me.ChkVenta.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'ChkInterna
        '
        Me.ChkInterna.BackColor = System.Drawing.Color.Transparent
        Me.ChkInterna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkInterna.Location = New System.Drawing.Point(639, 52)
        Me.ChkInterna.Name = "ChkInterna"
        Me.ChkInterna.Size = New System.Drawing.Size(16, 21)
        Me.ChkInterna.TabIndex = 14
        Me.ChkInterna.Tag = "5"
        Me.ChkInterna.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkCompra
        '
        Me.chkCompra.BackColor = System.Drawing.Color.Transparent
        Me.chkCompra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkCompra.Location = New System.Drawing.Point(639, 26)
        Me.chkCompra.Name = "chkCompra"
        Me.chkCompra.Size = New System.Drawing.Size(16, 21)
        Me.chkCompra.TabIndex = 12
        Me.chkCompra.Tag = "5"
        Me.chkCompra.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(593, 0)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx14.TabIndex = 10230
        Me.LabelEx14.Text = "Unidades"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(588, 81)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx13.TabIndex = 10229
        Me.LabelEx13.Text = "Venta"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbUdVenta
        '
        Me.cmbUdVenta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUdVenta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUdVenta.BackColor = System.Drawing.Color.White
        Me.cmbUdVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUdVenta.CbBuscarEntidad = "tipunidadmedida"
        Me.cmbUdVenta.CbBuscarPosicion = 0
        Me.cmbUdVenta.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbUdVenta.Enabled = False
        Me.cmbUdVenta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUdVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUdVenta.ForeColor = System.Drawing.Color.Black
        Me.cmbUdVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUdVenta.FormattingEnabled = True
        Me.cmbUdVenta.Location = New System.Drawing.Point(656, 80)
        Me.cmbUdVenta.Name = "cmbUdVenta"
        Me.cmbUdVenta.Size = New System.Drawing.Size(83, 21)
        Me.cmbUdVenta.TabIndex = 17
        Me.cmbUdVenta.Tag = "11"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(588, 54)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx12.TabIndex = 10227
        Me.LabelEx12.Text = "Interna"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbUdInterna
        '
        Me.cmbUdInterna.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUdInterna.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUdInterna.BackColor = System.Drawing.Color.White
        Me.cmbUdInterna.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUdInterna.CbBuscarEntidad = "tipunidadmedida"
        Me.cmbUdInterna.CbBuscarPosicion = 0
        Me.cmbUdInterna.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbUdInterna.Enabled = False
        Me.cmbUdInterna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUdInterna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUdInterna.ForeColor = System.Drawing.Color.Black
        Me.cmbUdInterna.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUdInterna.FormattingEnabled = True
        Me.cmbUdInterna.ItemHeight = 13
        Me.cmbUdInterna.Location = New System.Drawing.Point(656, 53)
        Me.cmbUdInterna.Name = "cmbUdInterna"
        Me.cmbUdInterna.Size = New System.Drawing.Size(83, 21)
        Me.cmbUdInterna.TabIndex = 15
        Me.cmbUdInterna.Tag = "11"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(588, 27)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx11.TabIndex = 10225
        Me.LabelEx11.Text = "Compra"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbUdCompra
        '
        Me.cmbUdCompra.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUdCompra.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUdCompra.BackColor = System.Drawing.Color.White
        Me.cmbUdCompra.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUdCompra.CbBuscarEntidad = "tipunidadmedida"
        Me.cmbUdCompra.CbBuscarPosicion = 0
        Me.cmbUdCompra.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbUdCompra.Enabled = False
        Me.cmbUdCompra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUdCompra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUdCompra.ForeColor = System.Drawing.Color.Black
        Me.cmbUdCompra.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUdCompra.FormattingEnabled = True
        Me.cmbUdCompra.Location = New System.Drawing.Point(656, 26)
        Me.cmbUdCompra.Name = "cmbUdCompra"
        Me.cmbUdCompra.Size = New System.Drawing.Size(83, 21)
        Me.cmbUdCompra.TabIndex = 12
        Me.cmbUdCompra.Tag = "11"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(754, 0)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx10.TabIndex = 10223
        Me.LabelEx10.Text = "Textil"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(756, 65)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx1.TabIndex = 10195
        Me.LabelEx1.Text = "Composición"
        '
        'cmbComposicion
        '
        Me.cmbComposicion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbComposicion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbComposicion.BackColor = System.Drawing.Color.White
        Me.cmbComposicion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbComposicion.CbBuscarEntidad = "tipcomposicion"
        Me.cmbComposicion.CbBuscarPosicion = 0
        Me.cmbComposicion.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbComposicion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbComposicion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbComposicion.ForeColor = System.Drawing.Color.Black
        Me.cmbComposicion.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbComposicion.FormattingEnabled = True
        Me.cmbComposicion.Location = New System.Drawing.Point(754, 80)
        Me.cmbComposicion.Name = "cmbComposicion"
        Me.cmbComposicion.Size = New System.Drawing.Size(178, 21)
        Me.cmbComposicion.TabIndex = 19
        Me.cmbComposicion.Tag = "2"
        '
        'BtnGenerarCodebar
        '
        Me.BtnGenerarCodebar.Location = New System.Drawing.Point(814, 81)
        Me.BtnGenerarCodebar.Name = "BtnGenerarCodebar"
        Me.BtnGenerarCodebar.Size = New System.Drawing.Size(10, 20)
        Me.BtnGenerarCodebar.TabIndex = 10218
        Me.BtnGenerarCodebar.Values.Text = "Generar Codebar"
        Me.BtnGenerarCodebar.Visible = False
        '
        'TextBoxEx1
        '
        Me.TextBoxEx1.BackColor = System.Drawing.Color.White
        Me.TextBoxEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx1.CbBuscarEntidad = Nothing
        Me.TextBoxEx1.CbBuscarPosicion = 1
        Me.TextBoxEx1.CbDecimals = CType(2, Byte)
        Me.TextBoxEx1.CbDecSeparator = ","c
        Me.TextBoxEx1.CbEsRequerido = False
        Me.TextBoxEx1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.TextBoxEx1.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.TextBoxEx1.CbUserValues = Nothing
        Me.TextBoxEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx1.Location = New System.Drawing.Point(759, 81)
        Me.TextBoxEx1.Name = "TextBoxEx1"
        Me.TextBoxEx1.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxEx1.TabIndex = 10217
        Me.TextBoxEx1.Tag = "2"
        Me.TextBoxEx1.Visible = False
        '
        'cmbgrupotalla
        '
        Me.cmbgrupotalla.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbgrupotalla.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbgrupotalla.BackColor = System.Drawing.Color.White
        Me.cmbgrupotalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbgrupotalla.CbBuscarEntidad = "tipiva"
        Me.cmbgrupotalla.CbBuscarPosicion = 0
        Me.cmbgrupotalla.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbgrupotalla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbgrupotalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbgrupotalla.ForeColor = System.Drawing.Color.Black
        Me.cmbgrupotalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbgrupotalla.FormattingEnabled = True
        Me.cmbgrupotalla.Location = New System.Drawing.Point(421, 187)
        Me.cmbgrupotalla.Name = "cmbgrupotalla"
        Me.cmbgrupotalla.Size = New System.Drawing.Size(155, 21)
        Me.cmbgrupotalla.TabIndex = 11
        Me.cmbgrupotalla.Tag = "11"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(422, 167)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx8.TabIndex = 10211
        Me.LabelEx8.Text = "Grupo Talla"
        '
        'cmbTejido
        '
        Me.cmbTejido.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTejido.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTejido.BackColor = System.Drawing.Color.White
        Me.cmbTejido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTejido.CbBuscarEntidad = "tipiva"
        Me.cmbTejido.CbBuscarPosicion = 0
        Me.cmbTejido.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbTejido.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTejido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTejido.ForeColor = System.Drawing.Color.Black
        Me.cmbTejido.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTejido.FormattingEnabled = True
        Me.cmbTejido.Location = New System.Drawing.Point(754, 39)
        Me.cmbTejido.Name = "cmbTejido"
        Me.cmbTejido.Size = New System.Drawing.Size(179, 21)
        Me.cmbTejido.TabIndex = 18
        Me.cmbTejido.Tag = "11"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx79.Location = New System.Drawing.Point(16, 81)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx79.TabIndex = 10216
        Me.LabelEx79.Text = "Datos Material"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(12, 40)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx7.TabIndex = 10213
        Me.LabelEx7.Text = "Modelo"
        '
        'txtModelo
        '
        Me.txtModelo.BackColor = System.Drawing.Color.White
        Me.txtModelo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtModelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtModelo.CbBuscarEntidad = Nothing
        Me.txtModelo.CbBuscarPosicion = 1
        Me.txtModelo.CbDecimals = CType(2, Byte)
        Me.txtModelo.CbDecSeparator = ","c
        Me.txtModelo.CbEsRequerido = False
        Me.txtModelo.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtModelo.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtModelo.CbUserValues = Nothing
        Me.txtModelo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtModelo.ForeColor = System.Drawing.Color.Black
        Me.txtModelo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtModelo.Location = New System.Drawing.Point(9, 56)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(399, 20)
        Me.txtModelo.TabIndex = 2
        Me.txtModelo.Tag = "2"
        '
        'Tejido
        '
        Me.Tejido.AutoSize = True
        Me.Tejido.BackColor = System.Drawing.Color.Transparent
        Me.Tejido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Tejido.Location = New System.Drawing.Point(757, 24)
        Me.Tejido.Name = "Tejido"
        Me.Tejido.Size = New System.Drawing.Size(42, 13)
        Me.Tejido.TabIndex = 10211
        Me.Tejido.Text = "Tejido"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(53, 129)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx3.TabIndex = 10192
        Me.LabelEx3.Text = "Familia"
        '
        'txtComposicion
        '
        Me.txtComposicion.BackColor = System.Drawing.Color.White
        Me.txtComposicion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtComposicion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComposicion.CbBuscarEntidad = Nothing
        Me.txtComposicion.CbBuscarPosicion = 1
        Me.txtComposicion.CbDecimals = CType(2, Byte)
        Me.txtComposicion.CbDecSeparator = ","c
        Me.txtComposicion.CbEsRequerido = False
        Me.txtComposicion.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtComposicion.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtComposicion.CbUserValues = Nothing
        Me.txtComposicion.Enabled = False
        Me.txtComposicion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtComposicion.ForeColor = System.Drawing.Color.Black
        Me.txtComposicion.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtComposicion.Location = New System.Drawing.Point(824, 81)
        Me.txtComposicion.Name = "txtComposicion"
        Me.txtComposicion.Size = New System.Drawing.Size(69, 20)
        Me.txtComposicion.TabIndex = 2
        Me.txtComposicion.Tag = "2"
        '
        'BtnSubFamilia
        '
        Me.BtnSubFamilia.Location = New System.Drawing.Point(15, 176)
        Me.BtnSubFamilia.Name = "BtnSubFamilia"
        Me.BtnSubFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnSubFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnSubFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnSubFamilia.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnSubFamilia.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnSubFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnSubFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnSubFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.TabIndex = 5
        Me.BtnSubFamilia.Tag = "subfamilia"
        Me.BtnSubFamilia.Values.Text = ""
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.Transparent
        Me.text_9.Enabled = False
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.Location = New System.Drawing.Point(286, 179)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(104, 23)
        Me.text_9.TabIndex = 10186
        Me.text_9.Tag = "9"
        Me.text_9.Text = "Subproducto"
        Me.text_9.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'BtnMrpFamilia
        '
        Me.BtnMrpFamilia.Location = New System.Drawing.Point(15, 145)
        Me.BtnMrpFamilia.Name = "BtnMrpFamilia"
        Me.BtnMrpFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnMrpFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMrpFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMrpFamilia.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMrpFamilia.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnMrpFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMrpFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMrpFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMrpFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMrpFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMrpFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMrpFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.TabIndex = 4
        Me.BtnMrpFamilia.Tag = "mtrfamilia"
        Me.BtnMrpFamilia.Values.Text = ""
        '
        'GBPrecio
        '
        Me.GBPrecio.BackColor = System.Drawing.Color.Transparent
        Me.GBPrecio.Controls.Add(Me.LabelEx6)
        Me.GBPrecio.Controls.Add(Me.txtPVPVentaIVA)
        Me.GBPrecio.Controls.Add(Me.LabelEx17)
        Me.GBPrecio.Controls.Add(Me.cmbTipIva)
        Me.GBPrecio.Controls.Add(Me.LabelEx5)
        Me.GBPrecio.Controls.Add(Me.txtPVPCoste)
        Me.GBPrecio.Controls.Add(Me.LabelEx2)
        Me.GBPrecio.Controls.Add(Me.txtPVPVenta)
        Me.GBPrecio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GBPrecio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBPrecio.Location = New System.Drawing.Point(414, 0)
        Me.GBPrecio.Name = "GBPrecio"
        Me.GBPrecio.Size = New System.Drawing.Size(170, 121)
        Me.GBPrecio.TabIndex = 10
        Me.GBPrecio.TabStop = False
        Me.GBPrecio.Text = "Precio"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(4, 95)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx6.TabIndex = 10203
        Me.LabelEx6.Text = "Venta + IVA"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPVPVentaIVA
        '
        Me.txtPVPVentaIVA.BackColor = System.Drawing.Color.White
        Me.txtPVPVentaIVA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPVPVentaIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPVPVentaIVA.CbBuscarEntidad = Nothing
        Me.txtPVPVentaIVA.CbBuscarPosicion = 1
        Me.txtPVPVentaIVA.CbDecimals = CType(2, Byte)
        Me.txtPVPVentaIVA.CbDecSeparator = ","c
        Me.txtPVPVentaIVA.CbEsRequerido = False
        Me.txtPVPVentaIVA.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtPVPVentaIVA.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtPVPVentaIVA.CbUserValues = Nothing
        Me.txtPVPVentaIVA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPVPVentaIVA.ForeColor = System.Drawing.Color.Black
        Me.txtPVPVentaIVA.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPVPVentaIVA.Location = New System.Drawing.Point(79, 94)
        Me.txtPVPVentaIVA.Name = "txtPVPVentaIVA"
        Me.txtPVPVentaIVA.Size = New System.Drawing.Size(83, 20)
        Me.txtPVPVentaIVA.TabIndex = 9
        Me.txtPVPVentaIVA.Tag = "2"
        Me.txtPVPVentaIVA.Text = "0"
        Me.txtPVPVentaIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(52, 68)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx17.TabIndex = 10201
        Me.LabelEx17.Text = "Iva"
        Me.LabelEx17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTipIva
        '
        Me.cmbTipIva.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipIva.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipIva.BackColor = System.Drawing.Color.White
        Me.cmbTipIva.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipIva.CbBuscarEntidad = "tipiva"
        Me.cmbTipIva.CbBuscarPosicion = 0
        Me.cmbTipIva.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbTipIva.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipIva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipIva.ForeColor = System.Drawing.Color.Black
        Me.cmbTipIva.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipIva.FormattingEnabled = True
        Me.cmbTipIva.Location = New System.Drawing.Point(79, 67)
        Me.cmbTipIva.Name = "cmbTipIva"
        Me.cmbTipIva.Size = New System.Drawing.Size(83, 21)
        Me.cmbTipIva.TabIndex = 8
        Me.cmbTipIva.Tag = "11"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(39, 42)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx5.TabIndex = 10199
        Me.LabelEx5.Text = "Coste"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPVPCoste
        '
        Me.txtPVPCoste.BackColor = System.Drawing.Color.White
        Me.txtPVPCoste.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPVPCoste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPVPCoste.CbBuscarEntidad = Nothing
        Me.txtPVPCoste.CbBuscarPosicion = 1
        Me.txtPVPCoste.CbDecimals = CType(2, Byte)
        Me.txtPVPCoste.CbDecSeparator = ","c
        Me.txtPVPCoste.CbEsRequerido = False
        Me.txtPVPCoste.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtPVPCoste.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtPVPCoste.CbUserValues = Nothing
        Me.txtPVPCoste.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPVPCoste.ForeColor = System.Drawing.Color.Black
        Me.txtPVPCoste.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPVPCoste.Location = New System.Drawing.Point(79, 41)
        Me.txtPVPCoste.Name = "txtPVPCoste"
        Me.txtPVPCoste.Size = New System.Drawing.Size(83, 20)
        Me.txtPVPCoste.TabIndex = 7
        Me.txtPVPCoste.Tag = "2"
        Me.txtPVPCoste.Text = "0"
        Me.txtPVPCoste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(39, 16)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx2.TabIndex = 10197
        Me.LabelEx2.Text = "Venta"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPVPVenta
        '
        Me.txtPVPVenta.BackColor = System.Drawing.Color.White
        Me.txtPVPVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPVPVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPVPVenta.CbBuscarEntidad = Nothing
        Me.txtPVPVenta.CbBuscarPosicion = 1
        Me.txtPVPVenta.CbDecimals = CType(2, Byte)
        Me.txtPVPVenta.CbDecSeparator = ","c
        Me.txtPVPVenta.CbEsRequerido = False
        Me.txtPVPVenta.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtPVPVenta.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtPVPVenta.CbUserValues = Nothing
        Me.txtPVPVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPVPVenta.ForeColor = System.Drawing.Color.Black
        Me.txtPVPVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPVPVenta.Location = New System.Drawing.Point(79, 15)
        Me.txtPVPVenta.Name = "txtPVPVenta"
        Me.txtPVPVenta.Size = New System.Drawing.Size(83, 20)
        Me.txtPVPVenta.TabIndex = 6
        Me.txtPVPVenta.Tag = "2"
        Me.txtPVPVenta.Text = "0"
        Me.txtPVPVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnMtrTipo
        '
        Me.BtnMtrTipo.Location = New System.Drawing.Point(15, 109)
        Me.BtnMtrTipo.Name = "BtnMtrTipo"
        Me.BtnMtrTipo.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrTipo.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMtrTipo.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrTipo.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMtrTipo.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnMtrTipo.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMtrTipo.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnMtrTipo.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.TabIndex = 3
        Me.BtnMtrTipo.Tag = "mtrtipo"
        Me.BtnMtrTipo.Values.Text = ""
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.Transparent
        Me.text_8.Enabled = False
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.Location = New System.Drawing.Point(286, 156)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(116, 23)
        Me.text_8.TabIndex = 10186
        Me.text_8.Tag = "8"
        Me.text_8.Text = "Gestión de Stock"
        Me.text_8.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'subfamilia_1
        '
        Me.subfamilia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.subfamilia_1.CbBuscarEntidad = "subfamilia"
        Me.subfamilia_1.CbBuscarPosicion = 1
        Me.subfamilia_1.CbDecimals = CType(2, Byte)
        Me.subfamilia_1.CbDecSeparator = ","c
        Me.subfamilia_1.CbEsRequerido = False
        Me.subfamilia_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.subfamilia_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.subfamilia_1.CbUserValues = Nothing
        Me.subfamilia_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.subfamilia_1.ForeColor = System.Drawing.Color.Red
        Me.subfamilia_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.subfamilia_1.Location = New System.Drawing.Point(49, 179)
        Me.subfamilia_1.Name = "subfamilia_1"
        Me.subfamilia_1.ReadOnly = True
        Me.subfamilia_1.Size = New System.Drawing.Size(220, 20)
        Me.subfamilia_1.TabIndex = 10187
        Me.subfamilia_1.Tag = "27"
        '
        'mtrfamilia_1
        '
        Me.mtrfamilia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrfamilia_1.CbBuscarEntidad = "mtrfamilia"
        Me.mtrfamilia_1.CbBuscarPosicion = 1
        Me.mtrfamilia_1.CbDecimals = CType(2, Byte)
        Me.mtrfamilia_1.CbDecSeparator = ","c
        Me.mtrfamilia_1.CbEsRequerido = False
        Me.mtrfamilia_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.mtrfamilia_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.mtrfamilia_1.CbUserValues = Nothing
        Me.mtrfamilia_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrfamilia_1.ForeColor = System.Drawing.Color.Red
        Me.mtrfamilia_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrfamilia_1.Location = New System.Drawing.Point(49, 144)
        Me.mtrfamilia_1.Name = "mtrfamilia_1"
        Me.mtrfamilia_1.ReadOnly = True
        Me.mtrfamilia_1.Size = New System.Drawing.Size(220, 20)
        Me.mtrfamilia_1.TabIndex = 10188
        Me.mtrfamilia_1.Tag = "26"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.Transparent
        Me.text_6.Enabled = False
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.Location = New System.Drawing.Point(286, 111)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(80, 23)
        Me.text_6.TabIndex = 10186
        Me.text_6.Tag = "6"
        Me.text_6.Text = "Compra"
        Me.text_6.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'mtrtipo_1
        '
        Me.mtrtipo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_1.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_1.CbBuscarPosicion = 1
        Me.mtrtipo_1.CbDecimals = CType(2, Byte)
        Me.mtrtipo_1.CbDecSeparator = ","c
        Me.mtrtipo_1.CbEsRequerido = False
        Me.mtrtipo_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.mtrtipo_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.mtrtipo_1.CbUserValues = Nothing
        Me.mtrtipo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_1.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_1.Location = New System.Drawing.Point(49, 109)
        Me.mtrtipo_1.Name = "mtrtipo_1"
        Me.mtrtipo_1.ReadOnly = True
        Me.mtrtipo_1.Size = New System.Drawing.Size(220, 20)
        Me.mtrtipo_1.TabIndex = 10186
        Me.mtrtipo_1.Tag = "25"
        '
        'txtmatanexo_3
        '
        Me.txtmatanexo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_3.CbBuscarEntidad = "mtrfamilia"
        Me.txtmatanexo_3.CbBuscarPosicion = 0
        Me.txtmatanexo_3.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_3.CbDecSeparator = ","c
        Me.txtmatanexo_3.CbEsRequerido = False
        Me.txtmatanexo_3.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtmatanexo_3.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtmatanexo_3.CbUserValues = Nothing
        Me.txtmatanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_3.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_3.Location = New System.Drawing.Point(53, 144)
        Me.txtmatanexo_3.Name = "txtmatanexo_3"
        Me.txtmatanexo_3.ReadOnly = True
        Me.txtmatanexo_3.Size = New System.Drawing.Size(54, 20)
        Me.txtmatanexo_3.TabIndex = 10183
        Me.txtmatanexo_3.Tag = "3"
        '
        'txtmatanexo_18
        '
        Me.txtmatanexo_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_18.CbBuscarEntidad = "subfamilia"
        Me.txtmatanexo_18.CbBuscarPosicion = 0
        Me.txtmatanexo_18.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_18.CbDecSeparator = ","c
        Me.txtmatanexo_18.CbEsRequerido = False
        Me.txtmatanexo_18.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtmatanexo_18.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtmatanexo_18.CbUserValues = Nothing
        Me.txtmatanexo_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_18.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_18.Location = New System.Drawing.Point(53, 179)
        Me.txtmatanexo_18.Name = "txtmatanexo_18"
        Me.txtmatanexo_18.ReadOnly = True
        Me.txtmatanexo_18.Size = New System.Drawing.Size(54, 20)
        Me.txtmatanexo_18.TabIndex = 10184
        Me.txtmatanexo_18.Tag = "18"
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.Transparent
        Me.text_7.Enabled = False
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.Location = New System.Drawing.Point(286, 133)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(104, 23)
        Me.text_7.TabIndex = 10186
        Me.text_7.Tag = "7"
        Me.text_7.Text = "Kit de Venta"
        Me.text_7.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'mtrtipo_0
        '
        Me.mtrtipo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_0.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_0.CbBuscarPosicion = 0
        Me.mtrtipo_0.CbDecimals = CType(2, Byte)
        Me.mtrtipo_0.CbDecSeparator = ","c
        Me.mtrtipo_0.CbEsRequerido = False
        Me.mtrtipo_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.mtrtipo_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.mtrtipo_0.CbUserValues = Nothing
        Me.mtrtipo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_0.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_0.Location = New System.Drawing.Point(53, 109)
        Me.mtrtipo_0.Name = "mtrtipo_0"
        Me.mtrtipo_0.ReadOnly = True
        Me.mtrtipo_0.Size = New System.Drawing.Size(54, 20)
        Me.mtrtipo_0.TabIndex = 10185
        Me.mtrtipo_0.Tag = "2"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(53, 95)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx25.TabIndex = 10182
        Me.LabelEx25.Text = "Tipo"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.Transparent
        Me.text_5.Enabled = False
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.Location = New System.Drawing.Point(286, 90)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(63, 21)
        Me.text_5.TabIndex = 10186
        Me.text_5.Tag = "5"
        Me.text_5.Text = "Venta"
        Me.text_5.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(53, 164)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx4.TabIndex = 10181
        Me.LabelEx4.Text = "Subfamilia "
        '
        'chkmatanexo_23
        '
        Me.chkmatanexo_23.BackColor = System.Drawing.Color.Transparent
        Me.chkmatanexo_23.Checked = True
        Me.chkmatanexo_23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkmatanexo_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatanexo_23.Location = New System.Drawing.Point(421, 123)
        Me.chkmatanexo_23.Name = "chkmatanexo_23"
        Me.chkmatanexo_23.Size = New System.Drawing.Size(148, 33)
        Me.chkmatanexo_23.TabIndex = 10
        Me.chkmatanexo_23.Tag = "23"
        Me.chkmatanexo_23.Text = "Generar código barras"
        Me.chkmatanexo_23.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'label1233
        '
        Me.label1233.AutoSize = True
        Me.label1233.BackColor = System.Drawing.Color.Transparent
        Me.label1233.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.label1233.Location = New System.Drawing.Point(12, 1)
        Me.label1233.Name = "label1233"
        Me.label1233.Size = New System.Drawing.Size(51, 13)
        Me.label1233.TabIndex = 10053
        Me.label1233.Text = "Nombre"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = Nothing
        Me.text_2.CbBuscarPosicion = 1
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = ","c
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_2.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(8, 17)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(400, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(952, 217)
        Me.ShapeContainer1.TabIndex = 10214
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.RectangleShape4.FillColor = System.Drawing.Color.LightBlue
        Me.RectangleShape4.FillGradientColor = System.Drawing.Color.Transparent
        Me.RectangleShape4.FillGradientStyle = CType(2, Microsoft.VisualBasic.PowerPacks.FillGradientStyle)
        Me.RectangleShape4.Location = New System.Drawing.Point(586, 129)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(351, 80)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.RectangleShape3.Location = New System.Drawing.Point(586, 5)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(157, 114)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.RectangleShape2.Location = New System.Drawing.Point(747, 5)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(191, 114)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.RectangleShape1.Location = New System.Drawing.Point(8, 88)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(399, 121)
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(759, 85)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx9.TabIndex = 10211
        Me.LabelEx9.Text = "Código de Barras"
        Me.LabelEx9.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.KryptonButton1)
        Me.Panel3.Controls.Add(Me.GCSedes)
        Me.Panel3.Location = New System.Drawing.Point(3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(350, 314)
        Me.Panel3.TabIndex = 3
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonButton1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(350, 30)
        Me.KryptonButton1.StateCommon.Back.Image = CType(resources.GetObject("KryptonButton1.StateCommon.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton1.TabIndex = 10240
        Me.KryptonButton1.Values.Text = "Sede y Almacén"
        '
        'GCSedes
        '
        Me.GCSedes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GCSedes.EmbeddedNavigator.ButtonStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GCSedes.EmbeddedNavigator.Name = ""
        Me.GCSedes.Location = New System.Drawing.Point(0, 29)
        Me.GCSedes.LookAndFeel.SkinName = "Coffee"
        Me.GCSedes.MainView = Me.GVSedes
        Me.GCSedes.Name = "GCSedes"
        Me.GCSedes.Size = New System.Drawing.Size(350, 285)
        Me.GCSedes.TabIndex = 10186
        Me.GCSedes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSedes, Me.LayoutView2})
        '
        'GVSedes
        '
        Me.GVSedes.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GVSedes.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GVSedes.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GVSedes.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GVSedes.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GVSedes.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GVSedes.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.Empty.Options.UseBackColor = True
        Me.GVSedes.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.EvenRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.EvenRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVSedes.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GVSedes.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GVSedes.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GVSedes.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GVSedes.Appearance.FixedLine.Options.UseBackColor = True
        Me.GVSedes.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GVSedes.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GVSedes.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVSedes.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.FocusedRow.Options.UseFont = True
        Me.GVSedes.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GVSedes.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupButton.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GVSedes.Appearance.GroupButton.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GVSedes.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GVSedes.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GVSedes.Appearance.GroupRow.Options.UseFont = True
        Me.GVSedes.Appearance.GroupRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GVSedes.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GVSedes.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GVSedes.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVSedes.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GVSedes.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVSedes.Appearance.HorzLine.Options.UseBackColor = True
        Me.GVSedes.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.OddRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.OddRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVSedes.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GVSedes.Appearance.Preview.Options.UseBackColor = True
        Me.GVSedes.Appearance.Preview.Options.UseForeColor = True
        Me.GVSedes.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.Row.Options.UseBackColor = True
        Me.GVSedes.Appearance.Row.Options.UseForeColor = True
        Me.GVSedes.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GVSedes.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GVSedes.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.SelectedRow.Options.UseFont = True
        Me.GVSedes.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVSedes.Appearance.VertLine.Options.UseBackColor = True
        Me.GVSedes.BorderStyle = CType(6, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GVSedes.FocusRectStyle = CType(1, DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.GVSedes.GridControl = Me.GCSedes
        Me.GVSedes.GroupFooterShowMode = CType(2, DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode)
        Me.GVSedes.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GVSedes.HorzScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GVSedes.Name = "GVSedes"
        Me.GVSedes.OptionsBehavior.AllowIncrementalSearch = True
        Me.GVSedes.OptionsCustomization.AllowRowSizing = True
        Me.GVSedes.OptionsNavigation.EnterMoveNextColumn = True
        Me.GVSedes.OptionsPrint.AutoWidth = False
        Me.GVSedes.OptionsPrint.ExpandAllGroups = False
        Me.GVSedes.OptionsPrint.PrintDetails = True
        Me.GVSedes.OptionsPrint.PrintFilterInfo = True
        Me.GVSedes.OptionsPrint.UsePrintStyles = True
        Me.GVSedes.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GVSedes.OptionsSelection.MultiSelect = True
        Me.GVSedes.OptionsView.ColumnAutoWidth = False
        Me.GVSedes.OptionsView.EnableAppearanceEvenRow = True
        Me.GVSedes.OptionsView.GroupDrawMode = CType(1, DevExpress.XtraGrid.Views.Grid.GroupDrawMode)
        Me.GVSedes.OptionsView.RowAutoHeight = True
        Me.GVSedes.OptionsView.ShowAutoFilterRow = True
        Me.GVSedes.OptionsView.ShowChildrenInGroupPanel = True
        Me.GVSedes.OptionsView.ShowFilterPanelMode = CType(1, DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode)
        Me.GVSedes.OptionsView.ShowFooter = True
        Me.GVSedes.OptionsView.ShowGroupedColumns = True
        Me.GVSedes.OptionsView.ShowGroupPanel = False
        Me.GVSedes.PaintStyleName = "MixedXP"
        Me.GVSedes.VertScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GVSedes.ViewCaption = "Personal"
        '
        'LayoutView2
        '
        Me.LayoutView2.GridControl = Me.GCSedes
        Me.LayoutView2.Name = "LayoutView2"
        Me.LayoutView2.TemplateCard = Nothing
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.KryptonButton3)
        Me.Panel2.Controls.Add(Me.GCColor)
        Me.Panel2.Location = New System.Drawing.Point(653, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(294, 314)
        Me.Panel2.TabIndex = 2
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonButton3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(294, 30)
        Me.KryptonButton3.StateCommon.Back.Image = CType(resources.GetObject("KryptonButton3.StateCommon.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.TabIndex = 10241
        Me.KryptonButton3.Values.Text = "Color / Tono"
        '
        'GCColor
        '
        Me.GCColor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GCColor.EmbeddedNavigator.ButtonStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GCColor.EmbeddedNavigator.Name = ""
        Me.GCColor.Location = New System.Drawing.Point(0, 29)
        Me.GCColor.LookAndFeel.SkinName = "Coffee"
        Me.GCColor.MainView = Me.GVColor
        Me.GCColor.Name = "GCColor"
        Me.GCColor.Size = New System.Drawing.Size(294, 285)
        Me.GCColor.TabIndex = 10186
        Me.GCColor.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVColor, Me.LayoutView1})
        '
        'GVColor
        '
        Me.GVColor.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVColor.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVColor.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVColor.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GVColor.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GVColor.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GVColor.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVColor.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GVColor.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVColor.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GVColor.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GVColor.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GVColor.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GVColor.Appearance.Empty.Options.UseBackColor = True
        Me.GVColor.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVColor.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.EvenRow.Options.UseBackColor = True
        Me.GVColor.Appearance.EvenRow.Options.UseForeColor = True
        Me.GVColor.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVColor.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVColor.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVColor.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GVColor.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GVColor.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GVColor.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVColor.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GVColor.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GVColor.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GVColor.Appearance.FixedLine.Options.UseBackColor = True
        Me.GVColor.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GVColor.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GVColor.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GVColor.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVColor.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVColor.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GVColor.Appearance.FocusedRow.Options.UseFont = True
        Me.GVColor.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GVColor.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVColor.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVColor.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GVColor.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GVColor.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GVColor.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVColor.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVColor.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.GroupButton.Options.UseBackColor = True
        Me.GVColor.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GVColor.Appearance.GroupButton.Options.UseForeColor = True
        Me.GVColor.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVColor.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVColor.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GVColor.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GVColor.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GVColor.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVColor.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GVColor.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GVColor.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVColor.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVColor.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GVColor.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.GroupRow.Options.UseBackColor = True
        Me.GVColor.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GVColor.Appearance.GroupRow.Options.UseFont = True
        Me.GVColor.Appearance.GroupRow.Options.UseForeColor = True
        Me.GVColor.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GVColor.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GVColor.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GVColor.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GVColor.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GVColor.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVColor.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVColor.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GVColor.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GVColor.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GVColor.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVColor.Appearance.HorzLine.Options.UseBackColor = True
        Me.GVColor.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GVColor.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.OddRow.Options.UseBackColor = True
        Me.GVColor.Appearance.OddRow.Options.UseForeColor = True
        Me.GVColor.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVColor.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GVColor.Appearance.Preview.Options.UseBackColor = True
        Me.GVColor.Appearance.Preview.Options.UseForeColor = True
        Me.GVColor.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GVColor.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.Row.Options.UseBackColor = True
        Me.GVColor.Appearance.Row.Options.UseForeColor = True
        Me.GVColor.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GVColor.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GVColor.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GVColor.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GVColor.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVColor.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GVColor.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVColor.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GVColor.Appearance.SelectedRow.Options.UseFont = True
        Me.GVColor.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GVColor.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVColor.Appearance.VertLine.Options.UseBackColor = True
        Me.GVColor.BorderStyle = CType(6, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GVColor.FocusRectStyle = CType(1, DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.GVColor.GridControl = Me.GCColor
        Me.GVColor.GroupFooterShowMode = CType(2, DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode)
        Me.GVColor.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GVColor.HorzScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GVColor.Name = "GVColor"
        Me.GVColor.OptionsBehavior.AllowIncrementalSearch = True
        Me.GVColor.OptionsCustomization.AllowRowSizing = True
        Me.GVColor.OptionsNavigation.EnterMoveNextColumn = True
        Me.GVColor.OptionsPrint.AutoWidth = False
        Me.GVColor.OptionsPrint.ExpandAllGroups = False
        Me.GVColor.OptionsPrint.PrintDetails = True
        Me.GVColor.OptionsPrint.PrintFilterInfo = True
        Me.GVColor.OptionsPrint.UsePrintStyles = True
        Me.GVColor.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GVColor.OptionsSelection.MultiSelect = True
        Me.GVColor.OptionsView.ColumnAutoWidth = False
        Me.GVColor.OptionsView.EnableAppearanceEvenRow = True
        Me.GVColor.OptionsView.GroupDrawMode = CType(1, DevExpress.XtraGrid.Views.Grid.GroupDrawMode)
        Me.GVColor.OptionsView.RowAutoHeight = True
        Me.GVColor.OptionsView.ShowAutoFilterRow = True
        Me.GVColor.OptionsView.ShowChildrenInGroupPanel = True
        Me.GVColor.OptionsView.ShowFilterPanelMode = CType(1, DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode)
        Me.GVColor.OptionsView.ShowFooter = True
        Me.GVColor.OptionsView.ShowGroupedColumns = True
        Me.GVColor.OptionsView.ShowGroupPanel = False
        Me.GVColor.PaintStyleName = "MixedXP"
        Me.GVColor.VertScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GVColor.ViewCaption = "Personal"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.GCColor
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GCTalla)
        Me.Panel1.Controls.Add(Me.KryptonButton2)
        Me.Panel1.Location = New System.Drawing.Point(356, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 314)
        Me.Panel1.TabIndex = 1
        '
        'GCTalla
        '
        Me.GCTalla.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GCTalla.EmbeddedNavigator.ButtonStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GCTalla.EmbeddedNavigator.Name = ""
        Me.GCTalla.Location = New System.Drawing.Point(0, 29)
        Me.GCTalla.LookAndFeel.SkinName = "Coffee"
        Me.GCTalla.MainView = Me.GVTalla
        Me.GCTalla.Name = "GCTalla"
        Me.GCTalla.Size = New System.Drawing.Size(294, 285)
        Me.GCTalla.TabIndex = 10186
        Me.GCTalla.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVTalla, Me.LV})
        '
        'GVTalla
        '
        Me.GVTalla.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVTalla.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVTalla.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVTalla.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GVTalla.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GVTalla.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GVTalla.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVTalla.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GVTalla.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVTalla.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GVTalla.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GVTalla.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GVTalla.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GVTalla.Appearance.Empty.Options.UseBackColor = True
        Me.GVTalla.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVTalla.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.EvenRow.Options.UseBackColor = True
        Me.GVTalla.Appearance.EvenRow.Options.UseForeColor = True
        Me.GVTalla.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVTalla.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVTalla.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVTalla.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GVTalla.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GVTalla.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GVTalla.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVTalla.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GVTalla.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GVTalla.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GVTalla.Appearance.FixedLine.Options.UseBackColor = True
        Me.GVTalla.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GVTalla.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GVTalla.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GVTalla.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVTalla.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVTalla.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GVTalla.Appearance.FocusedRow.Options.UseFont = True
        Me.GVTalla.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GVTalla.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVTalla.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVTalla.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GVTalla.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GVTalla.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GVTalla.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVTalla.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVTalla.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.GroupButton.Options.UseBackColor = True
        Me.GVTalla.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GVTalla.Appearance.GroupButton.Options.UseForeColor = True
        Me.GVTalla.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVTalla.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVTalla.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GVTalla.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GVTalla.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GVTalla.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVTalla.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GVTalla.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GVTalla.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVTalla.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVTalla.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GVTalla.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.GroupRow.Options.UseBackColor = True
        Me.GVTalla.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GVTalla.Appearance.GroupRow.Options.UseFont = True
        Me.GVTalla.Appearance.GroupRow.Options.UseForeColor = True
        Me.GVTalla.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GVTalla.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GVTalla.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GVTalla.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GVTalla.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GVTalla.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVTalla.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVTalla.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GVTalla.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GVTalla.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GVTalla.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVTalla.Appearance.HorzLine.Options.UseBackColor = True
        Me.GVTalla.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GVTalla.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.OddRow.Options.UseBackColor = True
        Me.GVTalla.Appearance.OddRow.Options.UseForeColor = True
        Me.GVTalla.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVTalla.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GVTalla.Appearance.Preview.Options.UseBackColor = True
        Me.GVTalla.Appearance.Preview.Options.UseForeColor = True
        Me.GVTalla.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GVTalla.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.Row.Options.UseBackColor = True
        Me.GVTalla.Appearance.Row.Options.UseForeColor = True
        Me.GVTalla.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GVTalla.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GVTalla.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GVTalla.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GVTalla.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVTalla.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GVTalla.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVTalla.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GVTalla.Appearance.SelectedRow.Options.UseFont = True
        Me.GVTalla.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GVTalla.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVTalla.Appearance.VertLine.Options.UseBackColor = True
        Me.GVTalla.BorderStyle = CType(6, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GVTalla.FocusRectStyle = CType(1, DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.GVTalla.GridControl = Me.GCTalla
        Me.GVTalla.GroupFooterShowMode = CType(2, DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode)
        Me.GVTalla.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GVTalla.HorzScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GVTalla.Name = "GVTalla"
        Me.GVTalla.OptionsBehavior.AllowIncrementalSearch = True
        Me.GVTalla.OptionsCustomization.AllowRowSizing = True
        Me.GVTalla.OptionsNavigation.EnterMoveNextColumn = True
        Me.GVTalla.OptionsPrint.AutoWidth = False
        Me.GVTalla.OptionsPrint.ExpandAllGroups = False
        Me.GVTalla.OptionsPrint.PrintDetails = True
        Me.GVTalla.OptionsPrint.PrintFilterInfo = True
        Me.GVTalla.OptionsPrint.UsePrintStyles = True
        Me.GVTalla.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GVTalla.OptionsSelection.MultiSelect = True
        Me.GVTalla.OptionsView.ColumnAutoWidth = False
        Me.GVTalla.OptionsView.EnableAppearanceEvenRow = True
        Me.GVTalla.OptionsView.GroupDrawMode = CType(1, DevExpress.XtraGrid.Views.Grid.GroupDrawMode)
        Me.GVTalla.OptionsView.RowAutoHeight = True
        Me.GVTalla.OptionsView.ShowAutoFilterRow = True
        Me.GVTalla.OptionsView.ShowChildrenInGroupPanel = True
        Me.GVTalla.OptionsView.ShowFilterPanelMode = CType(1, DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode)
        Me.GVTalla.OptionsView.ShowFooter = True
        Me.GVTalla.OptionsView.ShowGroupedColumns = True
        Me.GVTalla.OptionsView.ShowGroupPanel = False
        Me.GVTalla.PaintStyleName = "MixedXP"
        Me.GVTalla.VertScrollVisibility = CType(1, DevExpress.XtraGrid.Views.Base.ScrollVisibility)
        Me.GVTalla.ViewCaption = "Personal"
        '
        'LV
        '
        Me.LV.GridControl = Me.GCTalla
        Me.LV.Name = "LV"
        Me.LV.TemplateCard = Nothing
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonButton2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(294, 30)
        Me.KryptonButton2.StateCommon.Back.Image = CType(resources.GetObject("KryptonButton2.StateCommon.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.TabIndex = 10240
        Me.KryptonButton2.Values.Text = "Talla / Calibre"
        '
        'frmGenerarMaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(952, 539)
        Me.Controls.Add(Me.SCGeneral)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGenerarMaterial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generación de Materiales"
        Me.SCGeneral.Panel1.ResumeLayout(False)
        Me.SCGeneral.Panel2.ResumeLayout(False)
        Me.SCGeneral.ResumeLayout(False)
        Me.SCCabecera.Panel1.ResumeLayout(False)
        Me.SCCabecera.Panel2.ResumeLayout(False)
        Me.SCCabecera.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnTodas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnVerSeleccionados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGenerar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.BtnProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnGenerarCodebar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMrpFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBPrecio.ResumeLayout(False)
        Me.GBPrecio.PerformLayout()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSedes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSedes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GCTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
