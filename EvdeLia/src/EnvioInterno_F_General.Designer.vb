<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnvioInterno_F_General
    Inherits PREFormFicha.FormFicha

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnvioInterno_F_General))
        Me.txtPedInterno_1 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarPedInterno = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBPedInterno = New System.Windows.Forms.GroupBox
        Me.txtPedInterno_0 = New CLPTextBox.TextBoxEx
        Me.Btn_0 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtenviointernolinea_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txtenviointernolinea_8 = New CLPTextBox.TextBoxEx
        Me.btnBuscarAlmacen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chkenviointernolinea_7 = New CLPCheckBox.CheckBoxEx
        Me.txtenviointernolinea_5 = New CLPTextBox.TextBoxEx
        Me.txtenviointernolinea_4 = New CLPTextBox.TextBoxEx
        Me.txtenviointernolinea_3 = New CLPTextBox.TextBoxEx
        Me.txtenviointernolinea_2 = New CLPTextBox.TextBoxEx
        Me.txtenviointernolinea_1 = New CLPTextBox.TextBoxEx
        Me.txtenviointernolinea_0 = New CLPTextBox.TextBoxEx
        Me.Btn_1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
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
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPedInterno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBPedInterno.SuspendLayout()
        CType(Me.Btn_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.btnBuscarAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Btn_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GBPedInterno)
        Me.SplitContainer2.SplitterDistance = 80
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 653)
        Me.SplitContainer3.SplitterDistance = 470
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 470)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 470)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Size = New System.Drawing.Size(972, 179)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(892, 150)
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
        Me.btnAceptar.Location = New System.Drawing.Point(823, 150)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(741, 150)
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
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabHighProfile
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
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
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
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
        Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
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
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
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
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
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
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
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
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 470)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnAvisos
        '
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAvisos.Values.Text = "Avisos"
        '
        'txtPedInterno_1
        '
        Me.txtPedInterno_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPedInterno_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPedInterno_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPedInterno_1.CbBuscarEntidad = "pedinterno"
        Me.txtPedInterno_1.CbBuscarPosicion = 1
        Me.txtPedInterno_1.CbDecimals = CType(2, Byte)
        Me.txtPedInterno_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPedInterno_1.CbEsRequerido = False
        Me.txtPedInterno_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtPedInterno_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPedInterno_1.CbUserValues = Nothing
        Me.txtPedInterno_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPedInterno_1.ForeColor = System.Drawing.Color.Red
        Me.txtPedInterno_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPedInterno_1.Location = New System.Drawing.Point(46, 15)
        Me.txtPedInterno_1.Name = "txtPedInterno_1"
        Me.txtPedInterno_1.ReadOnly = True
        Me.txtPedInterno_1.Size = New System.Drawing.Size(189, 20)
        Me.txtPedInterno_1.TabIndex = 10220
        Me.txtPedInterno_1.Tag = "1"
        '
        'BtnBuscarPedInterno
        '
        Me.BtnBuscarPedInterno.Location = New System.Drawing.Point(15, 14)
        Me.BtnBuscarPedInterno.Name = "BtnBuscarPedInterno"
        Me.BtnBuscarPedInterno.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPedInterno.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.BtnBuscarPedInterno.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPedInterno.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.BtnBuscarPedInterno.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPedInterno.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPedInterno.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.BtnBuscarPedInterno.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPedInterno.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPedInterno.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.BtnBuscarPedInterno.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPedInterno.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedInterno.TabIndex = 10219
        Me.BtnBuscarPedInterno.Tag = "pedinterno"
        Me.BtnBuscarPedInterno.Values.Text = My.Resources.Resources.cadena
        '
        'GBPedInterno
        '
        Me.GBPedInterno.Controls.Add(Me.txtPedInterno_0)
        Me.GBPedInterno.Controls.Add(Me.txtPedInterno_1)
        Me.GBPedInterno.Controls.Add(Me.BtnBuscarPedInterno)
        Me.GBPedInterno.Controls.Add(Me.Btn_0)
        Me.GBPedInterno.Location = New System.Drawing.Point(5, -3)
        Me.GBPedInterno.Name = "GBPedInterno"
        Me.GBPedInterno.Size = New System.Drawing.Size(335, 43)
        Me.GBPedInterno.TabIndex = 10221
        Me.GBPedInterno.TabStop = False
        Me.GBPedInterno.Text = "Pedido Interno"
        '
        'txtPedInterno_0
        '
        Me.txtPedInterno_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPedInterno_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPedInterno_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPedInterno_0.CbBuscarEntidad = "pedinterno"
        Me.txtPedInterno_0.CbBuscarPosicion = 0
        Me.txtPedInterno_0.CbDecimals = CType(2, Byte)
        Me.txtPedInterno_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPedInterno_0.CbEsRequerido = False
        Me.txtPedInterno_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtPedInterno_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPedInterno_0.CbUserValues = Nothing
        Me.txtPedInterno_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPedInterno_0.ForeColor = System.Drawing.Color.Red
        Me.txtPedInterno_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPedInterno_0.Location = New System.Drawing.Point(45, 15)
        Me.txtPedInterno_0.Name = "txtPedInterno_0"
        Me.txtPedInterno_0.ReadOnly = True
        Me.txtPedInterno_0.Size = New System.Drawing.Size(40, 20)
        Me.txtPedInterno_0.TabIndex = 10221
        Me.txtPedInterno_0.Tag = "0"
        Me.txtPedInterno_0.Visible = False
        '
        'Btn_0
        '
        Me.Btn_0.Location = New System.Drawing.Point(241, 12)
        Me.Btn_0.Name = "Btn_0"
        Me.Btn_0.Size = New System.Drawing.Size(90, 25)
        Me.Btn_0.TabIndex = 10222
        Me.Btn_0.Values.Text = "Crear Envio"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = ""
        Me.text_1.CbBuscarPosicion = 1
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(112, 56)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(81, 20)
        Me.text_1.TabIndex = 10223
        Me.text_1.Tag = "1"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = ""
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(142, 56)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(40, 20)
        Me.text_0.TabIndex = 10224
        Me.text_0.Tag = "0"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(3, 55)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(102, 20)
        Me.text_2.TabIndex = 10225
        Me.text_2.Tag = "2"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "pedinterno"
        Me.text_3.CbBuscarPosicion = 1
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(201, 56)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(168, 20)
        Me.text_3.TabIndex = 10226
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "pedinterno"
        Me.text_4.CbBuscarPosicion = 1
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(222, 56)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(111, 20)
        Me.text_4.TabIndex = 10227
        Me.text_4.Tag = "4"
        Me.text_4.Visible = False
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_8)
        Me.UiTabPage1.Controls.Add(Me.btnBuscarAlmacen)
        Me.UiTabPage1.Controls.Add(Me.chkenviointernolinea_7)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_5)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_4)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_3)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_2)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_1)
        Me.UiTabPage1.Controls.Add(Me.txtenviointernolinea_0)
        Me.UiTabPage1.Key = "enviointernolinea"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 156)
        Me.UiTabPage1.TabIndex = 250
        Me.UiTabPage1.Tag = "400"
        Me.UiTabPage1.Text = "Lineas"
        Me.UiTabPage1.Visible = False
        '
        'txtenviointernolinea_6
        '
        Me.txtenviointernolinea_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_6.CbBuscarEntidad = "almacen"
        Me.txtenviointernolinea_6.CbBuscarPosicion = 1
        Me.txtenviointernolinea_6.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_6.CbEsRequerido = False
        Me.txtenviointernolinea_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtenviointernolinea_6.CbUserValues = Nothing
        Me.txtenviointernolinea_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_6.ForeColor = System.Drawing.Color.Red
        Me.txtenviointernolinea_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_6.Location = New System.Drawing.Point(603, 24)
        Me.txtenviointernolinea_6.Name = "txtenviointernolinea_6"
        Me.txtenviointernolinea_6.ReadOnly = True
        Me.txtenviointernolinea_6.Size = New System.Drawing.Size(100, 20)
        Me.txtenviointernolinea_6.TabIndex = 6
        Me.txtenviointernolinea_6.Tag = "6"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(600, 8)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx4.TabIndex = 10224
        Me.LabelEx4.Text = "Almacén"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(461, 8)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx3.TabIndex = 10223
        Me.LabelEx3.Text = "Cant. Recepción"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(351, 8)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx2.TabIndex = 10222
        Me.LabelEx2.Text = "Cantidad"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(52, 8)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(135, 13)
        Me.LabelEx1.TabIndex = 10221
        Me.LabelEx1.Text = "Descripción de la Linea"
        '
        'txtenviointernolinea_8
        '
        Me.txtenviointernolinea_8.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_8.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_8.CbBuscarPosicion = 0
        Me.txtenviointernolinea_8.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_8.CbEsRequerido = False
        Me.txtenviointernolinea_8.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_8.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_8.CbUserValues = Nothing
        Me.txtenviointernolinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_8.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_8.Location = New System.Drawing.Point(603, 24)
        Me.txtenviointernolinea_8.Name = "txtenviointernolinea_8"
        Me.txtenviointernolinea_8.Size = New System.Drawing.Size(42, 20)
        Me.txtenviointernolinea_8.TabIndex = 8
        Me.txtenviointernolinea_8.Tag = "8"
        '
        'btnBuscarAlmacen
        '
        Me.btnBuscarAlmacen.Location = New System.Drawing.Point(571, 24)
        Me.btnBuscarAlmacen.Name = "btnBuscarAlmacen"
        Me.btnBuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.btnBuscarAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("btnBuscarAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.btnBuscarAlmacen.StateNormal.Back.Image = CType(resources.GetObject("btnBuscarAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnBuscarAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.btnBuscarAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnBuscarAlmacen.StateNormal.Border.Image = CType(resources.GetObject("btnBuscarAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnBuscarAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnBuscarAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StatePressed.Back.Image = CType(resources.GetObject("btnBuscarAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.btnBuscarAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnBuscarAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnBuscarAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateTracking.Back.Image = CType(resources.GetObject("btnBuscarAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchMiddle
        Me.btnBuscarAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnBuscarAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnBuscarAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarAlmacen.TabIndex = 10220
        Me.btnBuscarAlmacen.Tag = "almacen"
        Me.btnBuscarAlmacen.Values.Text = My.Resources.Resources.cadena
        '
        'chkenviointernolinea_7
        '
        Me.chkenviointernolinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkenviointernolinea_7.Location = New System.Drawing.Point(722, 24)
        Me.chkenviointernolinea_7.Name = "chkenviointernolinea_7"
        Me.chkenviointernolinea_7.Size = New System.Drawing.Size(121, 23)
        Me.chkenviointernolinea_7.TabIndex = 7
        Me.chkenviointernolinea_7.Tag = "7"
        Me.chkenviointernolinea_7.Text = "Enviado"
        Me.chkenviointernolinea_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtenviointernolinea_5
        '
        Me.txtenviointernolinea_5.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_5.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_5.CbBuscarPosicion = 0
        Me.txtenviointernolinea_5.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_5.CbEsRequerido = False
        Me.txtenviointernolinea_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_5.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_5.CbUserValues = Nothing
        Me.txtenviointernolinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_5.Location = New System.Drawing.Point(460, 24)
        Me.txtenviointernolinea_5.Name = "txtenviointernolinea_5"
        Me.txtenviointernolinea_5.Size = New System.Drawing.Size(100, 20)
        Me.txtenviointernolinea_5.TabIndex = 5
        Me.txtenviointernolinea_5.Tag = "5"
        '
        'txtenviointernolinea_4
        '
        Me.txtenviointernolinea_4.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_4.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_4.CbBuscarPosicion = 0
        Me.txtenviointernolinea_4.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_4.CbEsRequerido = False
        Me.txtenviointernolinea_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_4.CbUserValues = Nothing
        Me.txtenviointernolinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_4.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_4.Location = New System.Drawing.Point(354, 24)
        Me.txtenviointernolinea_4.Name = "txtenviointernolinea_4"
        Me.txtenviointernolinea_4.Size = New System.Drawing.Size(100, 20)
        Me.txtenviointernolinea_4.TabIndex = 4
        Me.txtenviointernolinea_4.Tag = "4"
        '
        'txtenviointernolinea_3
        '
        Me.txtenviointernolinea_3.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_3.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_3.CbBuscarPosicion = 0
        Me.txtenviointernolinea_3.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_3.CbEsRequerido = False
        Me.txtenviointernolinea_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_3.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_3.CbUserValues = Nothing
        Me.txtenviointernolinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_3.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_3.Location = New System.Drawing.Point(50, 24)
        Me.txtenviointernolinea_3.Name = "txtenviointernolinea_3"
        Me.txtenviointernolinea_3.Size = New System.Drawing.Size(298, 20)
        Me.txtenviointernolinea_3.TabIndex = 3
        Me.txtenviointernolinea_3.Tag = "3"
        '
        'txtenviointernolinea_2
        '
        Me.txtenviointernolinea_2.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_2.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_2.CbBuscarPosicion = 0
        Me.txtenviointernolinea_2.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_2.CbEsRequerido = False
        Me.txtenviointernolinea_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_2.CbUserValues = Nothing
        Me.txtenviointernolinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_2.Location = New System.Drawing.Point(141, 24)
        Me.txtenviointernolinea_2.Name = "txtenviointernolinea_2"
        Me.txtenviointernolinea_2.Size = New System.Drawing.Size(41, 20)
        Me.txtenviointernolinea_2.TabIndex = 2
        Me.txtenviointernolinea_2.Tag = "2"
        '
        'txtenviointernolinea_1
        '
        Me.txtenviointernolinea_1.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_1.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_1.CbBuscarPosicion = 0
        Me.txtenviointernolinea_1.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_1.CbEsRequerido = False
        Me.txtenviointernolinea_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_1.CbUserValues = Nothing
        Me.txtenviointernolinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_1.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_1.Location = New System.Drawing.Point(95, 24)
        Me.txtenviointernolinea_1.Name = "txtenviointernolinea_1"
        Me.txtenviointernolinea_1.Size = New System.Drawing.Size(41, 20)
        Me.txtenviointernolinea_1.TabIndex = 1
        Me.txtenviointernolinea_1.Tag = "1"
        '
        'txtenviointernolinea_0
        '
        Me.txtenviointernolinea_0.BackColor = System.Drawing.Color.White
        Me.txtenviointernolinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtenviointernolinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenviointernolinea_0.CbBuscarEntidad = Nothing
        Me.txtenviointernolinea_0.CbBuscarPosicion = 0
        Me.txtenviointernolinea_0.CbDecimals = CType(2, Byte)
        Me.txtenviointernolinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtenviointernolinea_0.CbEsRequerido = False
        Me.txtenviointernolinea_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtenviointernolinea_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtenviointernolinea_0.CbUserValues = Nothing
        Me.txtenviointernolinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtenviointernolinea_0.ForeColor = System.Drawing.Color.Black
        Me.txtenviointernolinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtenviointernolinea_0.Location = New System.Drawing.Point(50, 24)
        Me.txtenviointernolinea_0.Name = "txtenviointernolinea_0"
        Me.txtenviointernolinea_0.Size = New System.Drawing.Size(41, 20)
        Me.txtenviointernolinea_0.TabIndex = 0
        Me.txtenviointernolinea_0.Tag = "0"
        '
        'Btn_1
        '
        Me.Btn_1.Location = New System.Drawing.Point(549, 52)
        Me.Btn_1.Name = "Btn_1"
        Me.Btn_1.Size = New System.Drawing.Size(90, 25)
        Me.Btn_1.TabIndex = 10228
        Me.Btn_1.Values.Text = "Modificar Envio"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = ""
        Me.text_6.CbBuscarPosicion = 1
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(388, 55)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(90, 20)
        Me.text_6.TabIndex = 10230
        Me.text_6.Tag = "6"
        Me.text_6.Visible = False
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = ""
        Me.text_5.CbBuscarPosicion = 1
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(375, 55)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(168, 20)
        Me.text_5.TabIndex = 10229
        Me.text_5.Tag = "5"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(372, 40)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx9.TabIndex = 10233
        Me.LabelEx9.Text = "Destino"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(198, 40)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx10.TabIndex = 10234
        Me.LabelEx10.Text = "Origen"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(3, 41)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx11.TabIndex = 10235
        Me.LabelEx11.Text = "Fecha"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(114, 41)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx5.TabIndex = 10236
        Me.LabelEx5.Text = "Num. Oficial"
        '
        'EnvioInterno_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.Dos
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "EnvioInterno_F_General"
        Me.Text = " "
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
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPedInterno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBPedInterno.ResumeLayout(False)
        Me.GBPedInterno.PerformLayout()
        CType(Me.Btn_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.btnBuscarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPedInterno_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPedInterno As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBPedInterno As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_0 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtPedInterno_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Btn_1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtenviointernolinea_2 As CLPTextBox.TextBoxEx
    Friend WithEvents chkenviointernolinea_7 As CLPCheckBox.CheckBoxEx
    Friend WithEvents btnBuscarAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtenviointernolinea_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx


End Class
