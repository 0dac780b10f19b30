<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCita
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCita))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TBtnCrearTratamiento = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnNuevo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.txtConcepto = New CLPTextBox.TextBoxEx()
        Me.txtidRlEntCnt = New CLPTextBox.TextBoxEx()
        Me.chkConfirmada = New CLPCheckBox.CheckBoxEx()
        Me.chkRecepcionada = New CLPCheckBox.CheckBoxEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.btnBuscarRlEntCnt = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtPaciente = New CLPTextBox.TextBoxEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.txtidPaciente = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarPaciente = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CMNuevoReg = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MItemNuevoReg = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerFichaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtEntFacturable = New CLPTextBox.TextBoxEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.txtidEntFacturable = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarEntFacturable = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.txtFecha = New CLPTextBox.TextBoxEx()
        Me.cmbTipRegistro = New CLPComboBox.ComboBoxEx()
        Me.cmbTipSala = New CLPComboBox.ComboBoxEx()
        Me.cmbTipoCita = New CLPComboBox.ComboBoxEx()
        Me.txtidAgeCita = New CLPTextBox.TextBoxEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.dtHoraFin = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.dtHoraIni = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.txtObservaciones = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.txtDocumentacion = New DevExpress.XtraEditors.MemoEdit()
        Me.CheckBoxEx2 = New CLPCheckBox.CheckBoxEx()
        Me.txtTratamiento = New CLPTextBox.TextBoxEx()
        Me.txtidAgetratamiento = New CLPTextBox.TextBoxEx()
        Me.btnBuscarAgeTratamiento = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx15 = New CLPLabel.LabelEx()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx16 = New CLPLabel.LabelEx()
        Me.TextBoxEx13 = New CLPTextBox.TextBoxEx()
        Me.ComboBoxEx3 = New CLPComboBox.ComboBoxEx()
        Me.TextBoxEx14 = New CLPTextBox.TextBoxEx()
        Me.LabelEx17 = New CLPLabel.LabelEx()
        Me.DateTimePickerEx1 = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx18 = New CLPLabel.LabelEx()
        Me.LabelEx19 = New CLPLabel.LabelEx()
        Me.LabelEx20 = New CLPLabel.LabelEx()
        Me.DateTimePickerEx2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx22 = New CLPLabel.LabelEx()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCrearTratamiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarRlEntCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPaciente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMNuevoReg.SuspendLayout()
        CType(Me.BtnBuscarEntFacturable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBuscarAgeTratamiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtConcepto)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtidRlEntCnt)
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkConfirmada)
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkRecepcionada)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnBuscarRlEntCnt)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPaciente)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtidPaciente)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarPaciente)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtEntFacturable)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtidEntFacturable)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarEntFacturable)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtFecha)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmbTipRegistro)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmbTipSala)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmbTipoCita)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtidAgeCita)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dtHoraFin)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.dtHoraIni)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtObservaciones)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDocumentacion)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtTratamiento)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtidAgetratamiento)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnBuscarAgeTratamiento)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.KryptonButton2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.KryptonButton3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxEx13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBoxEx3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxEx14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx17)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateTimePickerEx1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx18)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx19)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx20)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateTimePickerEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx22)
        Me.SplitContainer1.Size = New System.Drawing.Size(530, 580)
        Me.SplitContainer1.SplitterDistance = 29
        Me.SplitContainer1.TabIndex = 0
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCrearTratamiento)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnNuevo)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(6, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(530, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateCommon.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.StateCommon.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 12
        '
        'TBtnCrearTratamiento
        '
        Me.TBtnCrearTratamiento.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnCrearTratamiento.Location = New System.Drawing.Point(138, 2)
        Me.TBtnCrearTratamiento.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCrearTratamiento.Name = "TBtnCrearTratamiento"
        Me.TBtnCrearTratamiento.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCrearTratamiento.Size = New System.Drawing.Size(115, 21)
        Me.TBtnCrearTratamiento.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTratamiento.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTratamiento.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTratamiento.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTratamiento.StateCommon.Back.Image = CType(resources.GetObject("TBtnCrearTratamiento.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCrearTratamiento.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCrearTratamiento.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCrearTratamiento.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCrearTratamiento.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCrearTratamiento.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTratamiento.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTratamiento.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTratamiento.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTratamiento.StateNormal.Back.Image = CType(resources.GetObject("TBtnCrearTratamiento.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCrearTratamiento.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCrearTratamiento.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCrearTratamiento.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCrearTratamiento.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCrearTratamiento.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCrearTratamiento.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTratamiento.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTratamiento.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTratamiento.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTratamiento.StatePressed.Back.Image = CType(resources.GetObject("TBtnCrearTratamiento.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCrearTratamiento.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCrearTratamiento.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCrearTratamiento.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCrearTratamiento.TabIndex = 203
        Me.TBtnCrearTratamiento.Values.Text = "Crear tratamiento"
        Me.TBtnCrearTratamiento.Visible = False
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.Location = New System.Drawing.Point(387, 4)
        Me.TBtnNuevo.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnNuevo.Name = "TBtnNuevo"
        Me.TBtnNuevo.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnNuevo.Size = New System.Drawing.Size(58, 21)
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.TabIndex = 202
        Me.TBtnNuevo.Values.Text = "Nuevo"
        Me.TBtnNuevo.Visible = False
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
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
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 201
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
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
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 200
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(41, 219)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx13.TabIndex = 10261
        Me.LabelEx13.Text = "Tratamiento"
        '
        'txtConcepto
        '
        Me.txtConcepto.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtConcepto.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtConcepto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConcepto.CbBuscarEntidad = "Cliente"
        Me.txtConcepto.CbBuscarPosicion = 2
        Me.txtConcepto.CbDecimals = CType(2, Byte)
        Me.txtConcepto.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtConcepto.CbEsRequerido = False
        Me.txtConcepto.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtConcepto.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtConcepto.CbUserValues = Nothing
        Me.txtConcepto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtConcepto.ForeColor = System.Drawing.Color.Red
        Me.txtConcepto.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtConcepto.Location = New System.Drawing.Point(48, 194)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.ReadOnly = True
        Me.txtConcepto.Size = New System.Drawing.Size(467, 20)
        Me.txtConcepto.TabIndex = 10247
        Me.txtConcepto.Tag = "20"
        '
        'txtidRlEntCnt
        '
        Me.txtidRlEntCnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidRlEntCnt.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidRlEntCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidRlEntCnt.CbBuscarEntidad = "Cliente"
        Me.txtidRlEntCnt.CbBuscarPosicion = 0
        Me.txtidRlEntCnt.CbDecimals = CType(2, Byte)
        Me.txtidRlEntCnt.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidRlEntCnt.CbEsRequerido = False
        Me.txtidRlEntCnt.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtidRlEntCnt.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidRlEntCnt.CbUserValues = Nothing
        Me.txtidRlEntCnt.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidRlEntCnt.ForeColor = System.Drawing.Color.Red
        Me.txtidRlEntCnt.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidRlEntCnt.Location = New System.Drawing.Point(48, 194)
        Me.txtidRlEntCnt.Name = "txtidRlEntCnt"
        Me.txtidRlEntCnt.ReadOnly = True
        Me.txtidRlEntCnt.Size = New System.Drawing.Size(58, 20)
        Me.txtidRlEntCnt.TabIndex = 10260
        Me.txtidRlEntCnt.Tag = "8"
        '
        'chkConfirmada
        '
        Me.chkConfirmada.BackColor = System.Drawing.Color.Transparent
        Me.chkConfirmada.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkConfirmada.ForeColor = System.Drawing.Color.Black
        Me.chkConfirmada.Location = New System.Drawing.Point(370, 43)
        Me.chkConfirmada.Name = "chkConfirmada"
        Me.chkConfirmada.Size = New System.Drawing.Size(113, 23)
        Me.chkConfirmada.TabIndex = 10259
        Me.chkConfirmada.Tag = "14"
        Me.chkConfirmada.Text = "Confirmada"
        Me.chkConfirmada.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkRecepcionada
        '
        Me.chkRecepcionada.BackColor = System.Drawing.Color.Transparent
        Me.chkRecepcionada.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkRecepcionada.ForeColor = System.Drawing.Color.Black
        Me.chkRecepcionada.Location = New System.Drawing.Point(370, 6)
        Me.chkRecepcionada.Name = "chkRecepcionada"
        Me.chkRecepcionada.Size = New System.Drawing.Size(113, 23)
        Me.chkRecepcionada.TabIndex = 10258
        Me.chkRecepcionada.Tag = "13"
        Me.chkRecepcionada.Text = "Recepcionada"
        Me.chkRecepcionada.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(43, 179)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx12.TabIndex = 10249
        Me.LabelEx12.Text = "Concepto"
        '
        'btnBuscarRlEntCnt
        '
        Me.btnBuscarRlEntCnt.Location = New System.Drawing.Point(16, 193)
        Me.btnBuscarRlEntCnt.Name = "btnBuscarRlEntCnt"
        Me.btnBuscarRlEntCnt.Size = New System.Drawing.Size(26, 21)
        Me.btnBuscarRlEntCnt.StateDisabled.Back.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarRlEntCnt.StateNormal.Back.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.btnBuscarRlEntCnt.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarRlEntCnt.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnBuscarRlEntCnt.StateNormal.Border.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StatePressed.Back.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarRlEntCnt.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateTracking.Back.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarRlEntCnt.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnBuscarRlEntCnt.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarRlEntCnt.TabIndex = 10246
        Me.btnBuscarRlEntCnt.Tag = "RlEntCnt"
        Me.btnBuscarRlEntCnt.Values.Text = ""
        '
        'txtPaciente
        '
        Me.txtPaciente.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPaciente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPaciente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaciente.CbBuscarEntidad = "Cliente"
        Me.txtPaciente.CbBuscarPosicion = 2
        Me.txtPaciente.CbDecimals = CType(2, Byte)
        Me.txtPaciente.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPaciente.CbEsRequerido = False
        Me.txtPaciente.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtPaciente.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPaciente.CbUserValues = Nothing
        Me.txtPaciente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPaciente.ForeColor = System.Drawing.Color.Red
        Me.txtPaciente.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPaciente.Location = New System.Drawing.Point(48, 153)
        Me.txtPaciente.Name = "txtPaciente"
        Me.txtPaciente.ReadOnly = True
        Me.txtPaciente.Size = New System.Drawing.Size(467, 20)
        Me.txtPaciente.TabIndex = 10243
        Me.txtPaciente.Tag = "18"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(43, 138)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx7.TabIndex = 10245
        Me.LabelEx7.Text = "Paciente"
        '
        'txtidPaciente
        '
        Me.txtidPaciente.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidPaciente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidPaciente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidPaciente.CbBuscarEntidad = "Cliente"
        Me.txtidPaciente.CbBuscarPosicion = 0
        Me.txtidPaciente.CbDecimals = CType(2, Byte)
        Me.txtidPaciente.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidPaciente.CbEsRequerido = False
        Me.txtidPaciente.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtidPaciente.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidPaciente.CbUserValues = Nothing
        Me.txtidPaciente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidPaciente.ForeColor = System.Drawing.Color.Red
        Me.txtidPaciente.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidPaciente.Location = New System.Drawing.Point(48, 153)
        Me.txtidPaciente.Name = "txtidPaciente"
        Me.txtidPaciente.ReadOnly = True
        Me.txtidPaciente.Size = New System.Drawing.Size(58, 20)
        Me.txtidPaciente.TabIndex = 10244
        Me.txtidPaciente.Tag = "6"
        '
        'BtnBuscarPaciente
        '
        Me.BtnBuscarPaciente.ContextMenuStrip = Me.CMNuevoReg
        Me.BtnBuscarPaciente.Location = New System.Drawing.Point(16, 152)
        Me.BtnBuscarPaciente.Name = "BtnBuscarPaciente"
        Me.BtnBuscarPaciente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPaciente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPaciente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPaciente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPaciente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarPaciente.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPaciente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPaciente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPaciente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPaciente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPaciente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPaciente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPaciente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPaciente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPaciente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPaciente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPaciente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPaciente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPaciente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPaciente.TabIndex = 10242
        Me.BtnBuscarPaciente.Tag = "Paciente"
        Me.BtnBuscarPaciente.Values.Text = ""
        '
        'CMNuevoReg
        '
        Me.CMNuevoReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMNuevoReg.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MItemNuevoReg, Me.VerFichaToolStripMenuItem})
        Me.CMNuevoReg.Name = "ContextMenu"
        Me.CMNuevoReg.Size = New System.Drawing.Size(120, 48)
        '
        'MItemNuevoReg
        '
        Me.MItemNuevoReg.Name = "MItemNuevoReg"
        Me.MItemNuevoReg.Size = New System.Drawing.Size(119, 22)
        Me.MItemNuevoReg.Text = "Nuevo"
        '
        'VerFichaToolStripMenuItem
        '
        Me.VerFichaToolStripMenuItem.Name = "VerFichaToolStripMenuItem"
        Me.VerFichaToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.VerFichaToolStripMenuItem.Text = "Ver ficha"
        '
        'txtEntFacturable
        '
        Me.txtEntFacturable.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEntFacturable.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEntFacturable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEntFacturable.CbBuscarEntidad = "Cliente"
        Me.txtEntFacturable.CbBuscarPosicion = 2
        Me.txtEntFacturable.CbDecimals = CType(2, Byte)
        Me.txtEntFacturable.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtEntFacturable.CbEsRequerido = False
        Me.txtEntFacturable.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtEntFacturable.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtEntFacturable.CbUserValues = Nothing
        Me.txtEntFacturable.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtEntFacturable.ForeColor = System.Drawing.Color.Red
        Me.txtEntFacturable.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEntFacturable.Location = New System.Drawing.Point(128, 113)
        Me.txtEntFacturable.Name = "txtEntFacturable"
        Me.txtEntFacturable.ReadOnly = True
        Me.txtEntFacturable.Size = New System.Drawing.Size(385, 20)
        Me.txtEntFacturable.TabIndex = 10239
        Me.txtEntFacturable.Tag = "19"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(43, 99)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx11.TabIndex = 10241
        Me.LabelEx11.Text = "Entidad facturable"
        '
        'txtidEntFacturable
        '
        Me.txtidEntFacturable.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidEntFacturable.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidEntFacturable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidEntFacturable.CbBuscarEntidad = "Cliente"
        Me.txtidEntFacturable.CbBuscarPosicion = 0
        Me.txtidEntFacturable.CbDecimals = CType(2, Byte)
        Me.txtidEntFacturable.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidEntFacturable.CbEsRequerido = False
        Me.txtidEntFacturable.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtidEntFacturable.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidEntFacturable.CbUserValues = Nothing
        Me.txtidEntFacturable.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidEntFacturable.ForeColor = System.Drawing.Color.Red
        Me.txtidEntFacturable.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidEntFacturable.Location = New System.Drawing.Point(48, 113)
        Me.txtidEntFacturable.Name = "txtidEntFacturable"
        Me.txtidEntFacturable.ReadOnly = True
        Me.txtidEntFacturable.Size = New System.Drawing.Size(58, 20)
        Me.txtidEntFacturable.TabIndex = 10240
        Me.txtidEntFacturable.Tag = "5"
        '
        'BtnBuscarEntFacturable
        '
        Me.BtnBuscarEntFacturable.ContextMenuStrip = Me.CMNuevoReg
        Me.BtnBuscarEntFacturable.Location = New System.Drawing.Point(16, 113)
        Me.BtnBuscarEntFacturable.Name = "BtnBuscarEntFacturable"
        Me.BtnBuscarEntFacturable.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarEntFacturable.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarEntFacturable.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarEntFacturable.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarEntFacturable.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarEntFacturable.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarEntFacturable.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarEntFacturable.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.TabIndex = 10238
        Me.BtnBuscarEntFacturable.Tag = "EntFacturable"
        Me.BtnBuscarEntFacturable.Values.Text = ""
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(14, 52)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx8.TabIndex = 137
        Me.LabelEx8.Text = "Fecha"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFecha.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFecha.CbBuscarEntidad = Nothing
        Me.txtFecha.CbBuscarPosicion = 0
        Me.txtFecha.CbDecimals = CType(2, Byte)
        Me.txtFecha.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFecha.CbEsRequerido = False
        Me.txtFecha.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtFecha.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtFecha.CbUserValues = Nothing
        Me.txtFecha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFecha.ForeColor = System.Drawing.Color.Red
        Me.txtFecha.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFecha.Location = New System.Drawing.Point(17, 68)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.ReadOnly = True
        Me.txtFecha.Size = New System.Drawing.Size(74, 20)
        Me.txtFecha.TabIndex = 136
        Me.txtFecha.Tag = "2"
        '
        'cmbTipRegistro
        '
        Me.cmbTipRegistro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipRegistro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipRegistro.BackColor = System.Drawing.Color.White
        Me.cmbTipRegistro.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipRegistro.CbBuscarEntidad = "tipregistro"
        Me.cmbTipRegistro.CbBuscarPosicion = 0
        Me.cmbTipRegistro.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.SelectUpperNumeric
        Me.cmbTipRegistro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipRegistro.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipRegistro.ForeColor = System.Drawing.Color.Black
        Me.cmbTipRegistro.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipRegistro.FormattingEnabled = True
        Me.cmbTipRegistro.Location = New System.Drawing.Point(138, 290)
        Me.cmbTipRegistro.Name = "cmbTipRegistro"
        Me.cmbTipRegistro.Size = New System.Drawing.Size(257, 21)
        Me.cmbTipRegistro.TabIndex = 123
        Me.cmbTipRegistro.Tag = "10"
        '
        'cmbTipSala
        '
        Me.cmbTipSala.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipSala.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipSala.BackColor = System.Drawing.Color.White
        Me.cmbTipSala.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipSala.CbBuscarEntidad = "tipsala"
        Me.cmbTipSala.CbBuscarPosicion = 0
        Me.cmbTipSala.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.SelectUpperNumeric
        Me.cmbTipSala.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipSala.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipSala.ForeColor = System.Drawing.Color.Black
        Me.cmbTipSala.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipSala.FormattingEnabled = True
        Me.cmbTipSala.Location = New System.Drawing.Point(138, 262)
        Me.cmbTipSala.Name = "cmbTipSala"
        Me.cmbTipSala.Size = New System.Drawing.Size(257, 21)
        Me.cmbTipSala.TabIndex = 123
        Me.cmbTipSala.Tag = "9"
        '
        'cmbTipoCita
        '
        Me.cmbTipoCita.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipoCita.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipoCita.BackColor = System.Drawing.Color.White
        Me.cmbTipoCita.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipoCita.CbBuscarEntidad = "tipagecita"
        Me.cmbTipoCita.CbBuscarPosicion = 0
        Me.cmbTipoCita.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.SelectUpperNumeric
        Me.cmbTipoCita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipoCita.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipoCita.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoCita.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipoCita.FormattingEnabled = True
        Me.cmbTipoCita.Location = New System.Drawing.Point(100, 23)
        Me.cmbTipoCita.Name = "cmbTipoCita"
        Me.cmbTipoCita.Size = New System.Drawing.Size(251, 21)
        Me.cmbTipoCita.TabIndex = 123
        Me.cmbTipoCita.Tag = "1"
        '
        'txtidAgeCita
        '
        Me.txtidAgeCita.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidAgeCita.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidAgeCita.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidAgeCita.CbBuscarEntidad = Nothing
        Me.txtidAgeCita.CbBuscarPosicion = 0
        Me.txtidAgeCita.CbDecimals = CType(2, Byte)
        Me.txtidAgeCita.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidAgeCita.CbEsRequerido = False
        Me.txtidAgeCita.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtidAgeCita.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidAgeCita.CbUserValues = Nothing
        Me.txtidAgeCita.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidAgeCita.ForeColor = System.Drawing.Color.Red
        Me.txtidAgeCita.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidAgeCita.Location = New System.Drawing.Point(17, 24)
        Me.txtidAgeCita.Name = "txtidAgeCita"
        Me.txtidAgeCita.ReadOnly = True
        Me.txtidAgeCita.Size = New System.Drawing.Size(71, 20)
        Me.txtidAgeCita.TabIndex = 132
        Me.txtidAgeCita.Tag = "0"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(17, 9)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx2.TabIndex = 133
        Me.LabelEx2.Text = "Nº de cita"
        '
        'dtHoraFin
        '
        Me.dtHoraFin.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dtHoraFin.CustomFormat = "HH:mm"
        Me.dtHoraFin.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dtHoraFin.ForeColorDisabled = System.Drawing.Color.Red
        Me.dtHoraFin.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtHoraFin.Location = New System.Drawing.Point(163, 68)
        Me.dtHoraFin.Name = "dtHoraFin"
        Me.dtHoraFin.ShowUpDown = True
        Me.dtHoraFin.Size = New System.Drawing.Size(57, 20)
        Me.dtHoraFin.TabIndex = 125
        Me.dtHoraFin.Tag = "4"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(160, 54)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx3.TabIndex = 128
        Me.LabelEx3.Text = "H Final"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(38, 293)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx9.TabIndex = 130
        Me.LabelEx9.Text = "Tipo de registro"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(97, 9)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx10.TabIndex = 130
        Me.LabelEx10.Text = "Tipo de cita"
        '
        'dtHoraIni
        '
        Me.dtHoraIni.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dtHoraIni.CustomFormat = "HH:mm"
        Me.dtHoraIni.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dtHoraIni.ForeColorDisabled = System.Drawing.Color.Red
        Me.dtHoraIni.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtHoraIni.Location = New System.Drawing.Point(100, 68)
        Me.dtHoraIni.Name = "dtHoraIni"
        Me.dtHoraIni.ShowUpDown = True
        Me.dtHoraIni.Size = New System.Drawing.Size(56, 20)
        Me.dtHoraIni.TabIndex = 124
        Me.dtHoraIni.Tag = "3"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(95, 265)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx6.TabIndex = 130
        Me.LabelEx6.Text = "Lugar"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(96, 54)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx5.TabIndex = 129
        Me.LabelEx5.Text = "H Inicial"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(16, 430)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx1.TabIndex = 121
        Me.LabelEx1.Text = "Comentarios"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(20, 444)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Properties.AcceptsTab = True
        Me.txtObservaciones.Size = New System.Drawing.Size(494, 93)
        Me.txtObservaciones.TabIndex = 120
        Me.txtObservaciones.Tag = "11"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(17, 320)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx4.TabIndex = 119
        Me.LabelEx4.Text = "Documentos a aportar"
        '
        'txtDocumentacion
        '
        Me.txtDocumentacion.Location = New System.Drawing.Point(20, 336)
        Me.txtDocumentacion.Name = "txtDocumentacion"
        Me.txtDocumentacion.Properties.AcceptsTab = True
        Me.txtDocumentacion.Size = New System.Drawing.Size(493, 92)
        Me.txtDocumentacion.TabIndex = 118
        Me.txtDocumentacion.Tag = "12"
        '
        'CheckBoxEx2
        '
        Me.CheckBoxEx2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxEx2.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxEx2.Location = New System.Drawing.Point(370, 6)
        Me.CheckBoxEx2.Name = "CheckBoxEx2"
        Me.CheckBoxEx2.Size = New System.Drawing.Size(113, 23)
        Me.CheckBoxEx2.TabIndex = 10258
        Me.CheckBoxEx2.Tag = "13"
        Me.CheckBoxEx2.Text = "Recepcionada"
        Me.CheckBoxEx2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtTratamiento
        '
        Me.txtTratamiento.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTratamiento.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTratamiento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTratamiento.CbBuscarEntidad = "Cliente"
        Me.txtTratamiento.CbBuscarPosicion = 2
        Me.txtTratamiento.CbDecimals = CType(2, Byte)
        Me.txtTratamiento.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTratamiento.CbEsRequerido = False
        Me.txtTratamiento.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtTratamiento.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTratamiento.CbUserValues = Nothing
        Me.txtTratamiento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTratamiento.ForeColor = System.Drawing.Color.Red
        Me.txtTratamiento.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTratamiento.Location = New System.Drawing.Point(111, 235)
        Me.txtTratamiento.Name = "txtTratamiento"
        Me.txtTratamiento.ReadOnly = True
        Me.txtTratamiento.Size = New System.Drawing.Size(219, 20)
        Me.txtTratamiento.TabIndex = 10247
        Me.txtTratamiento.Tag = "24"
        '
        'txtidAgetratamiento
        '
        Me.txtidAgetratamiento.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidAgetratamiento.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidAgetratamiento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidAgetratamiento.CbBuscarEntidad = "Cliente"
        Me.txtidAgetratamiento.CbBuscarPosicion = 0
        Me.txtidAgetratamiento.CbDecimals = CType(2, Byte)
        Me.txtidAgetratamiento.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidAgetratamiento.CbEsRequerido = False
        Me.txtidAgetratamiento.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtidAgetratamiento.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidAgetratamiento.CbUserValues = Nothing
        Me.txtidAgetratamiento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidAgetratamiento.ForeColor = System.Drawing.Color.Red
        Me.txtidAgetratamiento.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidAgetratamiento.Location = New System.Drawing.Point(46, 235)
        Me.txtidAgetratamiento.Name = "txtidAgetratamiento"
        Me.txtidAgetratamiento.ReadOnly = True
        Me.txtidAgetratamiento.Size = New System.Drawing.Size(58, 20)
        Me.txtidAgetratamiento.TabIndex = 10248
        Me.txtidAgetratamiento.Tag = "17"
        '
        'btnBuscarAgeTratamiento
        '
        Me.btnBuscarAgeTratamiento.ContextMenuStrip = Me.CMNuevoReg
        Me.btnBuscarAgeTratamiento.Location = New System.Drawing.Point(17, 234)
        Me.btnBuscarAgeTratamiento.Name = "btnBuscarAgeTratamiento"
        Me.btnBuscarAgeTratamiento.Size = New System.Drawing.Size(26, 21)
        Me.btnBuscarAgeTratamiento.StateDisabled.Back.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarAgeTratamiento.StateNormal.Back.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.btnBuscarAgeTratamiento.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarAgeTratamiento.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnBuscarAgeTratamiento.StateNormal.Border.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StatePressed.Back.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarAgeTratamiento.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateTracking.Back.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarAgeTratamiento.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnBuscarAgeTratamiento.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarAgeTratamiento.TabIndex = 10246
        Me.btnBuscarAgeTratamiento.Tag = "RlEntCnt"
        Me.btnBuscarAgeTratamiento.Values.Text = ""
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(43, 139)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx14.TabIndex = 10245
        Me.LabelEx14.Text = "Paciente"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(16, 153)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton2.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.KryptonButton2.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton2.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.TabIndex = 10242
        Me.KryptonButton2.Tag = "Paciente"
        Me.KryptonButton2.Values.Text = ""
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(43, 99)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx15.TabIndex = 10241
        Me.LabelEx15.Text = "Entidad facturable"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(16, 113)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton3.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton3.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.KryptonButton3.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.KryptonButton3.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton3.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton3.TabIndex = 10238
        Me.KryptonButton3.Tag = "EntFacturable"
        Me.KryptonButton3.Values.Text = ""
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(14, 52)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx16.TabIndex = 137
        Me.LabelEx16.Text = "Fecha"
        '
        'TextBoxEx13
        '
        Me.TextBoxEx13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx13.CbBuscarEntidad = Nothing
        Me.TextBoxEx13.CbBuscarPosicion = 0
        Me.TextBoxEx13.CbDecimals = CType(2, Byte)
        Me.TextBoxEx13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx13.CbEsRequerido = False
        Me.TextBoxEx13.CbFormat = CLPTextBox.tbFormats.Texto
        Me.TextBoxEx13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx13.CbUserValues = Nothing
        Me.TextBoxEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx13.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx13.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx13.Location = New System.Drawing.Point(17, 68)
        Me.TextBoxEx13.Name = "TextBoxEx13"
        Me.TextBoxEx13.ReadOnly = True
        Me.TextBoxEx13.Size = New System.Drawing.Size(74, 20)
        Me.TextBoxEx13.TabIndex = 136
        Me.TextBoxEx13.Tag = "2"
        '
        'ComboBoxEx3
        '
        Me.ComboBoxEx3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxEx3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxEx3.BackColor = System.Drawing.Color.White
        Me.ComboBoxEx3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComboBoxEx3.CbBuscarEntidad = "tipagecita"
        Me.ComboBoxEx3.CbBuscarPosicion = 0
        Me.ComboBoxEx3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.SelectUpperNumeric
        Me.ComboBoxEx3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxEx3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxEx3.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComboBoxEx3.FormattingEnabled = True
        Me.ComboBoxEx3.Location = New System.Drawing.Point(100, 23)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.Size = New System.Drawing.Size(251, 21)
        Me.ComboBoxEx3.TabIndex = 123
        Me.ComboBoxEx3.Tag = "1"
        '
        'TextBoxEx14
        '
        Me.TextBoxEx14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx14.CbBuscarEntidad = Nothing
        Me.TextBoxEx14.CbBuscarPosicion = 0
        Me.TextBoxEx14.CbDecimals = CType(2, Byte)
        Me.TextBoxEx14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx14.CbEsRequerido = False
        Me.TextBoxEx14.CbFormat = CLPTextBox.tbFormats.Texto
        Me.TextBoxEx14.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx14.CbUserValues = Nothing
        Me.TextBoxEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx14.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx14.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx14.Location = New System.Drawing.Point(17, 24)
        Me.TextBoxEx14.Name = "TextBoxEx14"
        Me.TextBoxEx14.ReadOnly = True
        Me.TextBoxEx14.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxEx14.TabIndex = 132
        Me.TextBoxEx14.Tag = "0"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(17, 9)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx17.TabIndex = 133
        Me.LabelEx17.Text = "Nº de cita"
        '
        'DateTimePickerEx1
        '
        Me.DateTimePickerEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx1.CustomFormat = "HH:mm"
        Me.DateTimePickerEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerEx1.Location = New System.Drawing.Point(163, 68)
        Me.DateTimePickerEx1.Name = "DateTimePickerEx1"
        Me.DateTimePickerEx1.ShowUpDown = True
        Me.DateTimePickerEx1.Size = New System.Drawing.Size(57, 20)
        Me.DateTimePickerEx1.TabIndex = 125
        Me.DateTimePickerEx1.Tag = "4"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(160, 54)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx18.TabIndex = 128
        Me.LabelEx18.Text = "H Final"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(43, 293)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx19.TabIndex = 130
        Me.LabelEx19.Text = "Tipo de registro"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(97, 9)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx20.TabIndex = 130
        Me.LabelEx20.Text = "Tipo de cita"
        '
        'DateTimePickerEx2
        '
        Me.DateTimePickerEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx2.CustomFormat = "HH:mm"
        Me.DateTimePickerEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerEx2.Location = New System.Drawing.Point(100, 68)
        Me.DateTimePickerEx2.Name = "DateTimePickerEx2"
        Me.DateTimePickerEx2.ShowUpDown = True
        Me.DateTimePickerEx2.Size = New System.Drawing.Size(56, 20)
        Me.DateTimePickerEx2.TabIndex = 124
        Me.DateTimePickerEx2.Tag = "3"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(96, 54)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx22.TabIndex = 129
        Me.LabelEx22.Text = "H Inicial"
        '
        'frmCita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(530, 580)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmCita"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modificar cita"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCrearTratamiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarRlEntCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPaciente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMNuevoReg.ResumeLayout(False)
        CType(Me.BtnBuscarEntFacturable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarAgeTratamiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnNuevo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents txtObservaciones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents txtDocumentacion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmbTipoCita As CLPComboBox.ComboBoxEx
    Friend WithEvents txtidAgeCita As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents dtHoraFin As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents dtHoraIni As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtFecha As CLPTextBox.TextBoxEx
    Friend WithEvents txtConcepto As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents btnBuscarRlEntCnt As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtPaciente As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtidPaciente As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPaciente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtEntFacturable As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents txtidEntFacturable As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarEntFacturable As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkConfirmada As CLPCheckBox.CheckBoxEx
    Friend WithEvents chkRecepcionada As CLPCheckBox.CheckBoxEx
    Friend WithEvents cmbTipRegistro As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbTipSala As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtidRlEntCnt As CLPTextBox.TextBoxEx
    Friend WithEvents CheckBoxEx2 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtTratamiento As CLPTextBox.TextBoxEx
    Friend WithEvents txtidAgetratamiento As CLPTextBox.TextBoxEx
    Friend WithEvents btnBuscarAgeTratamiento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx13 As CLPTextBox.TextBoxEx
    Friend WithEvents ComboBoxEx3 As CLPComboBox.ComboBoxEx
    Friend WithEvents TextBoxEx14 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents DateTimePickerEx1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents DateTimePickerEx2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents CMNuevoReg As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MItemNuevoReg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerFichaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents TBtnCrearTratamiento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
End Class
