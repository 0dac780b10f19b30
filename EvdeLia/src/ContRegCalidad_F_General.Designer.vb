<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContRegCalidad_F_General
    Inherits PREFormFichaSimple.FormFichaSimple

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContRegCalidad_F_General))
        Me.text_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.lblruta = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.text_1 = New CLPTextBox.TextBoxEx()
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.text_3 = New CLPTextBox.TextBoxEx()
        Me.text_4 = New CLPTextBox.TextBoxEx()
        Me.text_5 = New CLPTextBox.TextBoxEx()
        Me.text_6 = New CLPTextBox.TextBoxEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.text_7 = New CLPComboBox.ComboBoxEx()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarGstDocumentacion = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.text_8 = New CLPTextBox.TextBoxEx()
        Me.text_9 = New CLPTextBox.TextBoxEx()
        Me.TVHistMov = New System.Windows.Forms.TreeView()
        Me.CMTbtnTreeview = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMNuevo = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMModificar = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMEliminar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ILTreeview = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnBuscarRuta = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnCargarDatos = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MiPC = New System.Windows.Forms.FolderBrowserDialog()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        CType(Me.BtnBuscarGstDocumentacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMTbtnTreeview.SuspendLayout()
        CType(Me.BtnBuscarRuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCargarDatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnCargarDatos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarRuta)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TVHistMov)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarGstDocumentacion)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblruta)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ShapeContainer1)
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
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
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
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.None
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(95, 145)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(23, 20)
        Me.text_0.TabIndex = 10183
        Me.text_0.Tag = "0"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(8, 9)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx2.TabIndex = 10182
        Me.LabelEx2.Text = "Nº Registro :"
        '
        'lblruta
        '
        Me.lblruta.AutoSize = True
        Me.lblruta.BackColor = System.Drawing.Color.Transparent
        Me.lblruta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblruta.Location = New System.Drawing.Point(16, 207)
        Me.lblruta.Name = "lblruta"
        Me.lblruta.Size = New System.Drawing.Size(201, 13)
        Me.lblruta.TabIndex = 10184
        Me.lblruta.Text = "Lugar de Almacenamiento Archivo"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(16, 168)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx3.TabIndex = 10185
        Me.LabelEx3.Text = "Área que lo Genera"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(13, 90)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx4.TabIndex = 10186
        Me.LabelEx4.Text = "Identificación"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(16, 129)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx5.TabIndex = 10187
        Me.LabelEx5.Text = "Nombre Registro"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(52, 266)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx6.TabIndex = 10188
        Me.LabelEx6.Text = "Formato"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(151, 9)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx8.TabIndex = 10190
        Me.LabelEx8.Text = "Fecha Alta :"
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.None
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Contador
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(83, 7)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(63, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
        Me.text_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(223, 7)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(96, 20)
        Me.text_2.TabIndex = 0
        Me.text_2.Tag = "2"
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
        Me.NuevoMenuItem.Image = My.Resources.Resources.add2
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = Nothing
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.None
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Contador
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(16, 145)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(785, 20)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = Nothing
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.None
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Contador
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(16, 106)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(785, 20)
        Me.text_4.TabIndex = 1
        Me.text_4.Tag = "4"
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
        Me.text_5.CbFormat = CLPTextBox.tbFormats.None
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Contador
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(16, 184)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(785, 20)
        Me.text_5.TabIndex = 3
        Me.text_5.Tag = "5"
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
        Me.text_6.CbFormat = CLPTextBox.tbFormats.None
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Contador
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(17, 223)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(784, 20)
        Me.text_6.TabIndex = 4
        Me.text_6.Tag = "6"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(475, 56)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(137, 13)
        Me.LabelEx9.TabIndex = 10199
        Me.LabelEx9.Text = "Tiempo  Conservación :"
        '
        'text_7
        '
        Me.text_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.CbBuscarEntidad = "tipconservacion"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Contador
        Me.text_7.ContextMenuStrip = Me.CMCombo
        Me.text_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.FormattingEnabled = True
        Me.text_7.Location = New System.Drawing.Point(618, 51)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(182, 21)
        Me.text_7.TabIndex = 5
        Me.text_7.Tag = "7"
        '
        'BtnBuscarGstDocumentacion
        '
        Me.BtnBuscarGstDocumentacion.Location = New System.Drawing.Point(20, 281)
        Me.BtnBuscarGstDocumentacion.Name = "BtnBuscarGstDocumentacion"
        Me.BtnBuscarGstDocumentacion.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarGstDocumentacion.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarGstDocumentacion.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarGstDocumentacion.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarGstDocumentacion.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarGstDocumentacion.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarGstDocumentacion.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarGstDocumentacion.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarGstDocumentacion.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarGstDocumentacion.TabIndex = 10236
        Me.BtnBuscarGstDocumentacion.Tag = "GstDocumentacion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarGstDocumentacion, "Buscar Gestion Documentación")
        Me.BtnBuscarGstDocumentacion.Values.Text = My.Resources.Resources.cadena
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "GstDocumentacion"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.None
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(292, 281)
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(32, 20)
        Me.text_8.TabIndex = 10202
        Me.text_8.Tag = "8"
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "GstDocumentacion"
        Me.text_9.CbBuscarPosicion = 2
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.None
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(48, 281)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(753, 20)
        Me.text_9.TabIndex = 10238
        '
        'TVHistMov
        '
        Me.TVHistMov.ContextMenuStrip = Me.CMTbtnTreeview
        Me.TVHistMov.ImageIndex = 0
        Me.TVHistMov.ImageList = Me.ILTreeview
        Me.TVHistMov.Location = New System.Drawing.Point(20, 319)
        Me.TVHistMov.Name = "TVHistMov"
        Me.TVHistMov.SelectedImageIndex = 0
        Me.TVHistMov.Size = New System.Drawing.Size(776, 147)
        Me.TVHistMov.TabIndex = 10239
        '
        'CMTbtnTreeview
        '
        Me.CMTbtnTreeview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTbtnTreeview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMNuevo, Me.TSMModificar, Me.TSMEliminar})
        Me.CMTbtnTreeview.Name = "CMTbtnTreeview"
        Me.CMTbtnTreeview.Size = New System.Drawing.Size(121, 70)
        '
        'TSMNuevo
        '
        Me.TSMNuevo.Image = CType(resources.GetObject("TSMNuevo.Image"), System.Drawing.Image)
        Me.TSMNuevo.Name = "TSMNuevo"
        Me.TSMNuevo.Size = New System.Drawing.Size(120, 22)
        Me.TSMNuevo.Text = "Nuevo"
        '
        'TSMModificar
        '
        Me.TSMModificar.Image = CType(resources.GetObject("TSMModificar.Image"), System.Drawing.Image)
        Me.TSMModificar.Name = "TSMModificar"
        Me.TSMModificar.Size = New System.Drawing.Size(120, 22)
        Me.TSMModificar.Text = "Modificar"
        '
        'TSMEliminar
        '
        Me.TSMEliminar.Image = CType(resources.GetObject("TSMEliminar.Image"), System.Drawing.Image)
        Me.TSMEliminar.Name = "TSMEliminar"
        Me.TSMEliminar.Size = New System.Drawing.Size(120, 22)
        Me.TSMEliminar.Text = "Eliminar"
        '
        'ILTreeview
        '
        Me.ILTreeview.ImageStream = CType(resources.GetObject("ILTreeview.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILTreeview.TransparentColor = System.Drawing.Color.Transparent
        Me.ILTreeview.Images.SetKeyName(0, "document_dirty.ico")
        Me.ILTreeview.Images.SetKeyName(1, "document_plain.ico")
        '
        'BtnBuscarRuta
        '
        Me.BtnBuscarRuta.Location = New System.Drawing.Point(618, 249)
        Me.BtnBuscarRuta.Name = "BtnBuscarRuta"
        Me.BtnBuscarRuta.Size = New System.Drawing.Size(90, 25)
        Me.BtnBuscarRuta.TabIndex = 10242
        Me.BtnBuscarRuta.Values.Text = "Buscar Ruta"
        '
        'BtnCargarDatos
        '
        Me.BtnCargarDatos.Location = New System.Drawing.Point(709, 249)
        Me.BtnCargarDatos.Name = "BtnCargarDatos"
        Me.BtnCargarDatos.Size = New System.Drawing.Size(90, 25)
        Me.BtnCargarDatos.TabIndex = 10242
        Me.BtnCargarDatos.Values.Text = "Cargar Datos"
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(17, 315)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(783, 156)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(869, 552)
        Me.ShapeContainer1.TabIndex = 10243
        Me.ShapeContainer1.TabStop = False
        '
        'ContRegCalidad_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 594)
        Me.Name = "ContRegCalidad_F_General"
        Me.Text = "ContRegCalidad_F_General"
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
        CType(Me.BtnBuscarGstDocumentacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTbtnTreeview.ResumeLayout(False)
        CType(Me.BtnBuscarRuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCargarDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents lblruta As CLPLabel.LabelEx
    Friend WithEvents text_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    Friend WithEvents text_7 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarGstDocumentacion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_9 As CLPTextBox.TextBoxEx
    Friend WithEvents TVHistMov As System.Windows.Forms.TreeView
    Friend WithEvents ILTreeview As System.Windows.Forms.ImageList
    Friend WithEvents CMTbtnTreeview As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMModificar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMEliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnCargarDatos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarRuta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents MiPC As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
