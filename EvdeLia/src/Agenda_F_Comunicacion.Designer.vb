<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agenda_F_Comunicacion
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Agenda_F_Comunicacion))
        Dim ButtonBarGroup1 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarGroup2 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarGroup3 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Dim ButtonBarGroup4 As Janus.Windows.ButtonBar.ButtonBarGroup = New Janus.Windows.ButtonBar.ButtonBarGroup()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnImprimirCuadricula = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEliminar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEditar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnNuevo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KrNavAgenda = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.KrPageMensaje = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.BntRelaciones = New Janus.Windows.ButtonBar.ButtonBar
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.txtEnviadoPor = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.dt_4 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.dt_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.TDBGPrueba = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KrPageInvolucrados = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.KrNavigatorInvolucrados = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.KrPersonal = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.TDBGridPersonal = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KrCliente = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.TDBGridClientes = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KrProyecto = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.TDBGridProyectos = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KrProveedor = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.TDBGridProveedores = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.TDBGInvolucradas = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.LblNombre = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrNavAgenda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrNavAgenda.SuspendLayout()
        CType(Me.KrPageMensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrPageMensaje.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.BntRelaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.TDBGPrueba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrPageInvolucrados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrPageInvolucrados.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.KrNavigatorInvolucrados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrPersonal.SuspendLayout()
        CType(Me.TDBGridPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrCliente.SuspendLayout()
        CType(Me.TDBGridClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrProyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrProyecto.SuspendLayout()
        CType(Me.TDBGridProyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrProveedor.SuspendLayout()
        CType(Me.TDBGridProveedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGInvolucradas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SplitContainer1.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.KrNavAgenda)
        Me.SplitContainer1.Size = New System.Drawing.Size(826, 656)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 0
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnImprimirCuadricula)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEliminar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEditar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnNuevo)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(6, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(826, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateCommon.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.StateCommon.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 11
        '
        'TBtnImprimirCuadricula
        '
        Me.TBtnImprimirCuadricula.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnImprimirCuadricula.Location = New System.Drawing.Point(306, 0)
        Me.TBtnImprimirCuadricula.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnImprimirCuadricula.Name = "TBtnImprimirCuadricula"
        Me.TBtnImprimirCuadricula.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnImprimirCuadricula.Size = New System.Drawing.Size(90, 25)
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.TabIndex = 10
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnEliminar.Location = New System.Drawing.Point(240, 2)
        Me.TBtnEliminar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEliminar.Name = "TBtnEliminar"
        Me.TBtnEliminar.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnEliminar.Size = New System.Drawing.Size(64, 21)
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.TabIndex = 9
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnEditar.Location = New System.Drawing.Point(187, 2)
        Me.TBtnEditar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEditar.Name = "TBtnEditar"
        Me.TBtnEditar.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnEditar.Size = New System.Drawing.Size(53, 21)
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.TabIndex = 8
        Me.TBtnEditar.Values.Text = "Editar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnNuevo.Location = New System.Drawing.Point(129, 2)
        Me.TBtnNuevo.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnNuevo.Name = "TBtnNuevo"
        Me.TBtnNuevo.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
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
        Me.TBtnNuevo.TabIndex = 7
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnCerrar.Location = New System.Drawing.Point(73, 2)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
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
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnAceptar.Location = New System.Drawing.Point(9, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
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
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'KrNavAgenda
        '
        Me.KrNavAgenda.Bar.CheckButtonStyle = CType(5, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KrNavAgenda.Bar.ItemOrientation = CType(1, ComponentFactory.Krypton.Toolkit.ButtonOrientation)
        Me.KrNavAgenda.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KrNavAgenda.Button.CloseButton.UniqueName = "1314C617C2F547FF1314C617C2F547FF"
        Me.KrNavAgenda.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KrNavAgenda.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KrNavAgenda.Button.ContextButton.UniqueName = "5D55096418AD4B125D55096418AD4B12"
        Me.KrNavAgenda.Button.NextButton.UniqueName = "366DB192E1DD4350366DB192E1DD4350"
        Me.KrNavAgenda.Button.PreviousButton.UniqueName = "6109BCB931BF495A6109BCB931BF495A"
        Me.KrNavAgenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KrNavAgenda.Group.GroupBackStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KrNavAgenda.Group.GroupBorderStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KrNavAgenda.Location = New System.Drawing.Point(0, 0)
        Me.KrNavAgenda.Name = "KrNavAgenda"
        Me.KrNavAgenda.NavigatorMode = CType(3, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.KrNavAgenda.PageBackStyle = CType(30, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KrNavAgenda.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KrPageMensaje, Me.KrPageInvolucrados})
        Me.KrNavAgenda.Panel.PanelBackStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KrNavAgenda.SelectedIndex = 0
        Me.KrNavAgenda.Size = New System.Drawing.Size(826, 627)
        Me.KrNavAgenda.TabIndex = 0
        Me.KrNavAgenda.Text = "KryptonNavigator1"
        '
        'KrPageMensaje
        '
        Me.KrPageMensaje.Controls.Add(Me.SplitContainer3)
        Me.KrPageMensaje.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrPageMensaje.Name = "KrPageMensaje"
        Me.KrPageMensaje.Size = New System.Drawing.Size(822, 596)
        Me.KrPageMensaje.StateNormal.Page.Color1 = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.KrPageMensaje.Tag = "mensaje"
        Me.KrPageMensaje.Text = "Mensaje"
        Me.KrPageMensaje.UniqueName = "F8D605BFE3704961F8D605BFE3704961"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.BntRelaciones)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(822, 596)
        Me.SplitContainer3.SplitterDistance = 258
        Me.SplitContainer3.TabIndex = 112
        '
        'BntRelaciones
        '
        Me.BntRelaciones.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.BntRelaciones.BackColorAlphaMode = CType(1, Janus.Windows.ButtonBar.AlphaMode)
        Me.BntRelaciones.BlendColor = System.Drawing.Color.Transparent
        Me.BntRelaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BntRelaciones.DragStyle = CType(1, Janus.Windows.ButtonBar.DragStyle)
        Me.BntRelaciones.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BntRelaciones.ForeColor = System.Drawing.SystemColors.ControlText
        ButtonBarGroup1.FormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonBarGroup1.Key = "Personal"
        ButtonBarGroup1.Text = "Personal"
        ButtonBarGroup1.TextAlignment = Janus.Windows.ButtonBar.Alignment.[Default]
        ButtonBarGroup1.View = Janus.Windows.ButtonBar.ButtonBarView.[Default]
        ButtonBarGroup2.FormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonBarGroup2.Key = "Cliente"
        ButtonBarGroup2.Text = "Clientes"
        ButtonBarGroup2.TextAlignment = Janus.Windows.ButtonBar.Alignment.[Default]
        ButtonBarGroup2.View = Janus.Windows.ButtonBar.ButtonBarView.[Default]
        ButtonBarGroup3.FormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        ButtonBarGroup3.Key = "PryGestion"
        ButtonBarGroup3.Text = "Proyectos"
        ButtonBarGroup3.TextAlignment = Janus.Windows.ButtonBar.Alignment.[Default]
        ButtonBarGroup3.View = Janus.Windows.ButtonBar.ButtonBarView.[Default]
        ButtonBarGroup4.FormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        ButtonBarGroup4.Key = "Proveedor"
        ButtonBarGroup4.Text = "Proveedores"
        ButtonBarGroup4.TextAlignment = Janus.Windows.ButtonBar.Alignment.[Default]
        ButtonBarGroup4.View = Janus.Windows.ButtonBar.ButtonBarView.[Default]
        Me.BntRelaciones.Groups.AddRange(New Janus.Windows.ButtonBar.ButtonBarGroup() {ButtonBarGroup1, ButtonBarGroup2, ButtonBarGroup3, ButtonBarGroup4})
        Me.BntRelaciones.GroupsFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BntRelaciones.GroupsFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.BntRelaciones.GroupsFormatStyle.BackgroundGradientMode = CType(3, Janus.Windows.ButtonBar.BackgroundGradientMode)
        Me.BntRelaciones.ItemsFormatStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BntRelaciones.ItemsFormatStyle.BackColorGradient = System.Drawing.Color.White
        Me.BntRelaciones.ItemsFormatStyle.BackgroundGradientMode = CType(3, Janus.Windows.ButtonBar.BackgroundGradientMode)
        Me.BntRelaciones.ItemsFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BntRelaciones.ItemsFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.BntRelaciones.Location = New System.Drawing.Point(0, 0)
        Me.BntRelaciones.Name = "BntRelaciones"
        Me.BntRelaciones.ScrollLocation = Janus.Windows.ButtonBar.ScrollLocation.[Default]
        Me.BntRelaciones.SelectedItemFormatStyle.BackColor = System.Drawing.Color.Orange
        Me.BntRelaciones.SelectionArea = CType(1, Janus.Windows.ButtonBar.SelectionArea)
        Me.BntRelaciones.Size = New System.Drawing.Size(258, 596)
        Me.BntRelaciones.TabIndex = 109
        Me.BntRelaciones.Text = "ButtonBar2"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.LabelEx4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.txtEnviadoPor)
        Me.SplitContainer4.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer4.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.dt_4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer4.Panel1.Controls.Add(Me.dt_3)
        Me.SplitContainer4.Panel1.Controls.Add(Me.LabelEx3)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(560, 596)
        Me.SplitContainer4.SplitterDistance = 76
        Me.SplitContainer4.TabIndex = 112
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(0, 63)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx4.TabIndex = 117
        Me.LabelEx4.Text = "Mensaje"
        '
        'txtEnviadoPor
        '
        Me.txtEnviadoPor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEnviadoPor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEnviadoPor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnviadoPor.CbBuscarEntidad = Nothing
        Me.txtEnviadoPor.CbBuscarPosicion = 0
        Me.txtEnviadoPor.CbDecimals = CType(2, Byte)
        Me.txtEnviadoPor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtEnviadoPor.CbEsRequerido = False
        Me.txtEnviadoPor.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtEnviadoPor.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtEnviadoPor.CbUserValues = Nothing
        Me.txtEnviadoPor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtEnviadoPor.ForeColor = System.Drawing.Color.Red
        Me.txtEnviadoPor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEnviadoPor.Location = New System.Drawing.Point(10, 14)
        Me.txtEnviadoPor.Name = "txtEnviadoPor"
        Me.txtEnviadoPor.ReadOnly = True
        Me.txtEnviadoPor.Size = New System.Drawing.Size(449, 20)
        Me.txtEnviadoPor.TabIndex = 104
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(464, -2)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx5.TabIndex = 111
        Me.LabelEx5.Text = "Fecha"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(7, -1)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx2.TabIndex = 106
        Me.LabelEx2.Text = "Enviado Por"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = Nothing
        Me.text_2.CbBuscarPosicion = 0
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(467, 14)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(74, 20)
        Me.text_2.TabIndex = 110
        '
        'dt_4
        '
        Me.dt_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dt_4.CustomFormat = "HH:mm"
        Me.dt_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dt_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.dt_4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dt_4.Location = New System.Drawing.Point(467, 51)
        Me.dt_4.Name = "dt_4"
        Me.dt_4.ShowUpDown = True
        Me.dt_4.Size = New System.Drawing.Size(57, 20)
        Me.dt_4.TabIndex = 2
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(464, 35)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx1.TabIndex = 102
        Me.LabelEx1.Text = "H Final"
        '
        'dt_3
        '
        Me.dt_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dt_3.CustomFormat = "HH:mm"
        Me.dt_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dt_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.dt_3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dt_3.Location = New System.Drawing.Point(396, 51)
        Me.dt_3.Name = "dt_3"
        Me.dt_3.ShowUpDown = True
        Me.dt_3.Size = New System.Drawing.Size(56, 20)
        Me.dt_3.TabIndex = 1
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(392, 35)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx3.TabIndex = 103
        Me.LabelEx3.Text = "H Inicial"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer5.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer5.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer5.Panel1.Controls.Add(Me.text_5)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.TDBGPrueba)
        Me.SplitContainer5.Size = New System.Drawing.Size(560, 516)
        Me.SplitContainer5.SplitterDistance = 119
        Me.SplitContainer5.TabIndex = 113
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(0, 0)
        Me.text_1.Multiline = True
        Me.text_1.Name = "text_1"
        Me.text_1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.text_1.Size = New System.Drawing.Size(560, 119)
        Me.text_1.TabIndex = 112
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.White
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Black
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(46, 46)
        Me.text_0.Name = "text_0"
        Me.text_0.Size = New System.Drawing.Size(44, 20)
        Me.text_0.TabIndex = 115
        Me.text_0.Visible = False
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = Nothing
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(237, 58)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(44, 20)
        Me.text_6.TabIndex = 113
        Me.text_6.Text = "1"
        Me.text_6.Visible = False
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
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(139, 46)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(44, 20)
        Me.text_5.TabIndex = 114
        Me.text_5.Text = "0"
        Me.text_5.Visible = False
        '
        'TDBGPrueba
        '
        Me.TDBGPrueba.AllowArrows = False
        Me.TDBGPrueba.AllowUpdate = False
        Me.TDBGPrueba.AllowUpdateOnBlur = False
        Me.TDBGPrueba.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGPrueba.CaptionHeight = 17
        Me.TDBGPrueba.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGPrueba.CellTipsDelay = 5
        Me.TDBGPrueba.ColumnFooters = True
        Me.TDBGPrueba.DataView = CType(2, C1.Win.C1TrueDBGrid.DataViewEnum)
        Me.TDBGPrueba.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGPrueba.ExtendRightColumn = True
        Me.TDBGPrueba.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGPrueba.Images.Add(CType(resources.GetObject("TDBGPrueba.Images"), System.Drawing.Image))
        Me.TDBGPrueba.LinesPerRow = 1
        Me.TDBGPrueba.Location = New System.Drawing.Point(0, 0)
        Me.TDBGPrueba.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRowRaiseCell
        Me.TDBGPrueba.Name = "TDBGPrueba"
        Me.TDBGPrueba.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGPrueba.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGPrueba.PreviewInfo.ZoomFactor = 75
        Me.TDBGPrueba.PrintInfo.PageSettings = CType(resources.GetObject("TDBGPrueba.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGPrueba.RowHeight = 19
        Me.TDBGPrueba.Size = New System.Drawing.Size(560, 393)
        Me.TDBGPrueba.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGPrueba.TabIndex = 112
        Me.TDBGPrueba.Text = "C1TrueDBGrid1"
        Me.TDBGPrueba.PropBag = resources.GetString("TDBGPrueba.PropBag")
        '
        'KrPageInvolucrados
        '
        Me.KrPageInvolucrados.Controls.Add(Me.SplitContainer2)
        Me.KrPageInvolucrados.Controls.Add(Me.LblNombre)
        Me.KrPageInvolucrados.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrPageInvolucrados.Name = "KrPageInvolucrados"
        Me.KrPageInvolucrados.Size = New System.Drawing.Size(822, 596)
        Me.KrPageInvolucrados.Tag = "involucrados"
        Me.KrPageInvolucrados.Text = "Informacion Adicional"
        Me.KrPageInvolucrados.UniqueName = "0F3FC583442244C60F3FC583442244C6"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.KrNavigatorInvolucrados)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TDBGInvolucradas)
        Me.SplitContainer2.Size = New System.Drawing.Size(822, 596)
        Me.SplitContainer2.SplitterDistance = 259
        Me.SplitContainer2.TabIndex = 113
        '
        'KrNavigatorInvolucrados
        '
        Me.KrNavigatorInvolucrados.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KrNavigatorInvolucrados.Button.CloseButton.UniqueName = "C49304225BE64442C49304225BE64442"
        Me.KrNavigatorInvolucrados.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KrNavigatorInvolucrados.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KrNavigatorInvolucrados.Button.ContextButton.UniqueName = "0BE141C4A64943430BE141C4A6494343"
        Me.KrNavigatorInvolucrados.Button.NextButton.UniqueName = "FD04A44CF6204899FD04A44CF6204899"
        Me.KrNavigatorInvolucrados.Button.PreviousButton.UniqueName = "6ABF8BB361C649256ABF8BB361C64925"
        Me.KrNavigatorInvolucrados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KrNavigatorInvolucrados.Group.GroupBackStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KrNavigatorInvolucrados.Group.GroupBorderStyle = CType(23, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KrNavigatorInvolucrados.Header.HeaderVisiblePrimary = False
        Me.KrNavigatorInvolucrados.Location = New System.Drawing.Point(0, 0)
        Me.KrNavigatorInvolucrados.Name = "KrNavigatorInvolucrados"
        Me.KrNavigatorInvolucrados.NavigatorMode = CType(9, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.KrNavigatorInvolucrados.PageBackStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KrNavigatorInvolucrados.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KrPersonal, Me.KrCliente, Me.KrProyecto, Me.KrProveedor})
        Me.KrNavigatorInvolucrados.SelectedIndex = 3
        Me.KrNavigatorInvolucrados.Size = New System.Drawing.Size(259, 596)
        Me.KrNavigatorInvolucrados.TabIndex = 112
        '
        'KrPersonal
        '
        Me.KrPersonal.Controls.Add(Me.TDBGridPersonal)
        Me.KrPersonal.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrPersonal.Name = "KrPersonal"
        Me.KrPersonal.Size = New System.Drawing.Size(257, 518)
        Me.KrPersonal.Tag = "personal"
        Me.KrPersonal.Text = "Personal"
        Me.KrPersonal.UniqueName = "E2612B244CF44B48E2612B244CF44B48"
        '
        'TDBGridPersonal
        '
        Me.TDBGridPersonal.AllowArrows = False
        Me.TDBGridPersonal.AllowColMove = False
        Me.TDBGridPersonal.AllowColSelect = False
        Me.TDBGridPersonal.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.TDBGridPersonal.AllowUpdate = False
        Me.TDBGridPersonal.AllowUpdateOnBlur = False
        Me.TDBGridPersonal.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGridPersonal.CaptionHeight = 17
        Me.TDBGridPersonal.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridPersonal.CellTipsDelay = 5
        Me.TDBGridPersonal.ColumnFooters = True
        Me.TDBGridPersonal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridPersonal.ExtendRightColumn = True
        Me.TDBGridPersonal.FilterBar = True
        Me.TDBGridPersonal.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridPersonal.Images.Add(CType(resources.GetObject("TDBGridPersonal.Images"), System.Drawing.Image))
        Me.TDBGridPersonal.Images.Add(CType(resources.GetObject("TDBGridPersonal.Images1"), System.Drawing.Image))
        Me.TDBGridPersonal.Images.Add(CType(resources.GetObject("TDBGridPersonal.Images2"), System.Drawing.Image))
        Me.TDBGridPersonal.LinesPerRow = 1
        Me.TDBGridPersonal.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridPersonal.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridPersonal.Name = "TDBGridPersonal"
        Me.TDBGridPersonal.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridPersonal.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridPersonal.PreviewInfo.ZoomFactor = 75
        Me.TDBGridPersonal.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridPersonal.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridPersonal.RecordSelectors = False
        Me.TDBGridPersonal.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridPersonal.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridPersonal.RowHeight = 19
        Me.TDBGridPersonal.RowSubDividerColor = System.Drawing.Color.Transparent
        Me.TDBGridPersonal.Size = New System.Drawing.Size(257, 518)
        Me.TDBGridPersonal.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGridPersonal.TabIndex = 12
        Me.TDBGridPersonal.Tag = "personal"
        Me.TDBGridPersonal.Text = "C1TrueDBGrid1"
        Me.TDBGridPersonal.PropBag = resources.GetString("TDBGridPersonal.PropBag")
        '
        'KrCliente
        '
        Me.KrCliente.Controls.Add(Me.TDBGridClientes)
        Me.KrCliente.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrCliente.Name = "KrCliente"
        Me.KrCliente.Size = New System.Drawing.Size(257, 518)
        Me.KrCliente.Tag = "clientes"
        Me.KrCliente.Text = "Clientes"
        Me.KrCliente.UniqueName = "4F82101A672D49D24F82101A672D49D2"
        '
        'TDBGridClientes
        '
        Me.TDBGridClientes.AllowArrows = False
        Me.TDBGridClientes.AllowColMove = False
        Me.TDBGridClientes.AllowColSelect = False
        Me.TDBGridClientes.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.TDBGridClientes.AllowUpdate = False
        Me.TDBGridClientes.AllowUpdateOnBlur = False
        Me.TDBGridClientes.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGridClientes.CaptionHeight = 17
        Me.TDBGridClientes.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridClientes.CellTipsDelay = 5
        Me.TDBGridClientes.ColumnFooters = True
        Me.TDBGridClientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridClientes.ExtendRightColumn = True
        Me.TDBGridClientes.FilterBar = True
        Me.TDBGridClientes.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridClientes.Images.Add(CType(resources.GetObject("TDBGridClientes.Images"), System.Drawing.Image))
        Me.TDBGridClientes.Images.Add(CType(resources.GetObject("TDBGridClientes.Images1"), System.Drawing.Image))
        Me.TDBGridClientes.Images.Add(CType(resources.GetObject("TDBGridClientes.Images2"), System.Drawing.Image))
        Me.TDBGridClientes.LinesPerRow = 1
        Me.TDBGridClientes.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridClientes.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridClientes.Name = "TDBGridClientes"
        Me.TDBGridClientes.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridClientes.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridClientes.PreviewInfo.ZoomFactor = 75
        Me.TDBGridClientes.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridClientes.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridClientes.RecordSelectors = False
        Me.TDBGridClientes.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridClientes.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridClientes.RowHeight = 19
        Me.TDBGridClientes.RowSubDividerColor = System.Drawing.Color.Transparent
        Me.TDBGridClientes.Size = New System.Drawing.Size(257, 518)
        Me.TDBGridClientes.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGridClientes.TabIndex = 12
        Me.TDBGridClientes.Tag = "residentes"
        Me.TDBGridClientes.Text = "C1TrueDBGrid3"
        Me.TDBGridClientes.PropBag = resources.GetString("TDBGridClientes.PropBag")
        '
        'KrProyecto
        '
        Me.KrProyecto.Controls.Add(Me.TDBGridProyectos)
        Me.KrProyecto.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrProyecto.Name = "KrProyecto"
        Me.KrProyecto.Size = New System.Drawing.Size(257, 518)
        Me.KrProyecto.Tag = "proyectos"
        Me.KrProyecto.Text = "Proyectos"
        Me.KrProyecto.UniqueName = "1CBB955558444ED91CBB955558444ED9"
        '
        'TDBGridProyectos
        '
        Me.TDBGridProyectos.AllowArrows = False
        Me.TDBGridProyectos.AllowColMove = False
        Me.TDBGridProyectos.AllowColSelect = False
        Me.TDBGridProyectos.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.TDBGridProyectos.AllowUpdate = False
        Me.TDBGridProyectos.AllowUpdateOnBlur = False
        Me.TDBGridProyectos.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGridProyectos.CaptionHeight = 17
        Me.TDBGridProyectos.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridProyectos.CellTipsDelay = 5
        Me.TDBGridProyectos.ColumnFooters = True
        Me.TDBGridProyectos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridProyectos.ExtendRightColumn = True
        Me.TDBGridProyectos.FilterBar = True
        Me.TDBGridProyectos.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridProyectos.Images.Add(CType(resources.GetObject("TDBGridProyectos.Images"), System.Drawing.Image))
        Me.TDBGridProyectos.Images.Add(CType(resources.GetObject("TDBGridProyectos.Images1"), System.Drawing.Image))
        Me.TDBGridProyectos.Images.Add(CType(resources.GetObject("TDBGridProyectos.Images2"), System.Drawing.Image))
        Me.TDBGridProyectos.LinesPerRow = 1
        Me.TDBGridProyectos.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridProyectos.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridProyectos.Name = "TDBGridProyectos"
        Me.TDBGridProyectos.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridProyectos.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridProyectos.PreviewInfo.ZoomFactor = 75
        Me.TDBGridProyectos.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridProyectos.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridProyectos.RecordSelectors = False
        Me.TDBGridProyectos.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridProyectos.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridProyectos.RowHeight = 19
        Me.TDBGridProyectos.RowSubDividerColor = System.Drawing.Color.Transparent
        Me.TDBGridProyectos.Size = New System.Drawing.Size(257, 518)
        Me.TDBGridProyectos.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGridProyectos.TabIndex = 13
        Me.TDBGridProyectos.Tag = "personal"
        Me.TDBGridProyectos.Text = "C1TrueDBGrid1"
        Me.TDBGridProyectos.PropBag = resources.GetString("TDBGridProyectos.PropBag")
        '
        'KrProveedor
        '
        Me.KrProveedor.Controls.Add(Me.TDBGridProveedores)
        Me.KrProveedor.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrProveedor.Name = "KrProveedor"
        Me.KrProveedor.Size = New System.Drawing.Size(257, 518)
        Me.KrProveedor.Tag = "proveedores"
        Me.KrProveedor.Text = "Proveedores"
        Me.KrProveedor.UniqueName = "5293D85C6649417F5293D85C6649417F"
        '
        'TDBGridProveedores
        '
        Me.TDBGridProveedores.AllowArrows = False
        Me.TDBGridProveedores.AllowColMove = False
        Me.TDBGridProveedores.AllowColSelect = False
        Me.TDBGridProveedores.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.None
        Me.TDBGridProveedores.AllowUpdate = False
        Me.TDBGridProveedores.AllowUpdateOnBlur = False
        Me.TDBGridProveedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGridProveedores.CaptionHeight = 17
        Me.TDBGridProveedores.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridProveedores.CellTipsDelay = 5
        Me.TDBGridProveedores.ColumnFooters = True
        Me.TDBGridProveedores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridProveedores.ExtendRightColumn = True
        Me.TDBGridProveedores.FilterBar = True
        Me.TDBGridProveedores.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridProveedores.Images.Add(CType(resources.GetObject("TDBGridProveedores.Images"), System.Drawing.Image))
        Me.TDBGridProveedores.Images.Add(CType(resources.GetObject("TDBGridProveedores.Images1"), System.Drawing.Image))
        Me.TDBGridProveedores.Images.Add(CType(resources.GetObject("TDBGridProveedores.Images2"), System.Drawing.Image))
        Me.TDBGridProveedores.LinesPerRow = 1
        Me.TDBGridProveedores.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridProveedores.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridProveedores.Name = "TDBGridProveedores"
        Me.TDBGridProveedores.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridProveedores.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridProveedores.PreviewInfo.ZoomFactor = 75
        Me.TDBGridProveedores.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridProveedores.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridProveedores.RecordSelectors = False
        Me.TDBGridProveedores.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridProveedores.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridProveedores.RowHeight = 19
        Me.TDBGridProveedores.RowSubDividerColor = System.Drawing.Color.Transparent
        Me.TDBGridProveedores.Size = New System.Drawing.Size(257, 518)
        Me.TDBGridProveedores.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGridProveedores.TabIndex = 14
        Me.TDBGridProveedores.Tag = "personal"
        Me.TDBGridProveedores.Text = "C1TrueDBGrid1"
        Me.TDBGridProveedores.PropBag = resources.GetString("TDBGridProveedores.PropBag")
        '
        'TDBGInvolucradas
        '
        Me.TDBGInvolucradas.AllowArrows = False
        Me.TDBGInvolucradas.AllowUpdate = False
        Me.TDBGInvolucradas.AllowUpdateOnBlur = False
        Me.TDBGInvolucradas.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGInvolucradas.CaptionHeight = 17
        Me.TDBGInvolucradas.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGInvolucradas.CellTipsDelay = 5
        Me.TDBGInvolucradas.ColumnFooters = True
        Me.TDBGInvolucradas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGInvolucradas.ExtendRightColumn = True
        Me.TDBGInvolucradas.FilterBar = True
        Me.TDBGInvolucradas.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGInvolucradas.Images.Add(CType(resources.GetObject("TDBGInvolucradas.Images"), System.Drawing.Image))
        Me.TDBGInvolucradas.LinesPerRow = 1
        Me.TDBGInvolucradas.Location = New System.Drawing.Point(0, 0)
        Me.TDBGInvolucradas.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRowRaiseCell
        Me.TDBGInvolucradas.Name = "TDBGInvolucradas"
        Me.TDBGInvolucradas.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGInvolucradas.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGInvolucradas.PreviewInfo.ZoomFactor = 75
        Me.TDBGInvolucradas.PrintInfo.PageSettings = CType(resources.GetObject("TDBGInvolucradas.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGInvolucradas.RowHeight = 19
        Me.TDBGInvolucradas.Size = New System.Drawing.Size(559, 596)
        Me.TDBGInvolucradas.SpringMode = True
        Me.TDBGInvolucradas.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGInvolucradas.TabIndex = 110
        Me.TDBGInvolucradas.Text = "C1TrueDBGrid1"
        Me.TDBGInvolucradas.PropBag = resources.GetString("TDBGInvolucradas.PropBag")
        '
        'LblNombre
        '
        Me.LblNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LblNombre.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(235, 38)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(100, 100)
        Me.LblNombre.TabIndex = 111
        Me.LblNombre.Text = "Seleccione"
        '
        'Agenda_F_Comunicacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 656)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Agenda_F_Comunicacion"
        Me.ShowInTaskbar = False
        Me.Text = "Agenda"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrNavAgenda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrNavAgenda.ResumeLayout(False)
        CType(Me.KrPageMensaje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrPageMensaje.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.BntRelaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.TDBGPrueba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrPageInvolucrados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrPageInvolucrados.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.KrNavigatorInvolucrados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrPersonal.ResumeLayout(False)
        CType(Me.TDBGridPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrCliente.ResumeLayout(False)
        CType(Me.TDBGridClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrProyecto.ResumeLayout(False)
        CType(Me.TDBGridProyectos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrProveedor.ResumeLayout(False)
        CType(Me.TDBGridProveedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGInvolucradas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public WithEvents TBtnImprimirCuadricula As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnEliminar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnEditar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnNuevo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KrNavAgenda As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KrPageMensaje As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KrPageInvolucrados As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents txtEnviadoPor As CLPTextBox.TextBoxEx
    Friend WithEvents dt_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents dt_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents TDBGInvolucradas As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents KrNavigatorInvolucrados As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KrPersonal As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents TDBGridPersonal As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents KrCliente As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents TDBGridClientes As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents BntRelaciones As Janus.Windows.ButtonBar.ButtonBar
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents TDBGPrueba As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents KrProyecto As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KrProveedor As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents TDBGridProyectos As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents TDBGridProveedores As C1.Win.C1TrueDBGrid.C1TrueDBGrid
End Class
