<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CfgParametro_F_General
    Inherits PREFormFichaSimple.FormFichaSimple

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CfgParametro_F_General))
        Me.Text_0 = New CLPTextBox.TextBoxEx()
        Me.Text_1 = New CLPTextBox.TextBoxEx()
        Me.Text_4 = New CLPTextBox.TextBoxEx()
        Me.Text_5 = New CLPTextBox.TextBoxEx()
        Me.Text_2 = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarCfgCampo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.text_3 = New CLPComboBox.ComboBoxEx()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.Text_6 = New CLPTextBox.TextBoxEx()
        Me.GBBoolean = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgCampo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.GBBoolean.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GBBoolean)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Text_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarCfgCampo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Text_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Text_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Text_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Text_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Text_0)
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Straight
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Straight
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Straight
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Straight
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Straight
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Straight
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'Text_0
        '
        Me.Text_0.BackColor = System.Drawing.Color.White
        Me.Text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_0.CbBuscarEntidad = Nothing
        Me.Text_0.CbBuscarPosicion = CType(0, Byte)
        Me.Text_0.CbDecimals = CType(2, Byte)
        Me.Text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_0.CbEsRequerido = False
        Me.Text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_0.CbUserValues = Nothing
        Me.Text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_0.ForeColor = System.Drawing.Color.Black
        Me.Text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_0.Location = New System.Drawing.Point(194, 54)
        Me.Text_0.Name = "Text_0"
        Me.Text_0.Size = New System.Drawing.Size(40, 20)
        Me.Text_0.TabIndex = 0
        Me.Text_0.Tag = "0"
        '
        'Text_1
        '
        Me.Text_1.BackColor = System.Drawing.Color.White
        Me.Text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_1.CbBuscarEntidad = Nothing
        Me.Text_1.CbBuscarPosicion = CType(0, Byte)
        Me.Text_1.CbDecimals = CType(2, Byte)
        Me.Text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_1.CbEsRequerido = False
        Me.Text_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_1.CbUserValues = Nothing
        Me.Text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_1.ForeColor = System.Drawing.Color.Black
        Me.Text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_1.Location = New System.Drawing.Point(233, 54)
        Me.Text_1.Name = "Text_1"
        Me.Text_1.Size = New System.Drawing.Size(40, 20)
        Me.Text_1.TabIndex = 1
        Me.Text_1.Tag = "1"
        '
        'Text_4
        '
        Me.Text_4.BackColor = System.Drawing.Color.White
        Me.Text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_4.CbBuscarEntidad = Nothing
        Me.Text_4.CbBuscarPosicion = CType(0, Byte)
        Me.Text_4.CbDecimals = CType(2, Byte)
        Me.Text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_4.CbEsRequerido = False
        Me.Text_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_4.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_4.CbUserValues = Nothing
        Me.Text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_4.ForeColor = System.Drawing.Color.Black
        Me.Text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_4.Location = New System.Drawing.Point(22, 17)
        Me.Text_4.Name = "Text_4"
        Me.Text_4.Size = New System.Drawing.Size(437, 20)
        Me.Text_4.TabIndex = 2
        Me.Text_4.Tag = "4"
        '
        'Text_5
        '
        Me.Text_5.BackColor = System.Drawing.Color.White
        Me.Text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_5.CbBuscarEntidad = Nothing
        Me.Text_5.CbBuscarPosicion = CType(0, Byte)
        Me.Text_5.CbDecimals = CType(2, Byte)
        Me.Text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_5.CbEsRequerido = False
        Me.Text_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_5.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_5.CbUserValues = Nothing
        Me.Text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_5.ForeColor = System.Drawing.Color.Black
        Me.Text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_5.Location = New System.Drawing.Point(197, 109)
        Me.Text_5.Name = "Text_5"
        Me.Text_5.Size = New System.Drawing.Size(187, 20)
        Me.Text_5.TabIndex = 3
        Me.Text_5.Tag = "5"
        '
        'Text_2
        '
        Me.Text_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_2.CbBuscarEntidad = Nothing
        Me.Text_2.CbBuscarPosicion = CType(0, Byte)
        Me.Text_2.CbDecimals = CType(2, Byte)
        Me.Text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_2.CbEsRequerido = False
        Me.Text_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.Text_2.CbUserValues = Nothing
        Me.Text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_2.ForeColor = System.Drawing.Color.Red
        Me.Text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_2.Location = New System.Drawing.Point(188, 54)
        Me.Text_2.Name = "Text_2"
        Me.Text_2.ReadOnly = True
        Me.Text_2.Size = New System.Drawing.Size(271, 20)
        Me.Text_2.TabIndex = 6
        Me.Text_2.Tag = "2"
        '
        'BtnBuscarCfgCampo
        '
        Me.BtnBuscarCfgCampo.Location = New System.Drawing.Point(160, 53)
        Me.BtnBuscarCfgCampo.Name = "BtnBuscarCfgCampo"
        Me.BtnBuscarCfgCampo.Size = New System.Drawing.Size(27, 22)
        Me.BtnBuscarCfgCampo.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchVertical
        Me.BtnBuscarCfgCampo.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgCampo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchVertical
        Me.BtnBuscarCfgCampo.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgCampo.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchVertical
        Me.BtnBuscarCfgCampo.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchVertical
        Me.BtnBuscarCfgCampo.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgCampo.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgCampo.TabIndex = 2121255
        Me.BtnBuscarCfgCampo.Tag = "Cliente"
        Me.BtnBuscarCfgCampo.Values.Text = ""
        '
        'text_3
        '
        Me.text_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipparametro"
        Me.text_3.CbBuscarPosicion = CType(0, Byte)
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(22, 108)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(165, 21)
        Me.text_3.TabIndex = 2121256
        Me.text_3.Tag = "3"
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
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(25, 2)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx1.TabIndex = 2121257
        Me.LabelEx1.Text = "Nombre Parámetro"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(192, 39)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx2.TabIndex = 2121258
        Me.LabelEx2.Text = "CfgCampo"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(25, 92)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx3.TabIndex = 2121259
        Me.LabelEx3.Text = "Tipo Parámetro"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(200, 94)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx4.TabIndex = 2121260
        Me.LabelEx4.Text = "Valor"
        '
        'Text_6
        '
        Me.Text_6.BackColor = System.Drawing.Color.White
        Me.Text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_6.CbBuscarEntidad = Nothing
        Me.Text_6.CbBuscarPosicion = CType(0, Byte)
        Me.Text_6.CbDecimals = CType(2, Byte)
        Me.Text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_6.CbEsRequerido = False
        Me.Text_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_6.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_6.CbUserValues = Nothing
        Me.Text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_6.ForeColor = System.Drawing.Color.Black
        Me.Text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_6.Location = New System.Drawing.Point(22, 54)
        Me.Text_6.Name = "Text_6"
        Me.Text_6.Size = New System.Drawing.Size(135, 20)
        Me.Text_6.TabIndex = 2121261
        Me.Text_6.Tag = "6"
        '
        'GBBoolean
        '
        Me.GBBoolean.Controls.Add(Me.RadioButton2)
        Me.GBBoolean.Controls.Add(Me.RadioButton1)
        Me.GBBoolean.Enabled = False
        Me.GBBoolean.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBoolean.ForeColor = System.Drawing.Color.Black
        Me.GBBoolean.Location = New System.Drawing.Point(197, 75)
        Me.GBBoolean.Name = "GBBoolean"
        Me.GBBoolean.Size = New System.Drawing.Size(72, 60)
        Me.GBBoolean.TabIndex = 2121262
        Me.GBBoolean.TabStop = False
        Me.GBBoolean.Text = "Valor"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(8, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(24, 30)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Sí"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(39, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(27, 30)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "No"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(25, 39)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx5.TabIndex = 2121263
        Me.LabelEx5.Text = "Referencia"
        '
        'CfgParametro_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 594)
        Me.Name = "CfgParametro_F_General"
        Me.Text = "CfgParametro_F_General"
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
        CType(Me.BtnBuscarCfgCampo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.GBBoolean.ResumeLayout(False)
        Me.GBBoolean.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents Text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents Text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents Text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCfgCampo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents Text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents GBBoolean As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
End Class
