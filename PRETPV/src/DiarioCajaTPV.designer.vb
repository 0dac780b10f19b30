Partial Class DiarioCajaTPV
    Inherits System.Windows.Forms.Form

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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.TextBoxEx1 = New CLPTextBox.TextBoxEx
        Me.txtCierreSalida = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.TextBoxEx2 = New CLPTextBox.TextBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.TextBoxEx3 = New CLPTextBox.TextBoxEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.TextBoxEx10 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.TextBoxEx11 = New CLPTextBox.TextBoxEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.TextBoxEx12 = New CLPTextBox.TextBoxEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnContinuar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.personal = New CLPTextBox.TextBoxEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.idPersonal = New CLPTextBox.TextBoxEx
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.verTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBCierre.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnContinuar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(1017, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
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
        Me.verTicket.StateCommon.Back.Image = My.Resources.Resources.document_new2
        Me.verTicket.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.verTicket.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.verTicket.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verTicket.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.verTicket.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.verTicket.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.verTicket.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.verTicket.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.verTicket.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.verTicket.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.verTicket.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.verTicket.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.verTicket.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.verTicket.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.verTicket.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.verTicket.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.verTicket.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.verTicket.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.verTicket.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.verTicket.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.verTicket.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.verTicket.TabIndex = 7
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
        Me.TBtnCierre.StateCommon.Back.Image = My.Resources.Resources.export2
        Me.TBtnCierre.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCierre.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCierre.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBtnCierre.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCierre.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCierre.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCierre.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCierre.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCierre.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCierre.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCierre.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCierre.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCierre.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCierre.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCierre.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCierre.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCierre.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCierre.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCierre.TabIndex = 6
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
        Me.TBtnEntrada.StateCommon.Back.Image = My.Resources.Resources.import1
        Me.TBtnEntrada.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEntrada.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEntrada.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEntrada.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEntrada.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEntrada.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEntrada.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEntrada.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEntrada.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEntrada.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEntrada.TabIndex = 5
        Me.TBtnEntrada.Tag = "ENTRADA CAJA"
        Me.TBtnEntrada.Values.Text = "ACEPTAR"
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.Location = New System.Drawing.Point(0, 162)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(1017, 531)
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
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GV.GridControl = Me.GC
        Me.GV.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GV.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GV.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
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
        Me.GV.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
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
        Me.FeIni.Location = New System.Drawing.Point(12, 34)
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
        Me.FeFin.Location = New System.Drawing.Point(120, 34)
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
        Me.txtCredito.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtCredito.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCredito.CbUserValues = Nothing
        Me.txtCredito.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCredito.ForeColor = System.Drawing.Color.Red
        Me.txtCredito.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCredito.Location = New System.Drawing.Point(166, 25)
        Me.txtCredito.Name = "txtCredito"
        Me.txtCredito.ReadOnly = True
        Me.txtCredito.Size = New System.Drawing.Size(100, 20)
        Me.txtCredito.TabIndex = 4324288
        Me.txtCredito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtCheque.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtCheque.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCheque.CbUserValues = Nothing
        Me.txtCheque.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCheque.ForeColor = System.Drawing.Color.Red
        Me.txtCheque.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCheque.Location = New System.Drawing.Point(166, 62)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.ReadOnly = True
        Me.txtCheque.Size = New System.Drawing.Size(100, 20)
        Me.txtCheque.TabIndex = 4324289
        Me.txtCheque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtEfectivo.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtEfectivo.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtEfectivo.CbUserValues = Nothing
        Me.txtEfectivo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtEfectivo.ForeColor = System.Drawing.Color.Red
        Me.txtEfectivo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEfectivo.Location = New System.Drawing.Point(58, 25)
        Me.txtEfectivo.Name = "txtEfectivo"
        Me.txtEfectivo.ReadOnly = True
        Me.txtEfectivo.Size = New System.Drawing.Size(99, 20)
        Me.txtEfectivo.TabIndex = 4324290
        Me.txtEfectivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtTarjeta.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtTarjeta.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTarjeta.CbUserValues = Nothing
        Me.txtTarjeta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTarjeta.ForeColor = System.Drawing.Color.Red
        Me.txtTarjeta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTarjeta.Location = New System.Drawing.Point(58, 62)
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.ReadOnly = True
        Me.txtTarjeta.Size = New System.Drawing.Size(99, 20)
        Me.txtTarjeta.TabIndex = 4324291
        Me.txtTarjeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtVale.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtVale.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtVale.CbUserValues = Nothing
        Me.txtVale.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtVale.ForeColor = System.Drawing.Color.Red
        Me.txtVale.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtVale.Location = New System.Drawing.Point(14, 43)
        Me.txtVale.Name = "txtVale"
        Me.txtVale.ReadOnly = True
        Me.txtVale.Size = New System.Drawing.Size(100, 20)
        Me.txtVale.TabIndex = 4324292
        Me.txtVale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtVDevolucion.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtVDevolucion.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtVDevolucion.CbUserValues = Nothing
        Me.txtVDevolucion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtVDevolucion.ForeColor = System.Drawing.Color.Red
        Me.txtVDevolucion.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtVDevolucion.Location = New System.Drawing.Point(14, 88)
        Me.txtVDevolucion.Name = "txtVDevolucion"
        Me.txtVDevolucion.ReadOnly = True
        Me.txtVDevolucion.Size = New System.Drawing.Size(100, 20)
        Me.txtVDevolucion.TabIndex = 4324293
        Me.txtVDevolucion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtTotal.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtTotal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotal.CbUserValues = Nothing
        Me.txtTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(218, 25)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 4324294
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(185, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx1.TabIndex = 4324295
        Me.LabelEx1.Text = "T. Crédito"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(183, 48)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx2.TabIndex = 4324296
        Me.LabelEx2.Text = "T. Cheque"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(74, 11)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx3.TabIndex = 4324297
        Me.LabelEx3.Text = "T. Efectivo"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(74, 47)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx4.TabIndex = 4324298
        Me.LabelEx4.Text = "T. Tarjetas"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(9, 27)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(114, 13)
        Me.LabelEx5.TabIndex = 4324299
        Me.LabelEx5.Text = "T. Vales Generados"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(18, 72)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(94, 13)
        Me.LabelEx6.TabIndex = 4324300
        Me.LabelEx6.Text = "T. Vales Usados"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(227, 10)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx7.TabIndex = 4324301
        Me.LabelEx7.Text = "Total en caja"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(123, 10)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx8.TabIndex = 4324303
        Me.LabelEx8.Text = "Total ventas "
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
        Me.txtTotalVentas.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtTotalVentas.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalVentas.CbUserValues = Nothing
        Me.txtTotalVentas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVentas.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVentas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVentas.Location = New System.Drawing.Point(112, 25)
        Me.txtTotalVentas.Name = "txtTotalVentas"
        Me.txtTotalVentas.ReadOnly = True
        Me.txtTotalVentas.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalVentas.TabIndex = 4324302
        Me.txtTotalVentas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(13, 10)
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
        Me.txtCajaApertura.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtCajaApertura.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCajaApertura.CbUserValues = Nothing
        Me.txtCajaApertura.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCajaApertura.ForeColor = System.Drawing.Color.Red
        Me.txtCajaApertura.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCajaApertura.Location = New System.Drawing.Point(6, 25)
        Me.txtCajaApertura.Name = "txtCajaApertura"
        Me.txtCajaApertura.ReadOnly = True
        Me.txtCajaApertura.Size = New System.Drawing.Size(100, 20)
        Me.txtCajaApertura.TabIndex = 4324304
        Me.txtCajaApertura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBCierre
        '
        Me.GBCierre.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GBCierre.Controls.Add(Me.PanelControl1)
        Me.GBCierre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBCierre.ForeColor = System.Drawing.SystemColors.Desktop
        Me.GBCierre.Location = New System.Drawing.Point(360, 228)
        Me.GBCierre.Name = "GBCierre"
        Me.GBCierre.Size = New System.Drawing.Size(219, 116)
        Me.GBCierre.TabIndex = 4324306
        Me.GBCierre.TabStop = False
        Me.GBCierre.Text = "¿Cuanto dinero dejamos en caja?"
        Me.GBCierre.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl1.Controls.Add(Me.LabelEx10)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx1)
        Me.PanelControl1.Controls.Add(Me.txtCierreSalida)
        Me.PanelControl1.Controls.Add(Me.LabelEx13)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx2)
        Me.PanelControl1.Controls.Add(Me.LabelEx14)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx3)
        Me.PanelControl1.Controls.Add(Me.LabelEx20)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx10)
        Me.PanelControl1.Controls.Add(Me.LabelEx21)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx11)
        Me.PanelControl1.Controls.Add(Me.LabelEx22)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx12)
        Me.PanelControl1.Controls.Add(Me.LabelEx23)
        Me.PanelControl1.Controls.Add(Me.KryptonPanel2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(3, 16)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(213, 97)
        Me.PanelControl1.TabIndex = 4324301
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(153, 56)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx10.TabIndex = 4324298
        Me.LabelEx10.Text = "€"
        '
        'TextBoxEx1
        '
        Me.TextBoxEx1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx1.CbBuscarEntidad = Nothing
        Me.TextBoxEx1.CbBuscarPosicion = 0
        Me.TextBoxEx1.CbDecimals = CType(2, Byte)
        Me.TextBoxEx1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx1.CbEsRequerido = False
        Me.TextBoxEx1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx1.CbUserValues = Nothing
        Me.TextBoxEx1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx1.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx1.Location = New System.Drawing.Point(261, 532)
        Me.TextBoxEx1.Name = "TextBoxEx1"
        Me.TextBoxEx1.ReadOnly = True
        Me.TextBoxEx1.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx1.TabIndex = 4324306
        Me.TextBoxEx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtCierreSalida.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtCierreSalida.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtCierreSalida.CbUserValues = Nothing
        Me.txtCierreSalida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCierreSalida.ForeColor = System.Drawing.Color.Black
        Me.txtCierreSalida.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCierreSalida.Location = New System.Drawing.Point(51, 50)
        Me.txtCierreSalida.Name = "txtCierreSalida"
        Me.txtCierreSalida.Size = New System.Drawing.Size(100, 20)
        Me.txtCierreSalida.TabIndex = 4324291
        Me.txtCierreSalida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(197, 538)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx13.TabIndex = 4324305
        Me.LabelEx13.Text = "VALE DEV."
        '
        'TextBoxEx2
        '
        Me.TextBoxEx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx2.CbBuscarEntidad = Nothing
        Me.TextBoxEx2.CbBuscarPosicion = 0
        Me.TextBoxEx2.CbDecimals = CType(2, Byte)
        Me.TextBoxEx2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx2.CbEsRequerido = False
        Me.TextBoxEx2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx2.CbUserValues = Nothing
        Me.TextBoxEx2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx2.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx2.Location = New System.Drawing.Point(261, 500)
        Me.TextBoxEx2.Name = "TextBoxEx2"
        Me.TextBoxEx2.ReadOnly = True
        Me.TextBoxEx2.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx2.TabIndex = 4324304
        Me.TextBoxEx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(197, 506)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx14.TabIndex = 4324303
        Me.LabelEx14.Text = "VALE"
        '
        'TextBoxEx3
        '
        Me.TextBoxEx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx3.CbBuscarEntidad = Nothing
        Me.TextBoxEx3.CbBuscarPosicion = 0
        Me.TextBoxEx3.CbDecimals = CType(2, Byte)
        Me.TextBoxEx3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx3.CbEsRequerido = False
        Me.TextBoxEx3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx3.CbUserValues = Nothing
        Me.TextBoxEx3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx3.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx3.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx3.Location = New System.Drawing.Point(72, 532)
        Me.TextBoxEx3.Name = "TextBoxEx3"
        Me.TextBoxEx3.ReadOnly = True
        Me.TextBoxEx3.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx3.TabIndex = 4324302
        Me.TextBoxEx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(10, 538)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx20.TabIndex = 4324301
        Me.LabelEx20.Text = "TARJETA"
        '
        'TextBoxEx10
        '
        Me.TextBoxEx10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx10.CbBuscarEntidad = Nothing
        Me.TextBoxEx10.CbBuscarPosicion = 0
        Me.TextBoxEx10.CbDecimals = CType(2, Byte)
        Me.TextBoxEx10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx10.CbEsRequerido = False
        Me.TextBoxEx10.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx10.CbUserValues = Nothing
        Me.TextBoxEx10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx10.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx10.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx10.Location = New System.Drawing.Point(72, 500)
        Me.TextBoxEx10.Name = "TextBoxEx10"
        Me.TextBoxEx10.ReadOnly = True
        Me.TextBoxEx10.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx10.TabIndex = 4324300
        Me.TextBoxEx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(10, 506)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx21.TabIndex = 4324299
        Me.LabelEx21.Text = "EFECTIVO"
        '
        'TextBoxEx11
        '
        Me.TextBoxEx11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx11.CbBuscarEntidad = Nothing
        Me.TextBoxEx11.CbBuscarPosicion = 0
        Me.TextBoxEx11.CbDecimals = CType(2, Byte)
        Me.TextBoxEx11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx11.CbEsRequerido = False
        Me.TextBoxEx11.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx11.CbUserValues = Nothing
        Me.TextBoxEx11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx11.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx11.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx11.Location = New System.Drawing.Point(458, 532)
        Me.TextBoxEx11.Name = "TextBoxEx11"
        Me.TextBoxEx11.ReadOnly = True
        Me.TextBoxEx11.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx11.TabIndex = 4324298
        Me.TextBoxEx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(403, 538)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx22.TabIndex = 4324297
        Me.LabelEx22.Text = "CAMBIO"
        '
        'TextBoxEx12
        '
        Me.TextBoxEx12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx12.CbBuscarEntidad = Nothing
        Me.TextBoxEx12.CbBuscarPosicion = 0
        Me.TextBoxEx12.CbDecimals = CType(2, Byte)
        Me.TextBoxEx12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx12.CbEsRequerido = False
        Me.TextBoxEx12.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx12.CbUserValues = Nothing
        Me.TextBoxEx12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx12.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx12.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx12.Location = New System.Drawing.Point(458, 500)
        Me.TextBoxEx12.Name = "TextBoxEx12"
        Me.TextBoxEx12.ReadOnly = True
        Me.TextBoxEx12.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx12.TabIndex = 4324296
        Me.TextBoxEx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(412, 506)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx23.TabIndex = 4324295
        Me.LabelEx23.Text = "TOTAL"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.btnCancelar)
        Me.KryptonPanel2.Controls.Add(Me.btnContinuar)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(207, 25)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanel2.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanel2.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanel2.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanel2.TabIndex = 4324283
        '
        'btnCancelar
        '
        Me.btnCancelar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnCancelar.Location = New System.Drawing.Point(97, 2)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnCancelar.Size = New System.Drawing.Size(78, 21)
        Me.btnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCancelar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCancelar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCancelar.StateCommon.Back.Image = CType(resources.GetObject("btnCancelar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnCancelar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCancelar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnCancelar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCancelar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCancelar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCancelar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCancelar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCancelar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCancelar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.btnCancelar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCancelar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnCancelar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCancelar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCancelar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCancelar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCancelar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCancelar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Tag = "CANCELAR"
        Me.btnCancelar.Values.Text = "CANCELAR"
        '
        'btnContinuar
        '
        Me.btnContinuar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnContinuar.Location = New System.Drawing.Point(7, 2)
        Me.btnContinuar.Margin = New System.Windows.Forms.Padding(1)
        Me.btnContinuar.Name = "btnContinuar"
        Me.btnContinuar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnContinuar.Size = New System.Drawing.Size(87, 21)
        Me.btnContinuar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnContinuar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnContinuar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnContinuar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnContinuar.StateCommon.Back.Image = CType(resources.GetObject("btnContinuar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnContinuar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnContinuar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnContinuar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinuar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnContinuar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnContinuar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnContinuar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnContinuar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnContinuar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnContinuar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnContinuar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.btnContinuar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnContinuar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnContinuar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnContinuar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnContinuar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnContinuar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnContinuar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnContinuar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnContinuar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.btnContinuar.TabIndex = 5
        Me.btnContinuar.Tag = "Cerrar"
        Me.btnContinuar.Values.Text = "CONTINUAR"
        '
        'personal
        '
        Me.personal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal.CbBuscarEntidad = Nothing
        Me.personal.CbBuscarPosicion = 0
        Me.personal.CbDecimals = CType(2, Byte)
        Me.personal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal.CbEsRequerido = False
        Me.personal.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.personal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal.CbUserValues = Nothing
        Me.personal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal.ForeColor = System.Drawing.Color.Red
        Me.personal.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal.Location = New System.Drawing.Point(12, 83)
        Me.personal.Name = "personal"
        Me.personal.ReadOnly = True
        Me.personal.Size = New System.Drawing.Size(210, 20)
        Me.personal.TabIndex = 4324307
        Me.personal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(15, 67)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx11.TabIndex = 4324308
        Me.LabelEx11.Text = "Vendedor"
        '
        'idPersonal
        '
        Me.idPersonal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idPersonal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idPersonal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idPersonal.CbBuscarEntidad = Nothing
        Me.idPersonal.CbBuscarPosicion = 0
        Me.idPersonal.CbDecimals = CType(2, Byte)
        Me.idPersonal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idPersonal.CbEsRequerido = False
        Me.idPersonal.CbFormat = CLPTextBox.tbFormats.WholeNumber
        Me.idPersonal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.idPersonal.CbUserValues = Nothing
        Me.idPersonal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idPersonal.ForeColor = System.Drawing.Color.Red
        Me.idPersonal.ForeColorDisabled = System.Drawing.Color.Red
        Me.idPersonal.Location = New System.Drawing.Point(12, 83)
        Me.idPersonal.Name = "idPersonal"
        Me.idPersonal.ReadOnly = True
        Me.idPersonal.Size = New System.Drawing.Size(49, 20)
        Me.idPersonal.TabIndex = 4324309
        Me.idPersonal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl3.Controls.Add(Me.LabelEx11)
        Me.PanelControl3.Controls.Add(Me.GroupBox3)
        Me.PanelControl3.Controls.Add(Me.GroupBox2)
        Me.PanelControl3.Controls.Add(Me.GroupBox1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1017, 693)
        Me.PanelControl3.TabIndex = 4324311
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtVDevolucion)
        Me.GroupBox1.Controls.Add(Me.LabelEx6)
        Me.GroupBox1.Controls.Add(Me.txtVale)
        Me.GroupBox1.Controls.Add(Me.LabelEx5)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(554, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(130, 136)
        Me.GroupBox1.TabIndex = 4324306
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Vales"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtCajaApertura)
        Me.GroupBox2.Controls.Add(Me.LabelEx7)
        Me.GroupBox2.Controls.Add(Me.LabelEx9)
        Me.GroupBox2.Controls.Add(Me.LabelEx8)
        Me.GroupBox2.Controls.Add(Me.txtTotal)
        Me.GroupBox2.Controls.Add(Me.txtTotalVentas)
        Me.GroupBox2.Location = New System.Drawing.Point(230, 107)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 51)
        Me.GroupBox2.TabIndex = 4324307
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtEfectivo)
        Me.GroupBox3.Controls.Add(Me.LabelEx3)
        Me.GroupBox3.Controls.Add(Me.LabelEx1)
        Me.GroupBox3.Controls.Add(Me.txtTarjeta)
        Me.GroupBox3.Controls.Add(Me.txtCheque)
        Me.GroupBox3.Controls.Add(Me.LabelEx2)
        Me.GroupBox3.Controls.Add(Me.txtCredito)
        Me.GroupBox3.Controls.Add(Me.LabelEx4)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(230, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(324, 91)
        Me.GroupBox3.TabIndex = 4324308
        Me.GroupBox3.TabStop = False
        '
        'DiarioCajaTPV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1017, 693)
        Me.ControlBox = False
        Me.Controls.Add(Me.personal)
        Me.Controls.Add(Me.GBCierre)
        Me.Controls.Add(Me.FeFin)
        Me.Controls.Add(Me.FeIni)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.idPersonal)
        Me.Controls.Add(Me.PanelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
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
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnContinuar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
