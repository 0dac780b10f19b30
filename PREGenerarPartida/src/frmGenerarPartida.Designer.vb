<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGenerarPartida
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGenerarPartida))
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnImprimirPartida = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnGenerarPartida = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.CmBtnEliminar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMEliminar = New System.Windows.Forms.ToolStripMenuItem
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BtnEliminar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.mtrtipo_2 = New CLPTextBox.TextBoxEx
        Me.mtrtipo_1 = New CLPTextBox.TextBoxEx
        Me.TxTcantidad = New CLPTextBox.TextBoxEx
        Me.LabelEx53 = New CLPLabel.LabelEx
        Me.BtnmtrtipoPartidas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btnproveedortaller = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.proveedortaller_1 = New CLPTextBox.TextBoxEx
        Me.proveedortaller_0 = New CLPTextBox.TextBoxEx
        Me.TxTfecha = New CLPDateTimePicker.DateTimePickerEx
        Me.TxTnumpartida = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_1 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx49 = New CLPLabel.LabelEx
        Me.LabelEx54 = New CLPLabel.LabelEx
        Me.LabelEx50 = New CLPLabel.LabelEx
        Me.LabelEx48 = New CLPLabel.LabelEx
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnContInicial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBContInicial = New System.Windows.Forms.GroupBox
        Me.txtContInicial = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnImprimirPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGenerarPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CmBtnEliminar.SuspendLayout()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnmtrtipoPartidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btnproveedortaller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnContInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBContInicial.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnImprimirPartida)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnGenerarPartida)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(704, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.KryptonPanelToolBarFicha.TabIndex = 16
        '
        'TBtnImprimirPartida
        '
        Me.TBtnImprimirPartida.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnImprimirPartida.Location = New System.Drawing.Point(244, 2)
        Me.TBtnImprimirPartida.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnImprimirPartida.Name = "TBtnImprimirPartida"
        Me.TBtnImprimirPartida.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnImprimirPartida.Size = New System.Drawing.Size(106, 21)
        Me.TBtnImprimirPartida.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirPartida.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirPartida.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirPartida.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirPartida.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirPartida.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirPartida.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirPartida.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirPartida.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirPartida.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirPartida.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirPartida.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirPartida.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirPartida.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirPartida.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirPartida.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirPartida.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirPartida.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirPartida.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirPartida.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirPartida.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirPartida.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirPartida.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirPartida.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirPartida.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirPartida.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirPartida.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirPartida.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirPartida.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirPartida.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirPartida.TabIndex = 6
        Me.TBtnImprimirPartida.Values.Text = "Imprimir Partida"
        '
        'TBtnGenerarPartida
        '
        Me.TBtnGenerarPartida.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnGenerarPartida.Location = New System.Drawing.Point(131, 1)
        Me.TBtnGenerarPartida.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnGenerarPartida.Name = "TBtnGenerarPartida"
        Me.TBtnGenerarPartida.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnGenerarPartida.Size = New System.Drawing.Size(106, 21)
        Me.TBtnGenerarPartida.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGenerarPartida.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGenerarPartida.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGenerarPartida.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGenerarPartida.StateCommon.Back.Image = CType(resources.GetObject("TBtnGenerarPartida.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGenerarPartida.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGenerarPartida.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGenerarPartida.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGenerarPartida.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGenerarPartida.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGenerarPartida.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGenerarPartida.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGenerarPartida.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGenerarPartida.StateNormal.Back.Image = CType(resources.GetObject("TBtnGenerarPartida.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGenerarPartida.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGenerarPartida.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGenerarPartida.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGenerarPartida.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGenerarPartida.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGenerarPartida.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGenerarPartida.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGenerarPartida.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGenerarPartida.StatePressed.Back.Image = CType(resources.GetObject("TBtnGenerarPartida.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGenerarPartida.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGenerarPartida.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGenerarPartida.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGenerarPartida.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGenerarPartida.TabIndex = 6
        Me.TBtnGenerarPartida.Values.Text = "Generar Partida"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.Location = New System.Drawing.Point(73, 1)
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
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(9, 1)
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
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'GC
        '
        Me.GC.ContextMenuStrip = Me.CmBtnEliminar
        Me.GC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.Location = New System.Drawing.Point(0, 162)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(704, 250)
        Me.GC.TabIndex = 34
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LV})
        '
        'CmBtnEliminar
        '
        Me.CmBtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CmBtnEliminar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMEliminar})
        Me.CmBtnEliminar.Name = "CmBtnEliminar"
        Me.CmBtnEliminar.Size = New System.Drawing.Size(145, 26)
        '
        'TSMEliminar
        '
        Me.TSMEliminar.Image = CType(resources.GetObject("TSMEliminar.Image"), System.Drawing.Image)
        Me.TSMEliminar.Name = "TSMEliminar"
        Me.TSMEliminar.Size = New System.Drawing.Size(144, 22)
        Me.TSMEliminar.Text = "Eliminar Línea"
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GV.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GV.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GV.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.Empty.Options.UseBackColor = True
        Me.GV.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.EvenRow.Options.UseBackColor = True
        Me.GV.Appearance.EvenRow.Options.UseForeColor = True
        Me.GV.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GV.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GV.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GV.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GV.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GV.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GV.Appearance.FixedLine.Options.UseBackColor = True
        Me.GV.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GV.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GV.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GV.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GV.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GV.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GV.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupButton.Options.UseBackColor = True
        Me.GV.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GV.Appearance.GroupButton.Options.UseForeColor = True
        Me.GV.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GV.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GV.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GV.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GV.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GV.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GV.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupRow.Options.UseBackColor = True
        Me.GV.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Options.UseForeColor = True
        Me.GV.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GV.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GV.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GV.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GV.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GV.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GV.Appearance.HorzLine.Options.UseBackColor = True
        Me.GV.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.OddRow.Options.UseBackColor = True
        Me.GV.Appearance.OddRow.Options.UseForeColor = True
        Me.GV.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GV.Appearance.Preview.Options.UseBackColor = True
        Me.GV.Appearance.Preview.Options.UseForeColor = True
        Me.GV.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.Row.Options.UseBackColor = True
        Me.GV.Appearance.Row.Options.UseForeColor = True
        Me.GV.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GV.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GV.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GV.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GV.Appearance.VertLine.Options.UseBackColor = True
        Me.GV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GV.GridControl = Me.GC
        Me.GV.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GV.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GV.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GV.Name = "GV"
        Me.GV.OptionsBehavior.AllowIncrementalSearch = True
        Me.GV.OptionsCustomization.AllowRowSizing = True
        Me.GV.OptionsNavigation.EnterMoveNextColumn = True
        Me.GV.OptionsPrint.AutoWidth = False
        Me.GV.OptionsPrint.ExpandAllGroups = False
        Me.GV.OptionsPrint.PrintDetails = True
        Me.GV.OptionsPrint.PrintFilterInfo = True
        Me.GV.OptionsPrint.UsePrintStyles = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsSelection.MultiSelect = True
        Me.GV.OptionsView.ColumnAutoWidth = False
        Me.GV.OptionsView.EnableAppearanceEvenRow = True
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office2003
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GV.OptionsView.ShowFooter = True
        Me.GV.OptionsView.ShowGroupedColumns = True
        Me.GV.OptionsView.ShowGroupPanel = False
        Me.GV.PaintStyleName = "MixedXP"
        Me.GV.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GV.ViewCaption = "Personal"
        '
        'LV
        '
        Me.LV.GridControl = Me.GC
        Me.LV.Name = "LV"
        Me.LV.TemplateCard = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnEliminar)
        Me.Panel1.Controls.Add(Me.mtrtipo_2)
        Me.Panel1.Controls.Add(Me.mtrtipo_1)
        Me.Panel1.Controls.Add(Me.TxTcantidad)
        Me.Panel1.Controls.Add(Me.LabelEx53)
        Me.Panel1.Controls.Add(Me.BtnmtrtipoPartidas)
        Me.Panel1.Controls.Add(Me.BtnMaterial)
        Me.Panel1.Controls.Add(Me.Btnproveedortaller)
        Me.Panel1.Controls.Add(Me.proveedortaller_1)
        Me.Panel1.Controls.Add(Me.proveedortaller_0)
        Me.Panel1.Controls.Add(Me.TxTfecha)
        Me.Panel1.Controls.Add(Me.TxTnumpartida)
        Me.Panel1.Controls.Add(Me.txtmatpartida_1)
        Me.Panel1.Controls.Add(Me.txtmatpartida_0)
        Me.Panel1.Controls.Add(Me.LabelEx49)
        Me.Panel1.Controls.Add(Me.LabelEx54)
        Me.Panel1.Controls.Add(Me.LabelEx50)
        Me.Panel1.Controls.Add(Me.LabelEx48)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(704, 131)
        Me.Panel1.TabIndex = 423455
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Location = New System.Drawing.Point(113, 99)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(110, 21)
        Me.BtnEliminar.StateCommon.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateCommon.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateDisabled.Back.Image = CType(resources.GetObject("BtnEliminar.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnEliminar.StateDisabled.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateDisabled.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("BtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnEliminar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnEliminar.StateNormal.Border.Image = CType(resources.GetObject("BtnEliminar.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateNormal.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateNormal.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateNormal.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RaisedInside
        Me.BtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("BtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnEliminar.StatePressed.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StatePressed.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateTracking.Back.Image = CType(resources.GetObject("BtnEliminar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnEliminar.StateTracking.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateTracking.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnEliminar.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnEliminar.TabIndex = 423473
        Me.BtnEliminar.Tag = ""
        Me.ToolTip1.SetToolTip(Me.BtnEliminar, "Eliminar Linea")
        Me.BtnEliminar.Values.Text = "     Eliminar Linea"
        '
        'mtrtipo_2
        '
        Me.mtrtipo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_2.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_2.CbBuscarPosicion = 1
        Me.mtrtipo_2.CbDecimals = CType(2, Byte)
        Me.mtrtipo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_2.CbEsRequerido = False
        Me.mtrtipo_2.CbFormat = CLPTextBox.tbFormats.None
        Me.mtrtipo_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.mtrtipo_2.CbUserValues = Nothing
        Me.mtrtipo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_2.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_2.Location = New System.Drawing.Point(380, 55)
        Me.mtrtipo_2.Name = "mtrtipo_2"
        Me.mtrtipo_2.ReadOnly = True
        Me.mtrtipo_2.Size = New System.Drawing.Size(251, 20)
        Me.mtrtipo_2.TabIndex = 423472
        Me.mtrtipo_2.Tag = "9"
        '
        'mtrtipo_1
        '
        Me.mtrtipo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_1.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_1.CbBuscarPosicion = 0
        Me.mtrtipo_1.CbDecimals = CType(2, Byte)
        Me.mtrtipo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_1.CbEsRequerido = False
        Me.mtrtipo_1.CbFormat = CLPTextBox.tbFormats.None
        Me.mtrtipo_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.mtrtipo_1.CbUserValues = Nothing
        Me.mtrtipo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_1.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_1.Location = New System.Drawing.Point(380, 55)
        Me.mtrtipo_1.Name = "mtrtipo_1"
        Me.mtrtipo_1.ReadOnly = True
        Me.mtrtipo_1.Size = New System.Drawing.Size(100, 20)
        Me.mtrtipo_1.TabIndex = 423471
        Me.mtrtipo_1.Tag = "8"
        '
        'TxTcantidad
        '
        Me.TxTcantidad.BackColor = System.Drawing.Color.White
        Me.TxTcantidad.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTcantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTcantidad.CbBuscarEntidad = Nothing
        Me.TxTcantidad.CbBuscarPosicion = 0
        Me.TxTcantidad.CbDecimals = CType(2, Byte)
        Me.TxTcantidad.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTcantidad.CbEsRequerido = False
        Me.TxTcantidad.CbFormat = CLPTextBox.tbFormats.Number
        Me.TxTcantidad.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.TxTcantidad.CbUserValues = Nothing
        Me.TxTcantidad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTcantidad.ForeColor = System.Drawing.Color.Black
        Me.TxTcantidad.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTcantidad.Location = New System.Drawing.Point(636, 55)
        Me.TxTcantidad.Name = "TxTcantidad"
        Me.TxTcantidad.Size = New System.Drawing.Size(60, 20)
        Me.TxTcantidad.TabIndex = 423470
        Me.TxTcantidad.Tag = "7"
        Me.TxTcantidad.Text = "0"
        Me.TxTcantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(636, 39)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx53.TabIndex = 423469
        Me.LabelEx53.Text = "Cantidad"
        '
        'BtnmtrtipoPartidas
        '
        Me.BtnmtrtipoPartidas.Location = New System.Drawing.Point(350, 54)
        Me.BtnmtrtipoPartidas.Name = "BtnmtrtipoPartidas"
        Me.BtnmtrtipoPartidas.Size = New System.Drawing.Size(26, 21)
        Me.BtnmtrtipoPartidas.StateDisabled.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateNormal.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnmtrtipoPartidas.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnmtrtipoPartidas.StateNormal.Border.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.TabIndex = 423465
        Me.BtnmtrtipoPartidas.Tag = "MTRTIPO"
        Me.BtnmtrtipoPartidas.Values.Text = ""
        '
        'BtnMaterial
        '
        Me.BtnMaterial.Location = New System.Drawing.Point(4, 99)
        Me.BtnMaterial.Name = "BtnMaterial"
        Me.BtnMaterial.Size = New System.Drawing.Size(108, 21)
        Me.BtnMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateCommon.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateCommon.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnMaterial.StateDisabled.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateDisabled.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateNormal.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnMaterial.StatePressed.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StatePressed.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnMaterial.StateTracking.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateTracking.Content.LongText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.BtnMaterial.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.BtnMaterial.TabIndex = 423466
        Me.BtnMaterial.Tag = "MATERIAL"
        Me.ToolTip1.SetToolTip(Me.BtnMaterial, "Añadir Linea")
        Me.BtnMaterial.Values.ImageTransparentColor = System.Drawing.Color.Black
        Me.BtnMaterial.Values.Text = "     Añadir Material"
        '
        'Btnproveedortaller
        '
        Me.Btnproveedortaller.Location = New System.Drawing.Point(4, 54)
        Me.Btnproveedortaller.Name = "Btnproveedortaller"
        Me.Btnproveedortaller.Size = New System.Drawing.Size(26, 21)
        Me.Btnproveedortaller.StateDisabled.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateNormal.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btnproveedortaller.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btnproveedortaller.StateNormal.Border.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Border.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Content.LongText.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Content.ShortText.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StatePressed.Back.Image = CType(resources.GetObject("Btnproveedortaller.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StatePressed.Content.LongText.Image = CType(resources.GetObject("Btnproveedortaller.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StatePressed.Content.ShortText.Image = CType(resources.GetObject("Btnproveedortaller.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateTracking.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateTracking.Content.LongText.Image = CType(resources.GetObject("Btnproveedortaller.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateTracking.Content.ShortText.Image = CType(resources.GetObject("Btnproveedortaller.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.TabIndex = 423467
        Me.Btnproveedortaller.Tag = "PROVEEDORTALLER"
        Me.Btnproveedortaller.Values.Text = ""
        '
        'proveedortaller_1
        '
        Me.proveedortaller_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedortaller_1.CbBuscarEntidad = "proveedortaller"
        Me.proveedortaller_1.CbBuscarPosicion = 2
        Me.proveedortaller_1.CbDecimals = CType(2, Byte)
        Me.proveedortaller_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedortaller_1.CbEsRequerido = False
        Me.proveedortaller_1.CbFormat = CLPTextBox.tbFormats.None
        Me.proveedortaller_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedortaller_1.CbUserValues = Nothing
        Me.proveedortaller_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedortaller_1.ForeColor = System.Drawing.Color.Red
        Me.proveedortaller_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedortaller_1.Location = New System.Drawing.Point(32, 55)
        Me.proveedortaller_1.Name = "proveedortaller_1"
        Me.proveedortaller_1.ReadOnly = True
        Me.proveedortaller_1.Size = New System.Drawing.Size(316, 20)
        Me.proveedortaller_1.TabIndex = 423464
        Me.proveedortaller_1.Tag = "10"
        '
        'proveedortaller_0
        '
        Me.proveedortaller_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedortaller_0.CbBuscarEntidad = "proveedortaller"
        Me.proveedortaller_0.CbBuscarPosicion = 0
        Me.proveedortaller_0.CbDecimals = CType(2, Byte)
        Me.proveedortaller_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedortaller_0.CbEsRequerido = False
        Me.proveedortaller_0.CbFormat = CLPTextBox.tbFormats.None
        Me.proveedortaller_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedortaller_0.CbUserValues = Nothing
        Me.proveedortaller_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedortaller_0.ForeColor = System.Drawing.Color.Red
        Me.proveedortaller_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedortaller_0.Location = New System.Drawing.Point(32, 55)
        Me.proveedortaller_0.Name = "proveedortaller_0"
        Me.proveedortaller_0.ReadOnly = True
        Me.proveedortaller_0.Size = New System.Drawing.Size(21, 20)
        Me.proveedortaller_0.TabIndex = 423463
        Me.proveedortaller_0.Tag = "4"
        '
        'TxTfecha
        '
        Me.TxTfecha.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTfecha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTfecha.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTfecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TxTfecha.Location = New System.Drawing.Point(193, 13)
        Me.TxTfecha.Name = "TxTfecha"
        Me.TxTfecha.Size = New System.Drawing.Size(95, 20)
        Me.TxTfecha.TabIndex = 423456
        Me.TxTfecha.Tag = "3"
        '
        'TxTnumpartida
        '
        Me.TxTnumpartida.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTnumpartida.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTnumpartida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTnumpartida.CbBuscarEntidad = Nothing
        Me.TxTnumpartida.CbBuscarPosicion = 0
        Me.TxTnumpartida.CbDecimals = CType(2, Byte)
        Me.TxTnumpartida.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTnumpartida.CbEsRequerido = False
        Me.TxTnumpartida.CbFormat = CLPTextBox.tbFormats.None
        Me.TxTnumpartida.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxTnumpartida.CbUserValues = Nothing
        Me.TxTnumpartida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTnumpartida.ForeColor = System.Drawing.Color.Red
        Me.TxTnumpartida.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTnumpartida.Location = New System.Drawing.Point(76, 13)
        Me.TxTnumpartida.Name = "TxTnumpartida"
        Me.TxTnumpartida.ReadOnly = True
        Me.TxTnumpartida.Size = New System.Drawing.Size(63, 20)
        Me.TxTnumpartida.TabIndex = 423455
        Me.TxTnumpartida.Tag = "2"
        Me.TxTnumpartida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatpartida_1
        '
        Me.txtmatpartida_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_1.CbBuscarEntidad = Nothing
        Me.txtmatpartida_1.CbBuscarPosicion = 0
        Me.txtmatpartida_1.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_1.CbEsRequerido = False
        Me.txtmatpartida_1.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatpartida_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatpartida_1.CbUserValues = Nothing
        Me.txtmatpartida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_1.Location = New System.Drawing.Point(115, 13)
        Me.txtmatpartida_1.Name = "txtmatpartida_1"
        Me.txtmatpartida_1.ReadOnly = True
        Me.txtmatpartida_1.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_1.TabIndex = 423461
        Me.txtmatpartida_1.Tag = "1"
        '
        'txtmatpartida_0
        '
        Me.txtmatpartida_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_0.CbBuscarEntidad = Nothing
        Me.txtmatpartida_0.CbBuscarPosicion = 0
        Me.txtmatpartida_0.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_0.CbEsRequerido = False
        Me.txtmatpartida_0.CbFormat = CLPTextBox.tbFormats.None
        Me.txtmatpartida_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatpartida_0.CbUserValues = Nothing
        Me.txtmatpartida_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_0.Location = New System.Drawing.Point(76, 13)
        Me.txtmatpartida_0.Name = "txtmatpartida_0"
        Me.txtmatpartida_0.ReadOnly = True
        Me.txtmatpartida_0.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_0.TabIndex = 423462
        Me.txtmatpartida_0.Tag = "0"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(145, 16)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx49.TabIndex = 423458
        Me.LabelEx49.Text = "Fecha : "
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(380, 39)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx54.TabIndex = 423460
        Me.LabelEx54.Text = "Tipo Material"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(32, 39)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx50.TabIndex = 423459
        Me.LabelEx50.Text = "Proveedor"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(6, 15)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx48.TabIndex = 423457
        Me.LabelEx48.Text = "Nº Partida : "
        '
        'btnContInicial
        '
        Me.btnContInicial.Location = New System.Drawing.Point(278, 53)
        Me.btnContInicial.Name = "btnContInicial"
        Me.btnContInicial.Size = New System.Drawing.Size(26, 21)
        Me.btnContInicial.StateDisabled.Back.Image = My.Resources.Resources.check1
        Me.btnContInicial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnContInicial.StateNormal.Back.Image = My.Resources.Resources.check1
        Me.btnContInicial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnContInicial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnContInicial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnContInicial.StateNormal.Border.Image = CType(resources.GetObject("btnContInicial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnContInicial.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnContInicial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnContInicial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnContInicial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnContInicial.StatePressed.Back.Image = My.Resources.Resources.check1
        Me.btnContInicial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnContInicial.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnContInicial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnContInicial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnContInicial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnContInicial.StateTracking.Back.Image = My.Resources.Resources.check1
        Me.btnContInicial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnContInicial.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnContInicial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnContInicial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnContInicial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnContInicial.TabIndex = 423474
        Me.btnContInicial.Tag = ""
        Me.ToolTip1.SetToolTip(Me.btnContInicial, "Aceptar")
        Me.btnContInicial.Values.Text = ""
        '
        'GBContInicial
        '
        Me.GBContInicial.Controls.Add(Me.btnContInicial)
        Me.GBContInicial.Controls.Add(Me.txtContInicial)
        Me.GBContInicial.Controls.Add(Me.LabelEx2)
        Me.GBContInicial.Location = New System.Drawing.Point(131, 177)
        Me.GBContInicial.Name = "GBContInicial"
        Me.GBContInicial.Size = New System.Drawing.Size(487, 93)
        Me.GBContInicial.TabIndex = 423456
        Me.GBContInicial.TabStop = False
        Me.GBContInicial.Visible = False
        '
        'txtContInicial
        '
        Me.txtContInicial.BackColor = System.Drawing.Color.White
        Me.txtContInicial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtContInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContInicial.CbBuscarEntidad = Nothing
        Me.txtContInicial.CbBuscarPosicion = 0
        Me.txtContInicial.CbDecimals = CType(2, Byte)
        Me.txtContInicial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtContInicial.CbEsRequerido = False
        Me.txtContInicial.CbFormat = CLPTextBox.tbFormats.Decimal4
        Me.txtContInicial.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtContInicial.CbUserValues = Nothing
        Me.txtContInicial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtContInicial.ForeColor = System.Drawing.Color.Black
        Me.txtContInicial.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtContInicial.Location = New System.Drawing.Point(187, 54)
        Me.txtContInicial.Name = "txtContInicial"
        Me.txtContInicial.Size = New System.Drawing.Size(85, 20)
        Me.txtContInicial.TabIndex = 1
        Me.txtContInicial.Text = "1"
        Me.txtContInicial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(12, 20)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(469, 13)
        Me.LabelEx2.TabIndex = 0
        Me.LabelEx2.Text = "Al ser la primera vez que creamos una partida, ha de seleccionar el numero inicia" & _
            "l."
        '
        'frmGenerarPartida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(704, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.GBContInicial)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGenerarPartida"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generar Partida"
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnImprimirPartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGenerarPartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmBtnEliminar.ResumeLayout(False)
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnmtrtipoPartidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btnproveedortaller, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnContInicial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBContInicial.ResumeLayout(False)
        Me.GBContInicial.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnImprimirPartida As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnGenerarPartida As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents GC As DevExpress.XtraGrid.GridControl
    Public WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LV As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents mtrtipo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents mtrtipo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxTcantidad As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents BtnmtrtipoPartidas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btnproveedortaller As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents proveedortaller_1 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedortaller_0 As CLPTextBox.TextBoxEx
    Friend WithEvents TxTfecha As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents TxTnumpartida As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatpartida_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents CmBtnEliminar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMEliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnEliminar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GBContInicial As System.Windows.Forms.GroupBox
    Friend WithEvents txtContInicial As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents btnContInicial As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class
