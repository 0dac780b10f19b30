Partial Class frmCrearOrdenTrabajo
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCrearOrdenTrabajo))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnNuevaOrden = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.LabelEx15 = New CLPLabel.LabelEx()
        Me.txtIVA = New CLPTextBox.TextBoxEx()
        Me.text_25 = New CLPTextBox.TextBoxEx()
        Me.text_4 = New CLPTextBox.TextBoxEx()
        Me.text_11 = New CLPTextBox.TextBoxEx()
        Me.LabelEx44 = New CLPLabel.LabelEx()
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.text_10 = New CLPTextBox.TextBoxEx()
        Me.text_3 = New CLPTextBox.TextBoxEx()
        Me.btnNuevoContacto = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNuevoCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.txtOrdenTrabajoAnexo_2 = New CLPTextBox.TextBoxEx()
        Me.txtOrdenTrabajoAnexo_4 = New CLPTextBox.TextBoxEx()
        Me.txtOrdenTrabajoAnexo_3 = New CLPTextBox.TextBoxEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.text_15 = New CLPCheckBox.CheckBoxEx()
        Me.text_13 = New CLPCheckBox.CheckBoxEx()
        Me.text_14 = New CLPCheckBox.CheckBoxEx()
        Me.text_12 = New CLPCheckBox.CheckBoxEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.text_9 = New CLPTextBox.TextBoxEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.text_8 = New CLPTextBox.TextBoxEx()
        Me.text_7 = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarContacto = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx68 = New CLPLabel.LabelEx()
        Me.BtnBuscarMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx33 = New CLPLabel.LabelEx()
        Me.text_1 = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.text_24 = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.text_5 = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarCliente_AlVenta = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.text_6 = New CLPTextBox.TextBoxEx()
        Me.btnNuevoReg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.JTab = New Janus.Windows.UI.Tab.UITab()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.text_21 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx16 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.cmbTipoCliente = New CLPComboBox.ComboBoxEx()
        Me.txtNuevoRazonSoc = New CLPTextBox.TextBoxEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.txtNuevoCliente = New CLPTextBox.TextBoxEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.btnCancelarCobro = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.cmbTipContacto = New CLPComboBox.ComboBoxEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.txtContacto = New CLPTextBox.TextBoxEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.txtObservaciones = New CLPTextBox.TextBoxEx()
        Me.text_27 = New CLPCheckBox.CheckBoxEx()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.btnNuevaOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.btnNuevoContacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarContacto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliente_AlVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevoReg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.btnCancelarCobro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(870, 600)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 0
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.btnNuevaOrden)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(870, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateCommon.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Rounding4
        Me.KryptonPanelToolBarFicha.StateCommon.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Rounding4
        Me.KryptonPanelToolBarFicha.TabIndex = 15
        '
        'btnNuevaOrden
        '
        Me.btnNuevaOrden.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnNuevaOrden.Location = New System.Drawing.Point(138, 2)
        Me.btnNuevaOrden.Margin = New System.Windows.Forms.Padding(1)
        Me.btnNuevaOrden.Name = "btnNuevaOrden"
        Me.btnNuevaOrden.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnNuevaOrden.Size = New System.Drawing.Size(147, 21)
        Me.btnNuevaOrden.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnNuevaOrden.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnNuevaOrden.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNuevaOrden.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnNuevaOrden.StateCommon.Back.Image = CType(resources.GetObject("btnNuevaOrden.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnNuevaOrden.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnNuevaOrden.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.btnNuevaOrden.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnNuevaOrden.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnNuevaOrden.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnNuevaOrden.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnNuevaOrden.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNuevaOrden.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnNuevaOrden.StateNormal.Back.Image = CType(resources.GetObject("btnNuevaOrden.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnNuevaOrden.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnNuevaOrden.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.btnNuevaOrden.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.btnNuevaOrden.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnNuevaOrden.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnNuevaOrden.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnNuevaOrden.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNuevaOrden.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnNuevaOrden.StatePressed.Back.Image = CType(resources.GetObject("btnNuevaOrden.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnNuevaOrden.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnNuevaOrden.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.btnNuevaOrden.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnNuevaOrden.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.btnNuevaOrden.TabIndex = 201
        Me.btnNuevaOrden.Values.Text = "Nueva orden de trabajo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.Location = New System.Drawing.Point(78, 2)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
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
        Me.TBtnCerrar.TabIndex = 201
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(9, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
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
        Me.TBtnAceptar.TabIndex = 200
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx15)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtIVA)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_25)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx44)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnNuevoContacto)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnNuevoCliente)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtOrdenTrabajoAnexo_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtOrdenTrabajoAnexo_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtOrdenTrabajoAnexo_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_15)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_13)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_27)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_14)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_12)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarContacto)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx68)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarMaterial)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx33)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarCfgContador)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_24)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx13)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarCliente_AlVenta)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnNuevoReg)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnCancelar)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnAceptar)
        Me.SplitContainer2.Panel2.Controls.Add(Me.JTab)
        Me.SplitContainer2.Size = New System.Drawing.Size(870, 571)
        Me.SplitContainer2.SplitterDistance = 432
        Me.SplitContainer2.TabIndex = 0
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(503, 42)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx15.TabIndex = 423423495
        Me.LabelEx15.Text = "IVA :"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIVA
        '
        Me.txtIVA.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtIVA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIVA.CbBuscarEntidad = "Cliente"
        Me.txtIVA.CbBuscarPosicion = 2
        Me.txtIVA.CbDecimals = CType(2, Byte)
        Me.txtIVA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtIVA.CbEsRequerido = False
        Me.txtIVA.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtIVA.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtIVA.CbUserValues = Nothing
        Me.txtIVA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtIVA.ForeColor = System.Drawing.Color.Red
        Me.txtIVA.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtIVA.Location = New System.Drawing.Point(506, 55)
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.ReadOnly = True
        Me.txtIVA.Size = New System.Drawing.Size(48, 20)
        Me.txtIVA.TabIndex = 423423491
        Me.txtIVA.Tag = "5"
        '
        'text_25
        '
        Me.text_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = "CfgContador"
        Me.text_25.CbBuscarPosicion = 1
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_25.CbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(45, 20)
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(236, 20)
        Me.text_25.TabIndex = 4324435
        Me.text_25.Tag = ""
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Cliente"
        Me.text_4.CbBuscarPosicion = 1
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(45, 55)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(236, 20)
        Me.text_4.TabIndex = 423423485
        Me.text_4.Tag = "4"
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.White
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 3
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Black
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(45, 137)
        Me.text_11.Multiline = True
        Me.text_11.Name = "text_11"
        Me.text_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_11.Size = New System.Drawing.Size(613, 65)
        Me.text_11.TabIndex = 7
        Me.text_11.Tag = "11"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(460, 6)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx44.TabIndex = 423423490
        Me.LabelEx44.Text = "Fecha"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(462, 20)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(92, 20)
        Me.text_2.TabIndex = 423423489
        Me.text_2.Tag = "2"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = "MaterialVenta"
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Red
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(138, 165)
        Me.text_10.Name = "text_10"
        Me.text_10.ReadOnly = True
        Me.text_10.Size = New System.Drawing.Size(28, 20)
        Me.text_10.TabIndex = 423423488
        Me.text_10.Tag = "10"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Cliente"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(45, 55)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(29, 20)
        Me.text_3.TabIndex = 423423486
        Me.text_3.Tag = "3"
        '
        'btnNuevoContacto
        '
        Me.btnNuevoContacto.Location = New System.Drawing.Point(560, 91)
        Me.btnNuevoContacto.Name = "btnNuevoContacto"
        Me.btnNuevoContacto.Size = New System.Drawing.Size(96, 27)
        Me.btnNuevoContacto.TabIndex = 5
        Me.btnNuevoContacto.Values.Text = "Nuevo contacto"
        '
        'btnNuevoCliente
        '
        Me.btnNuevoCliente.Location = New System.Drawing.Point(560, 50)
        Me.btnNuevoCliente.Name = "btnNuevoCliente"
        Me.btnNuevoCliente.Size = New System.Drawing.Size(96, 27)
        Me.btnNuevoCliente.TabIndex = 2
        Me.btnNuevoCliente.Values.Text = "Nuevo cliente"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(10, 405)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx7.TabIndex = 4324458
        Me.LabelEx7.Text = "Observaciones"
        '
        'txtOrdenTrabajoAnexo_2
        '
        Me.txtOrdenTrabajoAnexo_2.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoAnexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoAnexo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoAnexo_2.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoAnexo_2.CbBuscarPosicion = 3
        Me.txtOrdenTrabajoAnexo_2.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoAnexo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoAnexo_2.CbEsRequerido = False
        Me.txtOrdenTrabajoAnexo_2.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOrdenTrabajoAnexo_2.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtOrdenTrabajoAnexo_2.CbUserValues = Nothing
        Me.txtOrdenTrabajoAnexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoAnexo_2.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoAnexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoAnexo_2.Location = New System.Drawing.Point(10, 224)
        Me.txtOrdenTrabajoAnexo_2.Multiline = True
        Me.txtOrdenTrabajoAnexo_2.Name = "txtOrdenTrabajoAnexo_2"
        Me.txtOrdenTrabajoAnexo_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoAnexo_2.Size = New System.Drawing.Size(844, 86)
        Me.txtOrdenTrabajoAnexo_2.TabIndex = 12
        Me.txtOrdenTrabajoAnexo_2.Tag = "2"
        '
        'txtOrdenTrabajoAnexo_4
        '
        Me.txtOrdenTrabajoAnexo_4.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoAnexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoAnexo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoAnexo_4.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoAnexo_4.CbBuscarPosicion = 3
        Me.txtOrdenTrabajoAnexo_4.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoAnexo_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoAnexo_4.CbEsRequerido = False
        Me.txtOrdenTrabajoAnexo_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOrdenTrabajoAnexo_4.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtOrdenTrabajoAnexo_4.CbUserValues = Nothing
        Me.txtOrdenTrabajoAnexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoAnexo_4.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoAnexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoAnexo_4.Location = New System.Drawing.Point(10, 421)
        Me.txtOrdenTrabajoAnexo_4.Multiline = True
        Me.txtOrdenTrabajoAnexo_4.Name = "txtOrdenTrabajoAnexo_4"
        Me.txtOrdenTrabajoAnexo_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoAnexo_4.Size = New System.Drawing.Size(844, 81)
        Me.txtOrdenTrabajoAnexo_4.TabIndex = 14
        Me.txtOrdenTrabajoAnexo_4.Tag = "3"
        '
        'txtOrdenTrabajoAnexo_3
        '
        Me.txtOrdenTrabajoAnexo_3.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoAnexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoAnexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoAnexo_3.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoAnexo_3.CbBuscarPosicion = 3
        Me.txtOrdenTrabajoAnexo_3.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoAnexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoAnexo_3.CbEsRequerido = False
        Me.txtOrdenTrabajoAnexo_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtOrdenTrabajoAnexo_3.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtOrdenTrabajoAnexo_3.CbUserValues = Nothing
        Me.txtOrdenTrabajoAnexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoAnexo_3.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoAnexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoAnexo_3.Location = New System.Drawing.Point(10, 326)
        Me.txtOrdenTrabajoAnexo_3.Multiline = True
        Me.txtOrdenTrabajoAnexo_3.Name = "txtOrdenTrabajoAnexo_3"
        Me.txtOrdenTrabajoAnexo_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoAnexo_3.Size = New System.Drawing.Size(844, 76)
        Me.txtOrdenTrabajoAnexo_3.TabIndex = 13
        Me.txtOrdenTrabajoAnexo_3.Tag = "3"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(10, 313)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(136, 13)
        Me.LabelEx6.TabIndex = 4324457
        Me.LabelEx6.Text = "Accesorios entregados"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(10, 209)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx5.TabIndex = 4324456
        Me.LabelEx5.Text = "Avería"
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.Transparent
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.Location = New System.Drawing.Point(783, 157)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(74, 23)
        Me.text_15.TabIndex = 11
        Me.text_15.Tag = "15"
        Me.text_15.Text = "Externo"
        Me.text_15.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.Transparent
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.Location = New System.Drawing.Point(783, 128)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(74, 23)
        Me.text_13.TabIndex = 9
        Me.text_13.Tag = "13"
        Me.text_13.Text = "Garantia"
        Me.text_13.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.Transparent
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.Location = New System.Drawing.Point(673, 157)
        Me.text_14.Name = "text_14"
        Me.text_14.Size = New System.Drawing.Size(92, 23)
        Me.text_14.TabIndex = 10
        Me.text_14.Tag = "14"
        Me.text_14.Text = "Taller"
        Me.text_14.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.Transparent
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.Location = New System.Drawing.Point(673, 128)
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(92, 23)
        Me.text_12.TabIndex = 8
        Me.text_12.Tag = "12"
        Me.text_12.Text = "Presupuesto"
        Me.text_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(282, 83)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(131, 13)
        Me.LabelEx4.TabIndex = 4324445
        Me.LabelEx4.Text = "Preferencias contacto"
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.White
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "Cliente"
        Me.text_9.CbBuscarPosicion = 2
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Black
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(284, 97)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(270, 20)
        Me.text_9.TabIndex = 4
        Me.text_9.Tag = "9"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(152, 83)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx3.TabIndex = 4324443
        Me.LabelEx3.Text = "Contacto"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "Cliente"
        Me.text_8.CbBuscarPosicion = 2
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(155, 97)
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(125, 20)
        Me.text_8.TabIndex = 4324442
        Me.text_8.Tag = "8"
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = "Cliente"
        Me.text_7.CbBuscarPosicion = 2
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(45, 97)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(105, 20)
        Me.text_7.TabIndex = 4324441
        Me.text_7.Tag = "7"
        '
        'BtnBuscarContacto
        '
        Me.BtnBuscarContacto.Location = New System.Drawing.Point(14, 96)
        Me.BtnBuscarContacto.Name = "BtnBuscarContacto"
        Me.BtnBuscarContacto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarContacto.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarContacto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarContacto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarContacto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarContacto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarContacto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarContacto.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarContacto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarContacto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarContacto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarContacto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarContacto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarContacto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarContacto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarContacto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarContacto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarContacto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarContacto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarContacto.TabIndex = 3
        Me.BtnBuscarContacto.Tag = "clidomiciliofact"
        Me.BtnBuscarContacto.Values.Text = ""
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(45, 83)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx68.TabIndex = 4324439
        Me.LabelEx68.Text = "Tipo contacto"
        '
        'BtnBuscarMaterial
        '
        Me.BtnBuscarMaterial.Location = New System.Drawing.Point(14, 139)
        Me.BtnBuscarMaterial.Name = "BtnBuscarMaterial"
        Me.BtnBuscarMaterial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarMaterial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.TabIndex = 6
        Me.BtnBuscarMaterial.Tag = "material"
        Me.BtnBuscarMaterial.Values.Text = ""
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(45, 123)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx33.TabIndex = 4324438
        Me.LabelEx33.Text = "Material"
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(287, 20)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(166, 20)
        Me.text_1.TabIndex = 4324431
        Me.text_1.Tag = "1"
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(14, 18)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324433
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.BtnBuscarCfgContador.Values.Text = ""
        '
        'text_24
        '
        Me.text_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = "CfgContador"
        Me.text_24.CbBuscarPosicion = 1
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_24.CbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(45, 20)
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(16, 20)
        Me.text_24.TabIndex = 4324434
        Me.text_24.Tag = "24"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(45, 4)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx1.TabIndex = 4324432
        Me.LabelEx1.Text = "Nº Oficial"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(284, 42)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx13.TabIndex = 4324430
        Me.LabelEx13.Text = "Razón Social"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(45, 42)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx2.TabIndex = 4324430
        Me.LabelEx2.Text = "Cliente"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "Cliente"
        Me.text_5.CbBuscarPosicion = 2
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(285, 55)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(215, 20)
        Me.text_5.TabIndex = 4324428
        Me.text_5.Tag = "5"
        '
        'BtnBuscarCliente_AlVenta
        '
        Me.BtnBuscarCliente_AlVenta.Location = New System.Drawing.Point(14, 55)
        Me.BtnBuscarCliente_AlVenta.Name = "BtnBuscarCliente_AlVenta"
        Me.BtnBuscarCliente_AlVenta.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente_AlVenta.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente_AlVenta.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_AlVenta.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_AlVenta.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_AlVenta.TabIndex = 1
        Me.BtnBuscarCliente_AlVenta.Tag = "Cliente"
        Me.BtnBuscarCliente_AlVenta.Values.Text = ""
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "clidomiciliofact"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(45, 97)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(29, 20)
        Me.text_6.TabIndex = 423423487
        Me.text_6.Tag = "6"
        Me.text_6.Visible = False
        '
        'btnNuevoReg
        '
        Me.btnNuevoReg.Location = New System.Drawing.Point(649, 104)
        Me.btnNuevoReg.Name = "btnNuevoReg"
        Me.btnNuevoReg.Size = New System.Drawing.Size(77, 27)
        Me.btnNuevoReg.TabIndex = 24
        Me.btnNuevoReg.Values.Text = "Nuevo reg."
        Me.btnNuevoReg.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(802, 104)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(66, 27)
        Me.btnCancelar.TabIndex = 23
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(731, 104)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(66, 27)
        Me.btnAceptar.TabIndex = 22
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'JTab
        '
        Me.JTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JTab.FlatBorderColor = System.Drawing.Color.Transparent
        Me.JTab.Location = New System.Drawing.Point(0, 0)
        Me.JTab.Name = "JTab"
        Me.JTab.Padding = New System.Windows.Forms.Padding(3)
        Me.JTab.Size = New System.Drawing.Size(870, 135)
        Me.JTab.TabIndex = 4324428
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2, Me.UiTabPage1})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.JTab.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2007
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.text_21)
        Me.UiTabPage2.Controls.Add(Me.LabelEx16)
        Me.UiTabPage2.Controls.Add(Me.LabelEx10)
        Me.UiTabPage2.Controls.Add(Me.cmbTipoCliente)
        Me.UiTabPage2.Controls.Add(Me.txtNuevoRazonSoc)
        Me.UiTabPage2.Controls.Add(Me.LabelEx9)
        Me.UiTabPage2.Controls.Add(Me.txtNuevoCliente)
        Me.UiTabPage2.Controls.Add(Me.LabelEx8)
        Me.UiTabPage2.Controls.Add(Me.btnCancelarCobro)
        Me.UiTabPage2.Key = "cliente"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(868, 113)
        Me.UiTabPage2.TabIndex = 7777
        Me.UiTabPage2.Text = "Nuevo Cliente"
        '
        'text_21
        '
        Me.text_21.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_21.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_21.BackColor = System.Drawing.Color.White
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.CbBuscarEntidad = "tipiva"
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.CaracteresNumeros
        Me.text_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Black
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.FormattingEnabled = True
        Me.text_21.Location = New System.Drawing.Point(748, 21)
        Me.text_21.Name = "text_21"
        Me.text_21.Size = New System.Drawing.Size(59, 21)
        Me.text_21.TabIndex = 423423493
        Me.text_21.Tag = "22"
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(745, 5)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx16.TabIndex = 423423494
        Me.LabelEx16.Text = "IVA :"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(564, 7)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx10.TabIndex = 423423492
        Me.LabelEx10.Text = "Tipo cliente"
        '
        'cmbTipoCliente
        '
        Me.cmbTipoCliente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipoCliente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipoCliente.BackColor = System.Drawing.Color.White
        Me.cmbTipoCliente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipoCliente.CbBuscarEntidad = "tipcliente"
        Me.cmbTipoCliente.CbBuscarPosicion = 0
        Me.cmbTipoCliente.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.CaracteresNumeros
        Me.cmbTipoCliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipoCliente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipoCliente.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoCliente.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipoCliente.FormattingEnabled = True
        Me.cmbTipoCliente.Location = New System.Drawing.Point(566, 21)
        Me.cmbTipoCliente.Name = "cmbTipoCliente"
        Me.cmbTipoCliente.Size = New System.Drawing.Size(176, 21)
        Me.cmbTipoCliente.TabIndex = 17
        Me.cmbTipoCliente.Tag = "21"
        '
        'txtNuevoRazonSoc
        '
        Me.txtNuevoRazonSoc.BackColor = System.Drawing.Color.White
        Me.txtNuevoRazonSoc.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNuevoRazonSoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNuevoRazonSoc.CbBuscarEntidad = "Cliente"
        Me.txtNuevoRazonSoc.CbBuscarPosicion = 2
        Me.txtNuevoRazonSoc.CbDecimals = CType(2, Byte)
        Me.txtNuevoRazonSoc.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNuevoRazonSoc.CbEsRequerido = False
        Me.txtNuevoRazonSoc.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtNuevoRazonSoc.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtNuevoRazonSoc.CbUserValues = Nothing
        Me.txtNuevoRazonSoc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNuevoRazonSoc.ForeColor = System.Drawing.Color.Black
        Me.txtNuevoRazonSoc.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNuevoRazonSoc.Location = New System.Drawing.Point(290, 22)
        Me.txtNuevoRazonSoc.Name = "txtNuevoRazonSoc"
        Me.txtNuevoRazonSoc.Size = New System.Drawing.Size(270, 20)
        Me.txtNuevoRazonSoc.TabIndex = 16
        Me.txtNuevoRazonSoc.Tag = "9"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(287, 6)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx9.TabIndex = 423423485
        Me.LabelEx9.Text = "Razon Social"
        '
        'txtNuevoCliente
        '
        Me.txtNuevoCliente.BackColor = System.Drawing.Color.White
        Me.txtNuevoCliente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNuevoCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNuevoCliente.CbBuscarEntidad = "Cliente"
        Me.txtNuevoCliente.CbBuscarPosicion = 2
        Me.txtNuevoCliente.CbDecimals = CType(2, Byte)
        Me.txtNuevoCliente.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNuevoCliente.CbEsRequerido = False
        Me.txtNuevoCliente.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtNuevoCliente.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtNuevoCliente.CbUserValues = Nothing
        Me.txtNuevoCliente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNuevoCliente.ForeColor = System.Drawing.Color.Black
        Me.txtNuevoCliente.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNuevoCliente.Location = New System.Drawing.Point(14, 22)
        Me.txtNuevoCliente.Name = "txtNuevoCliente"
        Me.txtNuevoCliente.Size = New System.Drawing.Size(270, 20)
        Me.txtNuevoCliente.TabIndex = 15
        Me.txtNuevoCliente.Tag = "9"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(11, 6)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx8.TabIndex = 423423487
        Me.LabelEx8.Text = "Cliente"
        '
        'btnCancelarCobro
        '
        Me.btnCancelarCobro.Location = New System.Drawing.Point(940, 294)
        Me.btnCancelarCobro.Name = "btnCancelarCobro"
        Me.btnCancelarCobro.Size = New System.Drawing.Size(71, 23)
        Me.btnCancelarCobro.TabIndex = 423423484
        Me.btnCancelarCobro.Values.Text = "Cancelar"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.cmbTipContacto)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.txtContacto)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.txtObservaciones)
        Me.UiTabPage1.Key = "contacto"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(868, 113)
        Me.UiTabPage1.TabIndex = 8888888
        Me.UiTabPage1.Text = "Contacto  nuevo"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(5, 3)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx14.TabIndex = 4324462
        Me.LabelEx14.Text = "Tipo contacto"
        '
        'cmbTipContacto
        '
        Me.cmbTipContacto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipContacto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipContacto.BackColor = System.Drawing.Color.White
        Me.cmbTipContacto.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipContacto.CbBuscarEntidad = "tipcontacto"
        Me.cmbTipContacto.CbBuscarPosicion = 0
        Me.cmbTipContacto.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.CaracteresNumeros
        Me.cmbTipContacto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipContacto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipContacto.ForeColor = System.Drawing.Color.Black
        Me.cmbTipContacto.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipContacto.FormattingEnabled = True
        Me.cmbTipContacto.Location = New System.Drawing.Point(7, 17)
        Me.cmbTipContacto.Name = "cmbTipContacto"
        Me.cmbTipContacto.Size = New System.Drawing.Size(176, 21)
        Me.cmbTipContacto.TabIndex = 18
        Me.cmbTipContacto.Tag = "21"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(185, 5)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx12.TabIndex = 4324460
        Me.LabelEx12.Text = "Contacto"
        '
        'txtContacto
        '
        Me.txtContacto.BackColor = System.Drawing.Color.White
        Me.txtContacto.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtContacto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContacto.CbBuscarEntidad = "Cliente"
        Me.txtContacto.CbBuscarPosicion = 2
        Me.txtContacto.CbDecimals = CType(2, Byte)
        Me.txtContacto.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtContacto.CbEsRequerido = False
        Me.txtContacto.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtContacto.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtContacto.CbUserValues = Nothing
        Me.txtContacto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtContacto.ForeColor = System.Drawing.Color.Black
        Me.txtContacto.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtContacto.Location = New System.Drawing.Point(187, 18)
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Size = New System.Drawing.Size(270, 20)
        Me.txtContacto.TabIndex = 19
        Me.txtContacto.Tag = "9"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(5, 40)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx11.TabIndex = 4324458
        Me.LabelEx11.Text = "Observaciones"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.BackColor = System.Drawing.Color.White
        Me.txtObservaciones.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtObservaciones.CbBuscarEntidad = Nothing
        Me.txtObservaciones.CbBuscarPosicion = 3
        Me.txtObservaciones.CbDecimals = CType(2, Byte)
        Me.txtObservaciones.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtObservaciones.CbEsRequerido = False
        Me.txtObservaciones.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtObservaciones.CbTipoTexto = CLPTextBox.TipTexto.CaracteresNumeros
        Me.txtObservaciones.CbUserValues = Nothing
        Me.txtObservaciones.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtObservaciones.ForeColor = System.Drawing.Color.Black
        Me.txtObservaciones.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtObservaciones.Location = New System.Drawing.Point(8, 54)
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservaciones.Size = New System.Drawing.Size(449, 48)
        Me.txtObservaciones.TabIndex = 20
        Me.txtObservaciones.Tag = "3"
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.Transparent
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.Location = New System.Drawing.Point(673, 188)
        Me.text_27.Name = "text_27"
        Me.text_27.Size = New System.Drawing.Size(104, 23)
        Me.text_27.TabIndex = 10
        Me.text_27.Tag = "27"
        Me.text_27.Text = "Mantenimiento"
        Me.text_27.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmCrearOrdenTrabajo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(870, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCrearOrdenTrabajo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Crear orden de trabajo"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.btnNuevaOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.btnNuevoContacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarContacto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente_AlVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevoReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.btnCancelarCobro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
