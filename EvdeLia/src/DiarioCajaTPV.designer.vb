<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiarioCajaTPV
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiarioCajaTPV))
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.verTicket = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCierre = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEntrada = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.FeIni = New CLPDateTimePicker.DateTimePickerEx
        Me.FeFin = New CLPDateTimePicker.DateTimePickerEx
        Me.txtCredito = New CLPTextBox.TextBoxEx
        Me.txtCheque = New CLPTextBox.TextBoxEx
        Me.txtEfectivo = New CLPTextBox.TextBoxEx
        Me.txtTarjeta = New CLPTextBox.TextBoxEx
        Me.txtVale = New CLPTextBox.TextBoxEx
        Me.txtVDevolucion = New CLPTextBox.TextBoxEx
        Me.txtTotal = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.txtTotalVentas = New CLPTextBox.TextBoxEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.txtCajaApertura = New CLPTextBox.TextBoxEx
        Me.GBCierre = New System.Windows.Forms.GroupBox
        Me.btnContinuar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.txtCierreSalida = New CLPTextBox.TextBoxEx
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.verTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBCierre.SuspendLayout()
        CType(Me.btnContinuar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.verTicket)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCierre)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEntrada)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(1045, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidColor1
        Me.KryptonPanelToolBarFicha.TabIndex = 4324284
        '
        'verTicket
        '
        Me.verTicket.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.verTicket.Location = New System.Drawing.Point(83, 2)
        Me.verTicket.Margin = New System.Windows.Forms.Padding(1)
        Me.verTicket.Name = "verTicket"
        Me.verTicket.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.verTicket.Size = New System.Drawing.Size(86, 21)
        Me.verTicket.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.verTicket.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.verTicket.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.verTicket.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.verTicket.StateCommon.Back.Image = CType(resources.GetObject("verTicket.StateCommon.Back.Image"), System.Drawing.Image)
        Me.verTicket.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.verTicket.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.verTicket.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.verTicket.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.verTicket.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.verTicket.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.verTicket.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.verTicket.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.verTicket.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.verTicket.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.verTicket.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.verTicket.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.verTicket.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.verTicket.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.verTicket.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.verTicket.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.verTicket.StatePressed.Back.Image = CType(resources.GetObject("verTicket.StatePressed.Back.Image"), System.Drawing.Image)
        Me.verTicket.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.verTicket.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.verTicket.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.verTicket.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.verTicket.TabIndex = 7
        Me.verTicket.Tag = My.Resources.Resources.cadena
        Me.verTicket.Values.Text = "VER TICKET"
        '
        'TBtnCierre
        '
        Me.TBtnCierre.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCierre.Location = New System.Drawing.Point(171, 2)
        Me.TBtnCierre.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCierre.Name = "TBtnCierre"
        Me.TBtnCierre.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCierre.Size = New System.Drawing.Size(96, 21)
        Me.TBtnCierre.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCierre.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCierre.StateCommon.Back.Image = CType(resources.GetObject("TBtnCierre.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCierre.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCierre.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCierre.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCierre.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCierre.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCierre.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCierre.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCierre.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCierre.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCierre.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCierre.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCierre.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCierre.StatePressed.Back.Image = CType(resources.GetObject("TBtnCierre.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCierre.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCierre.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCierre.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCierre.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCierre.TabIndex = 6
        Me.TBtnCierre.Tag = My.Resources.Resources.cadena
        Me.TBtnCierre.Values.Text = "CERRAR CAJA"
        '
        'TBtnEntrada
        '
        Me.TBtnEntrada.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEntrada.Location = New System.Drawing.Point(7, 2)
        Me.TBtnEntrada.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEntrada.Name = "TBtnEntrada"
        Me.TBtnEntrada.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnEntrada.Size = New System.Drawing.Size(74, 21)
        Me.TBtnEntrada.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateCommon.Back.Image = CType(resources.GetObject("TBtnEntrada.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEntrada.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEntrada.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEntrada.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StatePressed.Back.Image = CType(resources.GetObject("TBtnEntrada.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEntrada.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEntrada.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEntrada.TabIndex = 5
        Me.TBtnEntrada.Tag = "ENTRADA CAJA"
        Me.TBtnEntrada.Values.Text = "ACEPTAR"
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = My.Resources.Resources.cadena
        Me.GC.Location = New System.Drawing.Point(0, 112)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(1045, 581)
        Me.GC.TabIndex = 4324285
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LayoutView1})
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
        Me.GV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GV.GridControl = Me.GC
        Me.GV.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GV.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GV.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.GV.Name = "GV"
        Me.GV.OptionsBehavior.AllowIncrementalSearch = True
        Me.GV.OptionsBehavior.Editable = False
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
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GV.OptionsView.ShowFooter = True
        Me.GV.OptionsView.ShowGroupedColumns = True
        Me.GV.OptionsView.ShowGroupPanel = False
        Me.GV.PaintStyleName = "MixedXP"
        Me.GV.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.GV.ViewCaption = "Prueba"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.GC
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        '
        'FeIni
        '
        Me.FeIni.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FeIni.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FeIni.ForeColorDisabled = System.Drawing.Color.Red
        Me.FeIni.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FeIni.Location = New System.Drawing.Point(14, 52)
        Me.FeIni.Name = "FeIni"
        Me.FeIni.Size = New System.Drawing.Size(102, 20)
        Me.FeIni.TabIndex = 4324286
        '
        'FeFin
        '
        Me.FeFin.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FeFin.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FeFin.ForeColorDisabled = System.Drawing.Color.Red
        Me.FeFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FeFin.Location = New System.Drawing.Point(122, 52)
        Me.FeFin.Name = "FeFin"
        Me.FeFin.Size = New System.Drawing.Size(102, 20)
        Me.FeFin.TabIndex = 4324287
        '
        'txtCredito
        '
        Me.txtCredito.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCredito.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCredito.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCredito.CbBuscarEntidad = Nothing
        Me.txtCredito.CbBuscarPosicion = 0
        Me.txtCredito.CbDecimals = CType(2, Byte)
        Me.txtCredito.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCredito.CbEsRequerido = False
        Me.txtCredito.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtCredito.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCredito.CbUserValues = Nothing
        Me.txtCredito.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCredito.ForeColor = System.Drawing.Color.Red
        Me.txtCredito.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCredito.Location = New System.Drawing.Point(326, 31)
        Me.txtCredito.Name = "txtCredito"
        Me.txtCredito.ReadOnly = True
        Me.txtCredito.Size = New System.Drawing.Size(100, 20)
        Me.txtCredito.TabIndex = 4324288
        '
        'txtCheque
        '
        Me.txtCheque.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCheque.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCheque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCheque.CbBuscarEntidad = Nothing
        Me.txtCheque.CbBuscarPosicion = 0
        Me.txtCheque.CbDecimals = CType(2, Byte)
        Me.txtCheque.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCheque.CbEsRequerido = False
        Me.txtCheque.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtCheque.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCheque.CbUserValues = Nothing
        Me.txtCheque.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCheque.ForeColor = System.Drawing.Color.Red
        Me.txtCheque.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCheque.Location = New System.Drawing.Point(326, 57)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.ReadOnly = True
        Me.txtCheque.Size = New System.Drawing.Size(100, 20)
        Me.txtCheque.TabIndex = 4324289
        '
        'txtEfectivo
        '
        Me.txtEfectivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEfectivo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEfectivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEfectivo.CbBuscarEntidad = Nothing
        Me.txtEfectivo.CbBuscarPosicion = 0
        Me.txtEfectivo.CbDecimals = CType(2, Byte)
        Me.txtEfectivo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtEfectivo.CbEsRequerido = False
        Me.txtEfectivo.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtEfectivo.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtEfectivo.CbUserValues = Nothing
        Me.txtEfectivo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtEfectivo.ForeColor = System.Drawing.Color.Red
        Me.txtEfectivo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEfectivo.Location = New System.Drawing.Point(326, 83)
        Me.txtEfectivo.Name = "txtEfectivo"
        Me.txtEfectivo.ReadOnly = True
        Me.txtEfectivo.Size = New System.Drawing.Size(100, 20)
        Me.txtEfectivo.TabIndex = 4324290
        '
        'txtTarjeta
        '
        Me.txtTarjeta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTarjeta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTarjeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTarjeta.CbBuscarEntidad = Nothing
        Me.txtTarjeta.CbBuscarPosicion = 0
        Me.txtTarjeta.CbDecimals = CType(2, Byte)
        Me.txtTarjeta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTarjeta.CbEsRequerido = False
        Me.txtTarjeta.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtTarjeta.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTarjeta.CbUserValues = Nothing
        Me.txtTarjeta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTarjeta.ForeColor = System.Drawing.Color.Red
        Me.txtTarjeta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTarjeta.Location = New System.Drawing.Point(547, 31)
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.ReadOnly = True
        Me.txtTarjeta.Size = New System.Drawing.Size(100, 20)
        Me.txtTarjeta.TabIndex = 4324291
        '
        'txtVale
        '
        Me.txtVale.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtVale.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtVale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVale.CbBuscarEntidad = Nothing
        Me.txtVale.CbBuscarPosicion = 0
        Me.txtVale.CbDecimals = CType(2, Byte)
        Me.txtVale.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtVale.CbEsRequerido = False
        Me.txtVale.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtVale.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtVale.CbUserValues = Nothing
        Me.txtVale.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtVale.ForeColor = System.Drawing.Color.Red
        Me.txtVale.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtVale.Location = New System.Drawing.Point(547, 57)
        Me.txtVale.Name = "txtVale"
        Me.txtVale.ReadOnly = True
        Me.txtVale.Size = New System.Drawing.Size(100, 20)
        Me.txtVale.TabIndex = 4324292
        '
        'txtVDevolucion
        '
        Me.txtVDevolucion.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtVDevolucion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtVDevolucion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVDevolucion.CbBuscarEntidad = Nothing
        Me.txtVDevolucion.CbBuscarPosicion = 0
        Me.txtVDevolucion.CbDecimals = CType(2, Byte)
        Me.txtVDevolucion.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtVDevolucion.CbEsRequerido = False
        Me.txtVDevolucion.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtVDevolucion.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtVDevolucion.CbUserValues = Nothing
        Me.txtVDevolucion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtVDevolucion.ForeColor = System.Drawing.Color.Red
        Me.txtVDevolucion.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtVDevolucion.Location = New System.Drawing.Point(547, 83)
        Me.txtVDevolucion.Name = "txtVDevolucion"
        Me.txtVDevolucion.ReadOnly = True
        Me.txtVDevolucion.Size = New System.Drawing.Size(100, 20)
        Me.txtVDevolucion.TabIndex = 4324293
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.CbBuscarEntidad = Nothing
        Me.txtTotal.CbBuscarPosicion = 0
        Me.txtTotal.CbDecimals = CType(2, Byte)
        Me.txtTotal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotal.CbEsRequerido = False
        Me.txtTotal.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtTotal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotal.CbUserValues = Nothing
        Me.txtTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(765, 83)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 4324294
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(257, 34)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx1.TabIndex = 4324295
        Me.LabelEx1.Text = "T. Crédito"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(257, 60)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx2.TabIndex = 4324296
        Me.LabelEx2.Text = "T. Cheque"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(257, 87)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx3.TabIndex = 4324297
        Me.LabelEx3.Text = "T. Efectivo"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(446, 34)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx4.TabIndex = 4324298
        Me.LabelEx4.Text = "T. Tarjetas"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(446, 60)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx5.TabIndex = 4324299
        Me.LabelEx5.Text = "T. Vale"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(446, 87)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx6.TabIndex = 4324300
        Me.LabelEx6.Text = "T. V. Devolución"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(660, 87)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx7.TabIndex = 4324301
        Me.LabelEx7.Text = "Total en caja"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(660, 60)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx8.TabIndex = 4324303
        Me.LabelEx8.Text = "Total ventas hoy"
        '
        'txtTotalVentas
        '
        Me.txtTotalVentas.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVentas.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVentas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalVentas.CbBuscarEntidad = Nothing
        Me.txtTotalVentas.CbBuscarPosicion = 0
        Me.txtTotalVentas.CbDecimals = CType(2, Byte)
        Me.txtTotalVentas.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalVentas.CbEsRequerido = False
        Me.txtTotalVentas.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtTotalVentas.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalVentas.CbUserValues = Nothing
        Me.txtTotalVentas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVentas.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVentas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVentas.Location = New System.Drawing.Point(765, 57)
        Me.txtTotalVentas.Name = "txtTotalVentas"
        Me.txtTotalVentas.ReadOnly = True
        Me.txtTotalVentas.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalVentas.TabIndex = 4324302
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(660, 34)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx9.TabIndex = 4324305
        Me.LabelEx9.Text = "Caja Apertura"
        '
        'txtCajaApertura
        '
        Me.txtCajaApertura.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCajaApertura.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCajaApertura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCajaApertura.CbBuscarEntidad = Nothing
        Me.txtCajaApertura.CbBuscarPosicion = 0
        Me.txtCajaApertura.CbDecimals = CType(2, Byte)
        Me.txtCajaApertura.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCajaApertura.CbEsRequerido = False
        Me.txtCajaApertura.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtCajaApertura.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCajaApertura.CbUserValues = Nothing
        Me.txtCajaApertura.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCajaApertura.ForeColor = System.Drawing.Color.Red
        Me.txtCajaApertura.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCajaApertura.Location = New System.Drawing.Point(765, 31)
        Me.txtCajaApertura.Name = "txtCajaApertura"
        Me.txtCajaApertura.ReadOnly = True
        Me.txtCajaApertura.Size = New System.Drawing.Size(100, 20)
        Me.txtCajaApertura.TabIndex = 4324304
        '
        'GBCierre
        '
        Me.GBCierre.Controls.Add(Me.btnContinuar)
        Me.GBCierre.Controls.Add(Me.LabelEx10)
        Me.GBCierre.Controls.Add(Me.txtCierreSalida)
        Me.GBCierre.Location = New System.Drawing.Point(360, 228)
        Me.GBCierre.Name = "GBCierre"
        Me.GBCierre.Size = New System.Drawing.Size(181, 109)
        Me.GBCierre.TabIndex = 4324306
        Me.GBCierre.TabStop = False
        Me.GBCierre.Text = "¿Cuanto dinero dejamos en caja?"
        Me.GBCierre.Visible = False
        '
        'btnContinuar
        '
        Me.btnContinuar.Location = New System.Drawing.Point(59, 70)
        Me.btnContinuar.Name = "btnContinuar"
        Me.btnContinuar.Size = New System.Drawing.Size(71, 33)
        Me.btnContinuar.StateNormal.Content.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnContinuar.StateNormal.Content.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnContinuar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnContinuar.TabIndex = 4324299
        Me.btnContinuar.Values.Text = "Continuar    "
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(145, 40)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx10.TabIndex = 4324298
        Me.LabelEx10.Text = "€"
        '
        'txtCierreSalida
        '
        Me.txtCierreSalida.BackColor = System.Drawing.Color.White
        Me.txtCierreSalida.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCierreSalida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCierreSalida.CbBuscarEntidad = Nothing
        Me.txtCierreSalida.CbBuscarPosicion = 0
        Me.txtCierreSalida.CbDecimals = CType(2, Byte)
        Me.txtCierreSalida.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCierreSalida.CbEsRequerido = False
        Me.txtCierreSalida.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtCierreSalida.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtCierreSalida.CbUserValues = Nothing
        Me.txtCierreSalida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCierreSalida.ForeColor = System.Drawing.Color.Black
        Me.txtCierreSalida.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCierreSalida.Location = New System.Drawing.Point(39, 33)
        Me.txtCierreSalida.Name = "txtCierreSalida"
        Me.txtCierreSalida.Size = New System.Drawing.Size(100, 20)
        Me.txtCierreSalida.TabIndex = 4324291
        '
        'DiarioCajaTPV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1045, 693)
        Me.Controls.Add(Me.GBCierre)
        Me.Controls.Add(Me.LabelEx9)
        Me.Controls.Add(Me.txtCajaApertura)
        Me.Controls.Add(Me.LabelEx8)
        Me.Controls.Add(Me.txtTotalVentas)
        Me.Controls.Add(Me.LabelEx7)
        Me.Controls.Add(Me.LabelEx6)
        Me.Controls.Add(Me.LabelEx5)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtVDevolucion)
        Me.Controls.Add(Me.txtVale)
        Me.Controls.Add(Me.txtTarjeta)
        Me.Controls.Add(Me.txtEfectivo)
        Me.Controls.Add(Me.txtCheque)
        Me.Controls.Add(Me.txtCredito)
        Me.Controls.Add(Me.FeFin)
        Me.Controls.Add(Me.FeIni)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DiarioCajaTPV"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DiarioCajaTPV"
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.verTicket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBCierre.ResumeLayout(False)
        Me.GBCierre.PerformLayout()
        CType(Me.btnContinuar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCierre As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents FeIni As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents FeFin As CLPDateTimePicker.DateTimePickerEx
    Protected WithEvents verTicket As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtCredito As CLPTextBox.TextBoxEx
    Friend WithEvents txtCheque As CLPTextBox.TextBoxEx
    Friend WithEvents txtEfectivo As CLPTextBox.TextBoxEx
    Friend WithEvents txtTarjeta As CLPTextBox.TextBoxEx
    Friend WithEvents txtVale As CLPTextBox.TextBoxEx
    Friend WithEvents txtVDevolucion As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtTotalVentas As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtCajaApertura As CLPTextBox.TextBoxEx
    Friend WithEvents GBCierre As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtCierreSalida As CLPTextBox.TextBoxEx
    Friend WithEvents btnContinuar As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
