Partial Class AccMejora_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccMejora_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarPersonalImplicado = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarPersonalResponsable = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEnviarCopias = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarNoConformidad = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.text_3 = New CLPCheckBox.CheckBoxEx
        Me.text_4 = New CLPCheckBox.CheckBoxEx
        Me.text_5 = New CLPComboBox.ComboBoxEx
        Me.text_6 = New CLPCheckBox.CheckBoxEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.TDBGDistribucionCopias = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.lbldistribuicioncopias = New CLPLabel.LabelEx
        Me.persimplicado_1 = New CLPTextBox.TextBoxEx
        Me.txtaccanexo_6 = New CLPTextBox.TextBoxEx
        Me.persresponsable_1 = New CLPTextBox.TextBoxEx
        Me.txtaccanexo_5 = New CLPTextBox.TextBoxEx
        Me.cmbaccanexo_3 = New CLPComboBox.ComboBoxEx
        Me.cmbaccanexo_4 = New CLPComboBox.ComboBoxEx
        Me.cmbaccanexo_2 = New CLPComboBox.ComboBoxEx
        Me.txtaccanexo_1 = New CLPTextBox.TextBoxEx
        Me.txtaccanexo_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.personal_1 = New CLPTextBox.TextBoxEx
        Me.personal_3 = New CLPTextBox.TextBoxEx
        Me.personal_2 = New CLPTextBox.TextBoxEx
        Me.chkaccplanaccionseguimiento_6 = New CLPCheckBox.CheckBoxEx
        Me.txtaccplanaccionseguimiento_4 = New CLPTextBox.TextBoxEx
        Me.txtaccplanaccionseguimiento_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtaccplanaccionseguimiento_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtaccplanaccionseguimiento_5 = New CLPTextBox.TextBoxEx
        Me.txtaccplanaccionseguimiento_1 = New CLPTextBox.TextBoxEx
        Me.txtaccplanaccionseguimiento_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.text_8 = New CLPTextBox.TextBoxEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.text_12 = New CLPTextBox.TextBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonalImplicado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonalResponsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEnviarCopias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarNoConformidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.TDBGDistribucionCopias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.SplitterDistance = 30
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_12)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarNoConformidad)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx10)
        Me.SplitContainer2.Size = New System.Drawing.Size(972, 738)
        Me.SplitContainer2.SplitterDistance = 200
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 534)
        Me.SplitContainer3.SplitterDistance = 220
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 220)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 220)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Size = New System.Drawing.Size(972, 310)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(895, 274)
        Me.btnCancelar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnCancelar.StateNormal.Border.Rounding = 4
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(821, 274)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(736, 274)
        Me.btnNuevaRela.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNuevaRela.StateNormal.Border.Rounding = 4
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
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
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnImprimirCuadricula
        '
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnAvisos
        '
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAvisos.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAvisos.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAvisos.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAvisos.Values.Text = "Avisos"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.FetchRowStyles = False
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 220)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'BtnBuscarPersonalImplicado
        '
        Me.BtnBuscarPersonalImplicado.Location = New System.Drawing.Point(56, 173)
        Me.BtnBuscarPersonalImplicado.Name = "BtnBuscarPersonalImplicado"
        Me.BtnBuscarPersonalImplicado.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonalImplicado.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalImplicado.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarPersonalImplicado.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalImplicado.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonalImplicado.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalImplicado.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalImplicado.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalImplicado.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalImplicado.TabIndex = 10170
        Me.BtnBuscarPersonalImplicado.Tag = "Persimplicado"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonalImplicado, "Buscar Personal Implicado")
        '
        'BtnBuscarPersonalResponsable
        '
        Me.BtnBuscarPersonalResponsable.Location = New System.Drawing.Point(56, 131)
        Me.BtnBuscarPersonalResponsable.Name = "BtnBuscarPersonalResponsable"
        Me.BtnBuscarPersonalResponsable.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonalResponsable.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalResponsable.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarPersonalResponsable.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalResponsable.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonalResponsable.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalResponsable.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonalResponsable.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalResponsable.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalResponsable.TabIndex = 10171
        Me.BtnBuscarPersonalResponsable.Tag = "Persresponsable"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonalResponsable, "Buscar Personal Responsable")
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(33, 63)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 10172
        Me.BtnBuscarPersonal.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal, "Buscar Personal")
        '
        'btnEnviarCopias
        '
        Me.btnEnviarCopias.Location = New System.Drawing.Point(392, 21)
        Me.btnEnviarCopias.Name = "btnEnviarCopias"
        Me.btnEnviarCopias.Size = New System.Drawing.Size(26, 21)
        Me.btnEnviarCopias.StateDisabled.Back.Image = CType(resources.GetObject("btnEnviarCopias.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnEnviarCopias.StateNormal.Back.Image = CType(resources.GetObject("btnEnviarCopias.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.btnEnviarCopias.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnEnviarCopias.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnEnviarCopias.StateNormal.Border.Image = CType(resources.GetObject("btnEnviarCopias.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnEnviarCopias.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnEnviarCopias.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StatePressed.Back.Image = CType(resources.GetObject("btnEnviarCopias.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnEnviarCopias.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnEnviarCopias.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnEnviarCopias.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateTracking.Back.Image = CType(resources.GetObject("btnEnviarCopias.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnEnviarCopias.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnEnviarCopias.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnEnviarCopias.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnEnviarCopias.TabIndex = 1212129
        Me.btnEnviarCopias.Tag = "persimplicado"
        Me.ToolTip1.SetToolTip(Me.btnEnviarCopias, "Buscar Personal Implicado")
        Me.btnEnviarCopias.Visible = False
        '
        'BtnBuscarNoConformidad
        '
        Me.BtnBuscarNoConformidad.Location = New System.Drawing.Point(3, 98)
        Me.BtnBuscarNoConformidad.Name = "BtnBuscarNoConformidad"
        Me.BtnBuscarNoConformidad.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarNoConformidad.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarNoConformidad.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarNoConformidad.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarNoConformidad.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarNoConformidad.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarNoConformidad.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarNoConformidad.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarNoConformidad.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarNoConformidad.TabIndex = 1212132
        Me.BtnBuscarNoConformidad.Tag = "NoConformidad"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarNoConformidad, "Buscar No Conformidad")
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
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = ","c
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(822, 3)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(24, 20)
        Me.text_0.TabIndex = 50
        Me.text_0.Tag = "0"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(141, 83)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(124, 13)
        Me.LabelEx1.TabIndex = 52
        Me.LabelEx1.Text = "Cierre Acción Mejora"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(12, 118)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx2.TabIndex = 53
        Me.LabelEx2.Text = "Solución"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(29, 83)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(111, 13)
        Me.LabelEx4.TabIndex = 54
        Me.LabelEx4.Text = "Nº No conformidad"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(4, 26)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx5.TabIndex = 55
        Me.LabelEx5.Text = "Descripción"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(196, 6)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx6.TabIndex = 56
        Me.LabelEx6.Text = "Procedencia : "
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(685, 184)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx7.TabIndex = 57
        Me.LabelEx7.Text = "Fecha Apertura : "
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(728, 5)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx8.TabIndex = 58
        Me.LabelEx8.Text = "Acción Mejora :"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = ","c
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_1.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(821, 3)
        Me.text_1.MaxLength = 4
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(51, 20)
        Me.text_1.TabIndex = 3
        Me.text_1.Tag = "1"
        Me.text_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Checked = False
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.text_2.Location = New System.Drawing.Point(785, 180)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(94, 20)
        Me.text_2.TabIndex = 9
        Me.text_2.Tag = "2"
        '
        'text_3
        '
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.Location = New System.Drawing.Point(10, 2)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(84, 23)
        Me.text_3.TabIndex = 0
        Me.text_3.Tag = "3"
        Me.text_3.Text = "Correctiva"
        Me.text_3.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'text_4
        '
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.Location = New System.Drawing.Point(106, 2)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(82, 23)
        Me.text_4.TabIndex = 1
        Me.text_4.Tag = "4"
        Me.text_4.Text = "Preventiva"
        Me.text_4.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'text_5
        '
        Me.text_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.CbBuscarEntidad = "tipaccmejora"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.text_5.ContextMenuStrip = Me.CMCombo
        Me.text_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.FormattingEnabled = True
        Me.text_5.Location = New System.Drawing.Point(280, 3)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(240, 21)
        Me.text_5.TabIndex = 2
        Me.text_5.Tag = "5"
        '
        'text_6
        '
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.Location = New System.Drawing.Point(822, 151)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(57, 23)
        Me.text_6.TabIndex = 10
        Me.text_6.Tag = "6"
        Me.text_6.Text = "Eficaz"
        Me.text_6.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = Nothing
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = ","c
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_7.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(3, 43)
        Me.text_7.Multiline = True
        Me.text_7.Name = "text_7"
        Me.text_7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_7.Size = New System.Drawing.Size(335, 40)
        Me.text_7.TabIndex = 4
        Me.text_7.Tag = "7"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx16)
        Me.UiTabPage1.Controls.Add(Me.TDBGDistribucionCopias)
        Me.UiTabPage1.Controls.Add(Me.btnEnviarCopias)
        Me.UiTabPage1.Controls.Add(Me.lbldistribuicioncopias)
        Me.UiTabPage1.Controls.Add(Me.persimplicado_1)
        Me.UiTabPage1.Controls.Add(Me.txtaccanexo_6)
        Me.UiTabPage1.Controls.Add(Me.persresponsable_1)
        Me.UiTabPage1.Controls.Add(Me.txtaccanexo_5)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPersonalResponsable)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPersonalImplicado)
        Me.UiTabPage1.Controls.Add(Me.cmbaccanexo_3)
        Me.UiTabPage1.Controls.Add(Me.cmbaccanexo_4)
        Me.UiTabPage1.Controls.Add(Me.cmbaccanexo_2)
        Me.UiTabPage1.Controls.Add(Me.txtaccanexo_1)
        Me.UiTabPage1.Controls.Add(Me.txtaccanexo_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx15)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx13)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Key = "accanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 287)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "150"
        Me.UiTabPage1.Text = "Anexo"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(50, 99)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx20.TabIndex = 69
        Me.LabelEx20.Text = "Personal"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(11, 8)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx16.TabIndex = 72
        Me.LabelEx16.Text = "Firma"
        '
        'TDBGDistribucionCopias
        '
        Me.TDBGDistribucionCopias.AllowUpdate = False
        Me.TDBGDistribucionCopias.AllowUpdateOnBlur = False
        Me.TDBGDistribucionCopias.CaptionHeight = 17
        Me.TDBGDistribucionCopias.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGDistribucionCopias.CellTipsDelay = 5
        Me.TDBGDistribucionCopias.ColumnFooters = True
        Me.TDBGDistribucionCopias.ExtendRightColumn = True
        Me.TDBGDistribucionCopias.FilterBar = True
        Me.TDBGDistribucionCopias.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGDistribucionCopias.Images.Add(CType(resources.GetObject("TDBGDistribucionCopias.Images"), System.Drawing.Image))
        Me.TDBGDistribucionCopias.LinesPerRow = 1
        Me.TDBGDistribucionCopias.Location = New System.Drawing.Point(424, 30)
        Me.TDBGDistribucionCopias.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRowRaiseCell
        Me.TDBGDistribucionCopias.Name = "TDBGDistribucionCopias"
        Me.TDBGDistribucionCopias.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGDistribucionCopias.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGDistribucionCopias.PreviewInfo.ZoomFactor = 75
        Me.TDBGDistribucionCopias.PrintInfo.PageSettings = CType(resources.GetObject("TDBGDistribucionCopias.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGDistribucionCopias.RowHeight = 19
        Me.TDBGDistribucionCopias.Size = New System.Drawing.Size(459, 159)
        Me.TDBGDistribucionCopias.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.ColumnNavigation
        Me.TDBGDistribucionCopias.TabIndex = 1212130
        Me.TDBGDistribucionCopias.Text = "C1TrueDBGrid1"
        Me.TDBGDistribucionCopias.Visible = False
        Me.TDBGDistribucionCopias.PropBag = resources.GetString("TDBGDistribucionCopias.PropBag")
        '
        'lbldistribuicioncopias
        '
        Me.lbldistribuicioncopias.AutoSize = True
        Me.lbldistribuicioncopias.BackColor = System.Drawing.Color.Transparent
        Me.lbldistribuicioncopias.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldistribuicioncopias.Location = New System.Drawing.Point(424, 8)
        Me.lbldistribuicioncopias.Name = "lbldistribuicioncopias"
        Me.lbldistribuicioncopias.Size = New System.Drawing.Size(188, 13)
        Me.lbldistribuicioncopias.TabIndex = 1212128
        Me.lbldistribuicioncopias.Text = "Distribuición Personal Implicado"
        Me.lbldistribuicioncopias.Visible = False
        '
        'persimplicado_1
        '
        Me.persimplicado_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.persimplicado_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.persimplicado_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.persimplicado_1.CbBuscarEntidad = "Persimplicado"
        Me.persimplicado_1.CbBuscarPosicion = 1
        Me.persimplicado_1.CbDecimals = CType(2, Byte)
        Me.persimplicado_1.CbDecSeparator = ","c
        Me.persimplicado_1.CbEsRequerido = False
        Me.persimplicado_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.persimplicado_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.persimplicado_1.CbUserValues = Nothing
        Me.persimplicado_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.persimplicado_1.ForeColor = System.Drawing.Color.Red
        Me.persimplicado_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.persimplicado_1.Location = New System.Drawing.Point(85, 174)
        Me.persimplicado_1.Name = "persimplicado_1"
        Me.persimplicado_1.ReadOnly = True
        Me.persimplicado_1.Size = New System.Drawing.Size(302, 20)
        Me.persimplicado_1.TabIndex = 10175
        Me.persimplicado_1.Tag = "8"
        '
        'txtaccanexo_6
        '
        Me.txtaccanexo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccanexo_6.CbBuscarEntidad = "Persimplicado"
        Me.txtaccanexo_6.CbBuscarPosicion = 0
        Me.txtaccanexo_6.CbDecimals = CType(2, Byte)
        Me.txtaccanexo_6.CbDecSeparator = ","c
        Me.txtaccanexo_6.CbEsRequerido = False
        Me.txtaccanexo_6.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccanexo_6.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccanexo_6.CbUserValues = Nothing
        Me.txtaccanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccanexo_6.ForeColor = System.Drawing.Color.Red
        Me.txtaccanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccanexo_6.Location = New System.Drawing.Point(120, 174)
        Me.txtaccanexo_6.Name = "txtaccanexo_6"
        Me.txtaccanexo_6.ReadOnly = True
        Me.txtaccanexo_6.Size = New System.Drawing.Size(33, 20)
        Me.txtaccanexo_6.TabIndex = 10174
        Me.txtaccanexo_6.Tag = "6"
        '
        'persresponsable_1
        '
        Me.persresponsable_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.persresponsable_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.persresponsable_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.persresponsable_1.CbBuscarEntidad = "Persresponsable"
        Me.persresponsable_1.CbBuscarPosicion = 1
        Me.persresponsable_1.CbDecimals = CType(2, Byte)
        Me.persresponsable_1.CbDecSeparator = ","c
        Me.persresponsable_1.CbEsRequerido = False
        Me.persresponsable_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.persresponsable_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.persresponsable_1.CbUserValues = Nothing
        Me.persresponsable_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.persresponsable_1.ForeColor = System.Drawing.Color.Red
        Me.persresponsable_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.persresponsable_1.Location = New System.Drawing.Point(86, 132)
        Me.persresponsable_1.Name = "persresponsable_1"
        Me.persresponsable_1.ReadOnly = True
        Me.persresponsable_1.Size = New System.Drawing.Size(302, 20)
        Me.persresponsable_1.TabIndex = 10173
        Me.persresponsable_1.Tag = "7"
        '
        'txtaccanexo_5
        '
        Me.txtaccanexo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccanexo_5.CbBuscarEntidad = "Persresponsable"
        Me.txtaccanexo_5.CbBuscarPosicion = 0
        Me.txtaccanexo_5.CbDecimals = CType(2, Byte)
        Me.txtaccanexo_5.CbDecSeparator = ","c
        Me.txtaccanexo_5.CbEsRequerido = False
        Me.txtaccanexo_5.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccanexo_5.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccanexo_5.CbUserValues = Nothing
        Me.txtaccanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccanexo_5.ForeColor = System.Drawing.Color.Red
        Me.txtaccanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccanexo_5.Location = New System.Drawing.Point(122, 132)
        Me.txtaccanexo_5.Name = "txtaccanexo_5"
        Me.txtaccanexo_5.ReadOnly = True
        Me.txtaccanexo_5.Size = New System.Drawing.Size(33, 20)
        Me.txtaccanexo_5.TabIndex = 10172
        Me.txtaccanexo_5.Tag = "5"
        '
        'cmbaccanexo_3
        '
        Me.cmbaccanexo_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbaccanexo_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbaccanexo_3.BackColor = System.Drawing.Color.White
        Me.cmbaccanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbaccanexo_3.CbBuscarEntidad = "tipfirmaccaprobada"
        Me.cmbaccanexo_3.CbBuscarPosicion = 0
        Me.cmbaccanexo_3.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbaccanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbaccanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbaccanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbaccanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbaccanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbaccanexo_3.FormattingEnabled = True
        Me.cmbaccanexo_3.Location = New System.Drawing.Point(132, 46)
        Me.cmbaccanexo_3.Name = "cmbaccanexo_3"
        Me.cmbaccanexo_3.Size = New System.Drawing.Size(214, 21)
        Me.cmbaccanexo_3.TabIndex = 1
        Me.cmbaccanexo_3.Tag = "3"
        '
        'cmbaccanexo_4
        '
        Me.cmbaccanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbaccanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbaccanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbaccanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbaccanexo_4.CbBuscarEntidad = "tipfirmacccerrada"
        Me.cmbaccanexo_4.CbBuscarPosicion = 0
        Me.cmbaccanexo_4.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbaccanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbaccanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbaccanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbaccanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbaccanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbaccanexo_4.FormattingEnabled = True
        Me.cmbaccanexo_4.Location = New System.Drawing.Point(132, 69)
        Me.cmbaccanexo_4.Name = "cmbaccanexo_4"
        Me.cmbaccanexo_4.Size = New System.Drawing.Size(214, 21)
        Me.cmbaccanexo_4.TabIndex = 2
        Me.cmbaccanexo_4.Tag = "4"
        '
        'cmbaccanexo_2
        '
        Me.cmbaccanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbaccanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbaccanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbaccanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbaccanexo_2.CbBuscarEntidad = "tipfirmaccrevisada"
        Me.cmbaccanexo_2.CbBuscarPosicion = 0
        Me.cmbaccanexo_2.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbaccanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbaccanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbaccanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbaccanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbaccanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbaccanexo_2.FormattingEnabled = True
        Me.cmbaccanexo_2.Location = New System.Drawing.Point(132, 23)
        Me.cmbaccanexo_2.Name = "cmbaccanexo_2"
        Me.cmbaccanexo_2.Size = New System.Drawing.Size(214, 21)
        Me.cmbaccanexo_2.TabIndex = 0
        Me.cmbaccanexo_2.Tag = "2"
        '
        'txtaccanexo_1
        '
        Me.txtaccanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccanexo_1.CbBuscarEntidad = Nothing
        Me.txtaccanexo_1.CbBuscarPosicion = 0
        Me.txtaccanexo_1.CbDecimals = CType(2, Byte)
        Me.txtaccanexo_1.CbDecSeparator = ","c
        Me.txtaccanexo_1.CbEsRequerido = False
        Me.txtaccanexo_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccanexo_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccanexo_1.CbUserValues = Nothing
        Me.txtaccanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtaccanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccanexo_1.Location = New System.Drawing.Point(199, 24)
        Me.txtaccanexo_1.Name = "txtaccanexo_1"
        Me.txtaccanexo_1.ReadOnly = True
        Me.txtaccanexo_1.Size = New System.Drawing.Size(23, 20)
        Me.txtaccanexo_1.TabIndex = 74
        Me.txtaccanexo_1.Tag = "1"
        '
        'txtaccanexo_0
        '
        Me.txtaccanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccanexo_0.CbBuscarEntidad = Nothing
        Me.txtaccanexo_0.CbBuscarPosicion = 0
        Me.txtaccanexo_0.CbDecimals = CType(2, Byte)
        Me.txtaccanexo_0.CbDecSeparator = ","c
        Me.txtaccanexo_0.CbEsRequerido = False
        Me.txtaccanexo_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccanexo_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccanexo_0.CbUserValues = Nothing
        Me.txtaccanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtaccanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccanexo_0.Location = New System.Drawing.Point(132, 24)
        Me.txtaccanexo_0.Name = "txtaccanexo_0"
        Me.txtaccanexo_0.ReadOnly = True
        Me.txtaccanexo_0.Size = New System.Drawing.Size(23, 20)
        Me.txtaccanexo_0.TabIndex = 73
        Me.txtaccanexo_0.Tag = "0"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(28, 28)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(99, 13)
        Me.LabelEx15.TabIndex = 72
        Me.LabelEx15.Text = "Acción Revisada"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(25, 50)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx14.TabIndex = 71
        Me.LabelEx14.Text = "Acción Aprobada"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(35, 73)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx13.TabIndex = 70
        Me.LabelEx13.Text = "Acción Cerrada"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(82, 116)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx12.TabIndex = 69
        Me.LabelEx12.Text = "Responsable "
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(82, 158)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx11.TabIndex = 68
        Me.LabelEx11.Text = "Implicado"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 287)
        Me.ShapeContainer1.TabIndex = 1212131
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(47, 106)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(344, 91)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(7, 13)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(343, 82)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(419, 15)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(467, 180)
        Me.RectangleShape1.Visible = False
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.personal_1)
        Me.UiTabPage2.Controls.Add(Me.personal_3)
        Me.UiTabPage2.Controls.Add(Me.personal_2)
        Me.UiTabPage2.Controls.Add(Me.chkaccplanaccionseguimiento_6)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage2.Controls.Add(Me.txtaccplanaccionseguimiento_4)
        Me.UiTabPage2.Controls.Add(Me.txtaccplanaccionseguimiento_3)
        Me.UiTabPage2.Controls.Add(Me.txtaccplanaccionseguimiento_2)
        Me.UiTabPage2.Controls.Add(Me.txtaccplanaccionseguimiento_5)
        Me.UiTabPage2.Controls.Add(Me.txtaccplanaccionseguimiento_1)
        Me.UiTabPage2.Controls.Add(Me.txtaccplanaccionseguimiento_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx21)
        Me.UiTabPage2.Controls.Add(Me.LabelEx19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx18)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.LabelEx9)
        Me.UiTabPage2.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage2.Key = "accplanaccionseguimiento"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 287)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "180"
        Me.UiTabPage2.Text = "Plan y Seguimiento"
        '
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "Personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = ","c
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.personal_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(62, 63)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(642, 20)
        Me.personal_1.TabIndex = 10173
        Me.personal_1.Tag = "7"
        '
        'personal_3
        '
        Me.personal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_3.CbBuscarEntidad = "Personal"
        Me.personal_3.CbBuscarPosicion = 3
        Me.personal_3.CbDecimals = CType(2, Byte)
        Me.personal_3.CbDecSeparator = ","c
        Me.personal_3.CbEsRequerido = False
        Me.personal_3.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.personal_3.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.personal_3.CbUserValues = Nothing
        Me.personal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_3.ForeColor = System.Drawing.Color.Red
        Me.personal_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_3.Location = New System.Drawing.Point(366, 63)
        Me.personal_3.Name = "personal_3"
        Me.personal_3.ReadOnly = True
        Me.personal_3.Size = New System.Drawing.Size(100, 20)
        Me.personal_3.TabIndex = 10175
        Me.personal_3.Tag = "9"
        '
        'personal_2
        '
        Me.personal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_2.CbBuscarEntidad = "Personal"
        Me.personal_2.CbBuscarPosicion = 2
        Me.personal_2.CbDecimals = CType(2, Byte)
        Me.personal_2.CbDecSeparator = ","c
        Me.personal_2.CbEsRequerido = False
        Me.personal_2.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.personal_2.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.personal_2.CbUserValues = Nothing
        Me.personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_2.ForeColor = System.Drawing.Color.Red
        Me.personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_2.Location = New System.Drawing.Point(212, 63)
        Me.personal_2.Name = "personal_2"
        Me.personal_2.ReadOnly = True
        Me.personal_2.Size = New System.Drawing.Size(100, 20)
        Me.personal_2.TabIndex = 10174
        Me.personal_2.Tag = "8"
        '
        'chkaccplanaccionseguimiento_6
        '
        Me.chkaccplanaccionseguimiento_6.BackColor = System.Drawing.Color.Transparent
        Me.chkaccplanaccionseguimiento_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkaccplanaccionseguimiento_6.Location = New System.Drawing.Point(600, 12)
        Me.chkaccplanaccionseguimiento_6.Name = "chkaccplanaccionseguimiento_6"
        Me.chkaccplanaccionseguimiento_6.Size = New System.Drawing.Size(104, 23)
        Me.chkaccplanaccionseguimiento_6.TabIndex = 2
        Me.chkaccplanaccionseguimiento_6.Tag = "6"
        Me.chkaccplanaccionseguimiento_6.Text = "Visto Bueno"
        Me.chkaccplanaccionseguimiento_6.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'txtaccplanaccionseguimiento_4
        '
        Me.txtaccplanaccionseguimiento_4.BackColor = System.Drawing.Color.White
        Me.txtaccplanaccionseguimiento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccplanaccionseguimiento_4.CbBuscarEntidad = Nothing
        Me.txtaccplanaccionseguimiento_4.CbBuscarPosicion = 0
        Me.txtaccplanaccionseguimiento_4.CbDecimals = CType(2, Byte)
        Me.txtaccplanaccionseguimiento_4.CbDecSeparator = ","c
        Me.txtaccplanaccionseguimiento_4.CbEsRequerido = False
        Me.txtaccplanaccionseguimiento_4.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccplanaccionseguimiento_4.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtaccplanaccionseguimiento_4.CbUserValues = Nothing
        Me.txtaccplanaccionseguimiento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccplanaccionseguimiento_4.ForeColor = System.Drawing.Color.Black
        Me.txtaccplanaccionseguimiento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_4.Location = New System.Drawing.Point(62, 104)
        Me.txtaccplanaccionseguimiento_4.Multiline = True
        Me.txtaccplanaccionseguimiento_4.Name = "txtaccplanaccionseguimiento_4"
        Me.txtaccplanaccionseguimiento_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtaccplanaccionseguimiento_4.Size = New System.Drawing.Size(642, 76)
        Me.txtaccplanaccionseguimiento_4.TabIndex = 3
        Me.txtaccplanaccionseguimiento_4.Tag = "4"
        '
        'txtaccplanaccionseguimiento_3
        '
        Me.txtaccplanaccionseguimiento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_3.Checked = False
        Me.txtaccplanaccionseguimiento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccplanaccionseguimiento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.txtaccplanaccionseguimiento_3.Location = New System.Drawing.Point(230, 18)
        Me.txtaccplanaccionseguimiento_3.Name = "txtaccplanaccionseguimiento_3"
        Me.txtaccplanaccionseguimiento_3.ShowCheckBox = True
        Me.txtaccplanaccionseguimiento_3.Size = New System.Drawing.Size(107, 20)
        Me.txtaccplanaccionseguimiento_3.TabIndex = 1
        Me.txtaccplanaccionseguimiento_3.Tag = "3"
        '
        'txtaccplanaccionseguimiento_2
        '
        Me.txtaccplanaccionseguimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_2.Checked = False
        Me.txtaccplanaccionseguimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccplanaccionseguimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.txtaccplanaccionseguimiento_2.Location = New System.Drawing.Point(54, 18)
        Me.txtaccplanaccionseguimiento_2.Name = "txtaccplanaccionseguimiento_2"
        Me.txtaccplanaccionseguimiento_2.Size = New System.Drawing.Size(94, 20)
        Me.txtaccplanaccionseguimiento_2.TabIndex = 0
        Me.txtaccplanaccionseguimiento_2.Tag = "2"
        '
        'txtaccplanaccionseguimiento_5
        '
        Me.txtaccplanaccionseguimiento_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccplanaccionseguimiento_5.CbBuscarEntidad = "Personal"
        Me.txtaccplanaccionseguimiento_5.CbBuscarPosicion = 0
        Me.txtaccplanaccionseguimiento_5.CbDecimals = CType(2, Byte)
        Me.txtaccplanaccionseguimiento_5.CbDecSeparator = ","c
        Me.txtaccplanaccionseguimiento_5.CbEsRequerido = False
        Me.txtaccplanaccionseguimiento_5.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccplanaccionseguimiento_5.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccplanaccionseguimiento_5.CbUserValues = Nothing
        Me.txtaccplanaccionseguimiento_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccplanaccionseguimiento_5.ForeColor = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_5.Location = New System.Drawing.Point(134, 63)
        Me.txtaccplanaccionseguimiento_5.Name = "txtaccplanaccionseguimiento_5"
        Me.txtaccplanaccionseguimiento_5.ReadOnly = True
        Me.txtaccplanaccionseguimiento_5.Size = New System.Drawing.Size(17, 20)
        Me.txtaccplanaccionseguimiento_5.TabIndex = 81
        Me.txtaccplanaccionseguimiento_5.Tag = "5"
        '
        'txtaccplanaccionseguimiento_1
        '
        Me.txtaccplanaccionseguimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccplanaccionseguimiento_1.CbBuscarEntidad = Nothing
        Me.txtaccplanaccionseguimiento_1.CbBuscarPosicion = 0
        Me.txtaccplanaccionseguimiento_1.CbDecimals = CType(2, Byte)
        Me.txtaccplanaccionseguimiento_1.CbDecSeparator = ","c
        Me.txtaccplanaccionseguimiento_1.CbEsRequerido = False
        Me.txtaccplanaccionseguimiento_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccplanaccionseguimiento_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccplanaccionseguimiento_1.CbUserValues = Nothing
        Me.txtaccplanaccionseguimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccplanaccionseguimiento_1.ForeColor = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_1.Location = New System.Drawing.Point(366, 129)
        Me.txtaccplanaccionseguimiento_1.Name = "txtaccplanaccionseguimiento_1"
        Me.txtaccplanaccionseguimiento_1.ReadOnly = True
        Me.txtaccplanaccionseguimiento_1.Size = New System.Drawing.Size(17, 20)
        Me.txtaccplanaccionseguimiento_1.TabIndex = 80
        Me.txtaccplanaccionseguimiento_1.Tag = "1"
        '
        'txtaccplanaccionseguimiento_0
        '
        Me.txtaccplanaccionseguimiento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtaccplanaccionseguimiento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaccplanaccionseguimiento_0.CbBuscarEntidad = Nothing
        Me.txtaccplanaccionseguimiento_0.CbBuscarPosicion = 0
        Me.txtaccplanaccionseguimiento_0.CbDecimals = CType(2, Byte)
        Me.txtaccplanaccionseguimiento_0.CbDecSeparator = ","c
        Me.txtaccplanaccionseguimiento_0.CbEsRequerido = False
        Me.txtaccplanaccionseguimiento_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtaccplanaccionseguimiento_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtaccplanaccionseguimiento_0.CbUserValues = Nothing
        Me.txtaccplanaccionseguimiento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtaccplanaccionseguimiento_0.ForeColor = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtaccplanaccionseguimiento_0.Location = New System.Drawing.Point(343, 129)
        Me.txtaccplanaccionseguimiento_0.Name = "txtaccplanaccionseguimiento_0"
        Me.txtaccplanaccionseguimiento_0.ReadOnly = True
        Me.txtaccplanaccionseguimiento_0.Size = New System.Drawing.Size(325, 20)
        Me.txtaccplanaccionseguimiento_0.TabIndex = 79
        Me.txtaccplanaccionseguimiento_0.Tag = "0"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(11, 2)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx21.TabIndex = 78
        Me.LabelEx21.Text = "Fecha "
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(17, 22)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx19.TabIndex = 78
        Me.LabelEx19.Text = "Plan : "
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(154, 22)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx18.TabIndex = 77
        Me.LabelEx18.Text = "Realización : "
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(59, 48)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx17.TabIndex = 76
        Me.LabelEx17.Text = "Nombre Personal"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(62, 88)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx9.TabIndex = 73
        Me.LabelEx9.Text = "Descripción"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 287)
        Me.ShapeContainer2.TabIndex = 10176
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(9, 8)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(332, 34)
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "NoConformidad"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = ","c
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CType(4, CLPTextBox.tbFormats)
        Me.text_8.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(34, 99)
        Me.text_8.MaxLength = 4
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(98, 20)
        Me.text_8.TabIndex = 7
        Me.text_8.Tag = "8"
        Me.text_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.White
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = Nothing
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = ","c
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_9.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Black
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(10, 133)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(669, 20)
        Me.text_9.TabIndex = 8
        Me.text_9.Tag = "9"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = Nothing
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = ","c
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_10.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(143, 99)
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(536, 20)
        Me.text_10.TabIndex = 6
        Me.text_10.Tag = "10"
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.White
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = ","c
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_11.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Black
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(344, 42)
        Me.text_11.Multiline = True
        Me.text_11.Name = "text_11"
        Me.text_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_11.Size = New System.Drawing.Size(335, 40)
        Me.text_11.TabIndex = 5
        Me.text_11.Tag = "11"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(341, 26)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx3.TabIndex = 60
        Me.LabelEx3.Text = "Causas"
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = ","c
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_12.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(10, 163)
        Me.text_12.Multiline = True
        Me.text_12.Name = "text_12"
        Me.text_12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_12.Size = New System.Drawing.Size(669, 36)
        Me.text_12.TabIndex = 9
        Me.text_12.Tag = "12"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(12, 151)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(181, 13)
        Me.LabelEx10.TabIndex = 1212134
        Me.LabelEx10.Text = "Solución para Eliminar la Causa"
        '
        'AccMejora_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.BotonesNuevosFichaConTab
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "AccMejora_F_General"
        Me.Text = "AccMejora_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonalImplicado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonalResponsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEnviarCopias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarNoConformidad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.TDBGDistribucionCopias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
