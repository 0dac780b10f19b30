<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GstPago_F_General
    Inherits PREFormFichaSimple.FormFichaSimple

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GstPago_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnCfgBanco = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.lbl = New CLPLabel.LabelEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarFacturaCompra = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarBanco = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPComboBox.ComboBoxEx
        Me.text_12 = New CLPComboBox.ComboBoxEx
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.text_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.text_4 = New CLPDateTimePicker.DateTimePickerEx
        Me.text_13 = New CLPTextBox.TextBoxEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.text_8 = New CLPTextBox.TextBoxEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.text_16 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        CType(Me.BtnCfgBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarFacturaCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_17)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnCfgBanco)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarFacturaCompra)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarBanco)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarProveedor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_0)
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
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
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
        'BtnCfgBanco
        '
        Me.BtnCfgBanco.Location = New System.Drawing.Point(54, 122)
        Me.BtnCfgBanco.Name = "BtnCfgBanco"
        Me.BtnCfgBanco.Size = New System.Drawing.Size(23, 21)
        Me.BtnCfgBanco.StateDisabled.Back.Image = CType(resources.GetObject("BtnCfgBanco.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCfgBanco.StateNormal.Back.Image = CType(resources.GetObject("BtnCfgBanco.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnCfgBanco.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCfgBanco.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCfgBanco.StateNormal.Border.Image = CType(resources.GetObject("BtnCfgBanco.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCfgBanco.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCfgBanco.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StatePressed.Back.Image = CType(resources.GetObject("BtnCfgBanco.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCfgBanco.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCfgBanco.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCfgBanco.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateTracking.Back.Image = CType(resources.GetObject("BtnCfgBanco.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnCfgBanco.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCfgBanco.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCfgBanco.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCfgBanco.TabIndex = 2121304
        Me.BtnCfgBanco.Tag = "cfgbanco"
        Me.BtnCfgBanco.Values.Text = ""
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = "cfgbanco"
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(106, 123)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(49, 20)
        Me.text_11.TabIndex = 2121313
        Me.text_11.Tag = "11"
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.lbl.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl.Location = New System.Drawing.Point(132, 157)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(66, 13)
        Me.lbl.TabIndex = 2121296
        Me.lbl.Text = "Proveedor"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = "facompraprov"
        Me.text_2.CbBuscarPosicion = 2
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(477, 236)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(79, 20)
        Me.text_2.TabIndex = 2121312
        Me.text_2.Tag = "2"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = "facompraprov"
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Red
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(83, 236)
        Me.text_1.Name = "text_1"
        Me.text_1.ReadOnly = True
        Me.text_1.Size = New System.Drawing.Size(28, 20)
        Me.text_1.TabIndex = 2121308
        Me.text_1.Tag = "1"
        '
        'BtnBuscarFacturaCompra
        '
        Me.BtnBuscarFacturaCompra.Location = New System.Drawing.Point(54, 235)
        Me.BtnBuscarFacturaCompra.Name = "BtnBuscarFacturaCompra"
        Me.BtnBuscarFacturaCompra.Size = New System.Drawing.Size(23, 21)
        Me.BtnBuscarFacturaCompra.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarFacturaCompra.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarFacturaCompra.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarFacturaCompra.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarFacturaCompra.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarFacturaCompra.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarFacturaCompra.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarFacturaCompra.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarFacturaCompra.TabIndex = 2121305
        Me.BtnBuscarFacturaCompra.Tag = "facompraprov"
        Me.BtnBuscarFacturaCompra.Values.Text = ""
        '
        'BtnBuscarBanco
        '
        Me.BtnBuscarBanco.Location = New System.Drawing.Point(54, 277)
        Me.BtnBuscarBanco.Name = "BtnBuscarBanco"
        Me.BtnBuscarBanco.Size = New System.Drawing.Size(23, 21)
        Me.BtnBuscarBanco.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarBanco.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarBanco.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarBanco.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarBanco.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarBanco.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarBanco.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarBanco.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarBanco.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarBanco.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarBanco.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarBanco.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarBanco.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarBanco.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarBanco.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarBanco.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarBanco.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarBanco.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarBanco.TabIndex = 2121302
        Me.BtnBuscarBanco.Tag = "provbancopredeterminado"
        Me.BtnBuscarBanco.Values.Text = ""
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(54, 193)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(23, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 2121303
        Me.BtnBuscarProveedor.Tag = "proveedor"
        Me.BtnBuscarProveedor.Values.Text = ""
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(474, 220)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx9.TabIndex = 2121301
        Me.LabelEx9.Text = "Fecha Factura"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(82, 220)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx7.TabIndex = 2121300
        Me.LabelEx7.Text = "Nº Factura Compra"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(376, 60)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx6.TabIndex = 2121299
        Me.LabelEx6.Text = "Vencimiento"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(249, 105)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx5.TabIndex = 2121298
        Me.LabelEx5.Text = "Forma Pago"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(558, 60)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx4.TabIndex = 2121297
        Me.LabelEx4.Text = "Real Cobro"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(48, 327)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx10.TabIndex = 2121293
        Me.LabelEx10.Text = "Observaciones"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(83, 107)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx13.TabIndex = 2121294
        Me.LabelEx13.Text = "Banco Gst. Pago"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(453, 106)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx12.TabIndex = 2121295
        Me.LabelEx12.Text = "Situación Pago"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(79, 261)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx8.TabIndex = 2121292
        Me.LabelEx8.Text = "Banco"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(641, 105)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx11.TabIndex = 2121291
        Me.LabelEx11.Text = "Importe Pago"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(81, 177)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx2.TabIndex = 2121290
        Me.LabelEx2.Text = "Razón Social"
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(36, 165)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(694, 153)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(869, 552)
        Me.ShapeContainer1.TabIndex = 2121317
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(371, 42)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(361, 42)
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
        Me.text_15.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(82, 236)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(385, 20)
        Me.text_15.TabIndex = 2121316
        Me.text_15.Tag = "15"
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = Nothing
        Me.text_17.CbBuscarPosicion = 0
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Red
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(82, 123)
        Me.text_17.Name = "text_17"
        Me.text_17.ReadOnly = True
        Me.text_17.Size = New System.Drawing.Size(157, 20)
        Me.text_17.TabIndex = 2121314
        '
        'text_5
        '
        Me.text_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.CbBuscarEntidad = "tipformapago"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_5.ContextMenuStrip = Me.CMCombo
        Me.text_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.FormattingEnabled = True
        Me.text_5.Location = New System.Drawing.Point(249, 122)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(197, 21)
        Me.text_5.TabIndex = 2121286
        Me.text_5.Tag = "5"
        '
        'text_12
        '
        Me.text_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.CbBuscarEntidad = "tipsituacionpago"
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_12.ContextMenuStrip = Me.CMCombo
        Me.text_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.FormattingEnabled = True
        Me.text_12.Location = New System.Drawing.Point(456, 122)
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(178, 21)
        Me.text_12.TabIndex = 2121287
        Me.text_12.Tag = "12"
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.White
        Me.text_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_14.CbBuscarEntidad = Nothing
        Me.text_14.CbBuscarPosicion = 0
        Me.text_14.CbDecimals = CType(2, Byte)
        Me.text_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_14.CbEsRequerido = False
        Me.text_14.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Black
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(48, 343)
        Me.text_14.Multiline = True
        Me.text_14.Name = "text_14"
        Me.text_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_14.Size = New System.Drawing.Size(683, 153)
        Me.text_14.TabIndex = 2121289
        Me.text_14.Tag = "14"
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(346, 350)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(86, 20)
        Me.text_0.TabIndex = 2121315
        Me.text_0.Tag = "0"
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "provbancopredeterminado"
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(167, 277)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(28, 20)
        Me.text_9.TabIndex = 2121307
        Me.text_9.Tag = "9"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = "provbancopredeterminado"
        Me.text_10.CbBuscarPosicion = 1
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Red
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(82, 277)
        Me.text_10.Name = "text_10"
        Me.text_10.ReadOnly = True
        Me.text_10.Size = New System.Drawing.Size(279, 20)
        Me.text_10.TabIndex = 2121306
        Me.text_10.Tag = "10"
        '
        'text_3
        '
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_3.Location = New System.Drawing.Point(456, 57)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(96, 20)
        Me.text_3.TabIndex = 2121284
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.Checked = False
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_4.Location = New System.Drawing.Point(626, 56)
        Me.text_4.Name = "text_4"
        Me.text_4.ShowCheckBox = True
        Me.text_4.Size = New System.Drawing.Size(104, 20)
        Me.text_4.TabIndex = 2121285
        Me.text_4.Tag = "4"
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.White
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_13.CbBuscarEntidad = Nothing
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbDecimals = CType(2, Byte)
        Me.text_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_13.CbEsRequerido = False
        Me.text_13.CbFormat = CLPTextBox.tbFormats.money
        Me.text_13.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_13.CbUserValues = Nothing
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.Location = New System.Drawing.Point(644, 123)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(87, 20)
        Me.text_13.TabIndex = 2121288
        Me.text_13.Tag = "13"
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = "proveedor"
        Me.text_7.CbBuscarPosicion = 1
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(164, 193)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(77, 20)
        Me.text_7.TabIndex = 2121310
        Me.text_7.Tag = "7"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "proveedor"
        Me.text_8.CbBuscarPosicion = 2
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(82, 193)
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(597, 20)
        Me.text_8.TabIndex = 2121309
        Me.text_8.Tag = "8"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "proveedor"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.undefined
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(221, 193)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(100, 20)
        Me.text_6.TabIndex = 2121312
        Me.text_6.Tag = "6"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(574, 220)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx1.TabIndex = 2121291
        Me.LabelEx1.Text = "Importe Factura"
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.White
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_16.CbBuscarEntidad = Nothing
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbDecimals = CType(2, Byte)
        Me.text_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_16.CbEsRequerido = False
        Me.text_16.CbFormat = CLPTextBox.tbFormats.money
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Black
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(577, 236)
        Me.text_16.Name = "text_16"
        Me.text_16.Size = New System.Drawing.Size(104, 20)
        Me.text_16.TabIndex = 2121318
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(379, 36)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx3.TabIndex = 2121299
        Me.LabelEx3.Text = "Fecha"
        '
        'GstPago_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 594)
        Me.Name = "GstPago_F_General"
        Me.Text = "GstPago_F_General"
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnCfgBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarFacturaCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnCfgBanco As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_11 As CLPTextBox.TextBoxEx
    Friend WithEvents lbl As CLPLabel.LabelEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarFacturaCompra As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarBanco As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_15 As CLPTextBox.TextBoxEx
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents text_5 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_12 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_14 As CLPTextBox.TextBoxEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents text_9 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_13 As CLPTextBox.TextBoxEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents text_7 As CLPTextBox.TextBoxEx
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents text_16 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
