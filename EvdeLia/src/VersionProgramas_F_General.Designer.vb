<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VersionProgramas_F_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VersionProgramas_F_General))
        Me.text_1 = New CLPComboBox.ComboBoxEx
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarBBDD = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.TextBoxEx2 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.text_6 = New CLPCheckBox.CheckBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.text_7 = New CLPComboBox.ComboBoxEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.lblbbdd_3 = New CLPLabel.LabelEx
        Me.lblbbdd_4 = New CLPLabel.LabelEx
        Me.TBDCfgCampo = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.text_12 = New CLPTextBox.TextBoxEx
        Me.lblcfgcampo_1 = New CLPLabel.LabelEx
        Me.text_13 = New CLPComboBox.ComboBoxEx
        Me.lblcfgcampo_2 = New CLPLabel.LabelEx
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.lblcfgcampo_3 = New CLPLabel.LabelEx
        Me.lblDesBase_1 = New CLPLabel.LabelEx
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.text_16 = New CLPComboBox.ComboBoxEx
        Me.lblDesBase_2 = New CLPLabel.LabelEx
        Me.lblDesBase_3 = New CLPLabel.LabelEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.ILTreeview = New System.Windows.Forms.ImageList(Me.components)
        Me.TBDDesBase = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RSBBDD = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.lblbbdd_6 = New CLPLabel.LabelEx
        Me.text_9 = New CLPComboBox.ComboBoxEx
        Me.text_18 = New CLPTextBox.TextBoxEx
        Me.lblbbdd_1 = New CLPLabel.LabelEx
        Me.text_8 = New CLPComboBox.ComboBoxEx
        Me.lblbbdd_2 = New CLPLabel.LabelEx
        Me.lblbbdd_5 = New CLPLabel.LabelEx
        Me.text_19 = New CLPTextBox.TextBoxEx
        Me.lblbbdd_8 = New CLPLabel.LabelEx
        Me.text_21 = New CLPTextBox.TextBoxEx
        Me.text_20 = New CLPComboBox.ComboBoxEx
        Me.lblbbdd_7 = New CLPLabel.LabelEx
        Me.text_22 = New CLPCheckBox.CheckBoxEx
        Me.BtnCargarCajas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBDGridBBDD = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.BtnCamposTabla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        CType(Me.BtnBuscarBBDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBDCfgCampo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBDDesBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCargarCajas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBDGridBBDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCamposTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnCamposTabla)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TBDGridBBDD)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnCargarCajas)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_22)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_20)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_21)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_19)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BtnBuscarBBDD)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_18)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TBDDesBase)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_17)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDesBase_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDesBase_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDesBase_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TBDCfgCampo)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblcfgcampo_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblcfgcampo_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblcfgcampo_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbbdd_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelEx11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ShapeContainer1)
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.CbBuscarEntidad = "tipproyecto"
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_1.ContextMenuStrip = Me.CMCombo
        Me.text_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.FormattingEnabled = True
        Me.text_1.Location = New System.Drawing.Point(86, 31)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(230, 21)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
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
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(20, 35)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx11.TabIndex = 82
        Me.LabelEx11.Text = "Programa : "
        '
        'BtnBuscarBBDD
        '
        Me.BtnBuscarBBDD.Location = New System.Drawing.Point(426, 105)
        Me.BtnBuscarBBDD.Name = "BtnBuscarBBDD"
        Me.BtnBuscarBBDD.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarBBDD.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarBBDD.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarBBDD.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarBBDD.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarBBDD.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarBBDD.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarBBDD.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarBBDD.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarBBDD.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarBBDD.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarBBDD.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarBBDD.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarBBDD.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarBBDD.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarBBDD.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarBBDD.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarBBDD.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarBBDD.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarBBDD.TabIndex = 10200
        Me.BtnBuscarBBDD.Tag = "tablaBBDD"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarBBDD, "Buscar Día Pago")
        Me.BtnBuscarBBDD.Values.Text = My.Resources.Resources.cadena
        Me.BtnBuscarBBDD.Visible = False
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
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(651, 60)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(200, 20)
        Me.text_2.TabIndex = 83
        Me.text_2.Tag = "2"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(650, 44)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx1.TabIndex = 82
        Me.LabelEx1.Text = "Programa"
        '
        'TextBoxEx2
        '
        Me.TextBoxEx2.BackColor = System.Drawing.Color.White
        Me.TextBoxEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx2.CbBuscarEntidad = Nothing
        Me.TextBoxEx2.CbBuscarPosicion = 0
        Me.TextBoxEx2.CbDecimals = CType(2, Byte)
        Me.TextBoxEx2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx2.CbEsRequerido = False
        Me.TextBoxEx2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TextBoxEx2.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.TextBoxEx2.CbUserValues = Nothing
        Me.TextBoxEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx2.Location = New System.Drawing.Point(1339, 19)
        Me.TextBoxEx2.Name = "TextBoxEx2"
        Me.TextBoxEx2.Size = New System.Drawing.Size(152, 20)
        Me.TextBoxEx2.TabIndex = 83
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
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(651, 97)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(200, 20)
        Me.text_5.TabIndex = 83
        Me.text_5.Tag = "5"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(650, 81)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(37, 13)
        Me.LabelEx2.TabIndex = 82
        Me.LabelEx2.Text = "BBDD"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = Nothing
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(700, 135)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(85, 20)
        Me.text_3.TabIndex = 83
        Me.text_3.Tag = "3"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(700, 119)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx3.TabIndex = 82
        Me.LabelEx3.Text = "Fecha Prog."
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
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(789, 135)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(62, 20)
        Me.text_4.TabIndex = 83
        Me.text_4.Tag = "4"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(788, 119)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx4.TabIndex = 82
        Me.LabelEx4.Text = "Nº Versión"
        '
        'text_6
        '
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.Location = New System.Drawing.Point(789, 22)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(62, 23)
        Me.text_6.TabIndex = 84
        Me.text_6.Tag = "6"
        Me.text_6.Text = "Activo"
        Me.text_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(395, 32)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 86
        Me.text_0.Tag = "0"
        Me.text_0.Visible = False
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(322, 35)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx5.TabIndex = 82
        Me.LabelEx5.Text = "Ver : "
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.CbBuscarEntidad = "tipversionprogramas"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_7.ContextMenuStrip = Me.CMCombo
        Me.text_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.FormattingEnabled = True
        Me.text_7.Location = New System.Drawing.Point(358, 31)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(164, 21)
        Me.text_7.TabIndex = 0
        Me.text_7.Tag = "7"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = Nothing
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(23, 171)
        Me.text_10.Name = "text_10"
        Me.text_10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_10.Size = New System.Drawing.Size(176, 20)
        Me.text_10.TabIndex = 87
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
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Black
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(23, 210)
        Me.text_11.Multiline = True
        Me.text_11.Name = "text_11"
        Me.text_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_11.Size = New System.Drawing.Size(535, 73)
        Me.text_11.TabIndex = 87
        Me.text_11.Tag = "11"
        '
        'lblbbdd_3
        '
        Me.lblbbdd_3.AutoSize = True
        Me.lblbbdd_3.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_3.Location = New System.Drawing.Point(20, 155)
        Me.lblbbdd_3.Name = "lblbbdd_3"
        Me.lblbbdd_3.Size = New System.Drawing.Size(93, 13)
        Me.lblbbdd_3.TabIndex = 82
        Me.lblbbdd_3.Text = "Nombre Campo"
        Me.lblbbdd_3.Visible = False
        '
        'lblbbdd_4
        '
        Me.lblbbdd_4.AutoSize = True
        Me.lblbbdd_4.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_4.Location = New System.Drawing.Point(24, 194)
        Me.lblbbdd_4.Name = "lblbbdd_4"
        Me.lblbbdd_4.Size = New System.Drawing.Size(46, 13)
        Me.lblbbdd_4.TabIndex = 82
        Me.lblbbdd_4.Text = "Motivo"
        Me.lblbbdd_4.Visible = False
        '
        'TBDCfgCampo
        '
        Me.TBDCfgCampo.AllowArrows = False
        Me.TBDCfgCampo.AllowColSelect = False
        Me.TBDCfgCampo.AllowUpdate = False
        Me.TBDCfgCampo.AllowUpdateOnBlur = False
        Me.TBDCfgCampo.CaptionHeight = 17
        Me.TBDCfgCampo.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TBDCfgCampo.CellTipsDelay = 5
        Me.TBDCfgCampo.ColumnFooters = True
        Me.TBDCfgCampo.ExtendRightColumn = True
        Me.TBDCfgCampo.FetchRowStyles = True
        Me.TBDCfgCampo.FilterBar = True
        Me.TBDCfgCampo.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TBDCfgCampo.Images.Add(CType(resources.GetObject("TBDCfgCampo.Images"), System.Drawing.Image))
        Me.TBDCfgCampo.LinesPerRow = 1
        Me.TBDCfgCampo.Location = New System.Drawing.Point(243, 322)
        Me.TBDCfgCampo.MaintainRowCurrency = True
        Me.TBDCfgCampo.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TBDCfgCampo.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TBDCfgCampo.Name = "TBDCfgCampo"
        Me.TBDCfgCampo.PictureHeaderRow = CType(resources.GetObject("TBDCfgCampo.PictureHeaderRow"), System.Drawing.Image)
        Me.TBDCfgCampo.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TBDCfgCampo.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TBDCfgCampo.PreviewInfo.ZoomFactor = 75
        Me.TBDCfgCampo.PrintInfo.PageSettings = CType(resources.GetObject("TBDCfgCampo.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TBDCfgCampo.RowHeight = 15
        Me.TBDCfgCampo.Size = New System.Drawing.Size(210, 148)
        Me.TBDCfgCampo.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TBDCfgCampo.TabIndex = 10191
        Me.TBDCfgCampo.Text = "CfgCampo"
        Me.TBDCfgCampo.Visible = False
        Me.TBDCfgCampo.PropBag = resources.GetString("TBDCfgCampo.PropBag")
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(23, 357)
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(411, 20)
        Me.text_12.TabIndex = 87
        Me.text_12.Tag = "12"
        Me.text_12.Visible = False
        '
        'lblcfgcampo_1
        '
        Me.lblcfgcampo_1.AutoSize = True
        Me.lblcfgcampo_1.BackColor = System.Drawing.Color.Transparent
        Me.lblcfgcampo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblcfgcampo_1.Location = New System.Drawing.Point(23, 343)
        Me.lblcfgcampo_1.Name = "lblcfgcampo_1"
        Me.lblcfgcampo_1.Size = New System.Drawing.Size(64, 13)
        Me.lblcfgcampo_1.TabIndex = 82
        Me.lblcfgcampo_1.Text = "CfgCampo"
        Me.lblcfgcampo_1.Visible = False
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.White
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.CbBuscarEntidad = "tipcfgcampoestado"
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_13.ContextMenuStrip = Me.CMCombo
        Me.text_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.FormattingEnabled = True
        Me.text_13.Location = New System.Drawing.Point(438, 357)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(164, 21)
        Me.text_13.TabIndex = 0
        Me.text_13.Tag = "13"
        Me.text_13.Visible = False
        '
        'lblcfgcampo_2
        '
        Me.lblcfgcampo_2.AutoSize = True
        Me.lblcfgcampo_2.BackColor = System.Drawing.Color.Transparent
        Me.lblcfgcampo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblcfgcampo_2.Location = New System.Drawing.Point(435, 341)
        Me.lblcfgcampo_2.Name = "lblcfgcampo_2"
        Me.lblcfgcampo_2.Size = New System.Drawing.Size(105, 13)
        Me.lblcfgcampo_2.TabIndex = 82
        Me.lblcfgcampo_2.Text = "Estado CfgCampo"
        Me.lblcfgcampo_2.Visible = False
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
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Black
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(23, 394)
        Me.text_14.Multiline = True
        Me.text_14.Name = "text_14"
        Me.text_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_14.Size = New System.Drawing.Size(579, 89)
        Me.text_14.TabIndex = 87
        Me.text_14.Tag = "14"
        Me.text_14.Visible = False
        '
        'lblcfgcampo_3
        '
        Me.lblcfgcampo_3.AutoSize = True
        Me.lblcfgcampo_3.BackColor = System.Drawing.Color.Transparent
        Me.lblcfgcampo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblcfgcampo_3.Location = New System.Drawing.Point(23, 380)
        Me.lblcfgcampo_3.Name = "lblcfgcampo_3"
        Me.lblcfgcampo_3.Size = New System.Drawing.Size(46, 13)
        Me.lblcfgcampo_3.TabIndex = 82
        Me.lblcfgcampo_3.Text = "Motivo"
        Me.lblcfgcampo_3.Visible = False
        '
        'lblDesBase_1
        '
        Me.lblDesBase_1.AutoSize = True
        Me.lblDesBase_1.BackColor = System.Drawing.Color.Transparent
        Me.lblDesBase_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDesBase_1.Location = New System.Drawing.Point(22, 306)
        Me.lblDesBase_1.Name = "lblDesBase_1"
        Me.lblDesBase_1.Size = New System.Drawing.Size(99, 13)
        Me.lblDesBase_1.TabIndex = 82
        Me.lblDesBase_1.Text = "Desarrollo_Base"
        Me.lblDesBase_1.Visible = False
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
        Me.text_15.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(22, 320)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(412, 20)
        Me.text_15.TabIndex = 87
        Me.text_15.Tag = "15"
        Me.text_15.Visible = False
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.White
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.CbBuscarEntidad = "tipdesarrollobase"
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_16.ContextMenuStrip = Me.CMCombo
        Me.text_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Black
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.FormattingEnabled = True
        Me.text_16.Location = New System.Drawing.Point(437, 320)
        Me.text_16.Name = "text_16"
        Me.text_16.Size = New System.Drawing.Size(164, 21)
        Me.text_16.TabIndex = 0
        Me.text_16.Tag = "16"
        Me.text_16.Visible = False
        '
        'lblDesBase_2
        '
        Me.lblDesBase_2.AutoSize = True
        Me.lblDesBase_2.BackColor = System.Drawing.Color.Transparent
        Me.lblDesBase_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDesBase_2.Location = New System.Drawing.Point(434, 304)
        Me.lblDesBase_2.Name = "lblDesBase_2"
        Me.lblDesBase_2.Size = New System.Drawing.Size(140, 13)
        Me.lblDesBase_2.TabIndex = 82
        Me.lblDesBase_2.Text = "Estado Desarrollo_Base"
        Me.lblDesBase_2.Visible = False
        '
        'lblDesBase_3
        '
        Me.lblDesBase_3.AutoSize = True
        Me.lblDesBase_3.BackColor = System.Drawing.Color.Transparent
        Me.lblDesBase_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDesBase_3.Location = New System.Drawing.Point(459, 378)
        Me.lblDesBase_3.Name = "lblDesBase_3"
        Me.lblDesBase_3.Size = New System.Drawing.Size(46, 13)
        Me.lblDesBase_3.TabIndex = 82
        Me.lblDesBase_3.Text = "Motivo"
        Me.lblDesBase_3.Visible = False
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.White
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = Nothing
        Me.text_17.CbBuscarPosicion = 0
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(459, 394)
        Me.text_17.Name = "text_17"
        Me.text_17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_17.Size = New System.Drawing.Size(122, 20)
        Me.text_17.TabIndex = 87
        Me.text_17.Tag = "17"
        Me.text_17.Visible = False
        '
        'ILTreeview
        '
        Me.ILTreeview.ImageStream = CType(resources.GetObject("ILTreeview.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILTreeview.TransparentColor = System.Drawing.Color.Transparent
        Me.ILTreeview.Images.SetKeyName(0, "document_dirty.ico")
        Me.ILTreeview.Images.SetKeyName(1, "document_plain.ico")
        '
        'TBDDesBase
        '
        Me.TBDDesBase.AllowArrows = False
        Me.TBDDesBase.AllowColSelect = False
        Me.TBDDesBase.AllowUpdate = False
        Me.TBDDesBase.AllowUpdateOnBlur = False
        Me.TBDDesBase.CaptionHeight = 17
        Me.TBDDesBase.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TBDDesBase.CellTipsDelay = 5
        Me.TBDDesBase.ColumnFooters = True
        Me.TBDDesBase.ExtendRightColumn = True
        Me.TBDDesBase.FetchRowStyles = True
        Me.TBDDesBase.FilterBar = True
        Me.TBDDesBase.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TBDDesBase.Images.Add(CType(resources.GetObject("TBDDesBase.Images"), System.Drawing.Image))
        Me.TBDDesBase.LinesPerRow = 1
        Me.TBDDesBase.Location = New System.Drawing.Point(27, 322)
        Me.TBDDesBase.MaintainRowCurrency = True
        Me.TBDDesBase.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TBDDesBase.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TBDDesBase.Name = "TBDDesBase"
        Me.TBDDesBase.PictureHeaderRow = CType(resources.GetObject("TBDDesBase.PictureHeaderRow"), System.Drawing.Image)
        Me.TBDDesBase.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TBDDesBase.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TBDDesBase.PreviewInfo.ZoomFactor = 75
        Me.TBDDesBase.PrintInfo.PageSettings = CType(resources.GetObject("TBDDesBase.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TBDDesBase.RowHeight = 15
        Me.TBDDesBase.Size = New System.Drawing.Size(210, 148)
        Me.TBDDesBase.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TBDDesBase.TabIndex = 10191
        Me.TBDDesBase.Text = "Desarrollo_Base"
        Me.TBDDesBase.Visible = False
        Me.TBDDesBase.PropBag = resources.GetString("TBDDesBase.PropBag")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RSBBDD, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(869, 552)
        Me.ShapeContainer1.TabIndex = 85
        Me.ShapeContainer1.TabStop = False
        '
        'RSBBDD
        '
        Me.RSBBDD.Location = New System.Drawing.Point(12, 75)
        Me.RSBBDD.Name = "RectangleShape3"
        Me.RSBBDD.Size = New System.Drawing.Size(595, 60)
        Me.RSBBDD.Visible = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(12, 22)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(595, 39)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(641, 16)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(214, 151)
        '
        'lblbbdd_6
        '
        Me.lblbbdd_6.AutoSize = True
        Me.lblbbdd_6.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_6.Location = New System.Drawing.Point(453, 90)
        Me.lblbbdd_6.Name = "lblbbdd_6"
        Me.lblbbdd_6.Size = New System.Drawing.Size(38, 13)
        Me.lblbbdd_6.TabIndex = 10201
        Me.lblbbdd_6.Text = "Tabla"
        Me.lblbbdd_6.Visible = False
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.White
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.CbBuscarEntidad = "tipbbddestado"
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_9.ContextMenuStrip = Me.CMCombo
        Me.text_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Black
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.FormattingEnabled = True
        Me.text_9.Location = New System.Drawing.Point(257, 105)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(164, 21)
        Me.text_9.TabIndex = 10195
        Me.text_9.Tag = "9"
        Me.text_9.Visible = False
        '
        'text_18
        '
        Me.text_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_18.CbBuscarEntidad = "tablaBBDD"
        Me.text_18.CbBuscarPosicion = 0
        Me.text_18.CbDecimals = CType(2, Byte)
        Me.text_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_18.CbEsRequerido = False
        Me.text_18.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(63, 106)
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(43, 20)
        Me.text_18.TabIndex = 10199
        Me.text_18.Tag = "18"
        Me.text_18.Visible = False
        '
        'lblbbdd_1
        '
        Me.lblbbdd_1.AutoSize = True
        Me.lblbbdd_1.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_1.Location = New System.Drawing.Point(21, 90)
        Me.lblbbdd_1.Name = "lblbbdd_1"
        Me.lblbbdd_1.Size = New System.Drawing.Size(34, 13)
        Me.lblbbdd_1.TabIndex = 10197
        Me.lblbbdd_1.Text = "Tipo "
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.CbBuscarEntidad = "tipbbdd"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_8.ContextMenuStrip = Me.CMCombo
        Me.text_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.FormattingEnabled = True
        Me.text_8.Location = New System.Drawing.Point(22, 105)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(230, 21)
        Me.text_8.TabIndex = 10196
        Me.text_8.Tag = "8"
        '
        'lblbbdd_2
        '
        Me.lblbbdd_2.AutoSize = True
        Me.lblbbdd_2.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_2.Location = New System.Drawing.Point(254, 88)
        Me.lblbbdd_2.Name = "lblbbdd_2"
        Me.lblbbdd_2.Size = New System.Drawing.Size(51, 13)
        Me.lblbbdd_2.TabIndex = 10198
        Me.lblbbdd_2.Text = "Estado  "
        Me.lblbbdd_2.Visible = False
        '
        'lblbbdd_5
        '
        Me.lblbbdd_5.AutoSize = True
        Me.lblbbdd_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.lblbbdd_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_5.Location = New System.Drawing.Point(18, 70)
        Me.lblbbdd_5.Name = "lblbbdd_5"
        Me.lblbbdd_5.Size = New System.Drawing.Size(46, 13)
        Me.lblbbdd_5.TabIndex = 10197
        Me.lblbbdd_5.Text = "BBDD : "
        '
        'text_19
        '
        Me.text_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_19.CbBuscarEntidad = "tablaBBDD"
        Me.text_19.CbBuscarPosicion = 1
        Me.text_19.CbDecimals = CType(2, Byte)
        Me.text_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_19.CbEsRequerido = False
        Me.text_19.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_19.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Red
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(454, 106)
        Me.text_19.Name = "text_19"
        Me.text_19.ReadOnly = True
        Me.text_19.Size = New System.Drawing.Size(149, 20)
        Me.text_19.TabIndex = 10202
        Me.text_19.Tag = "19"
        Me.text_19.Visible = False
        '
        'lblbbdd_8
        '
        Me.lblbbdd_8.AutoSize = True
        Me.lblbbdd_8.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_8.Location = New System.Drawing.Point(326, 155)
        Me.lblbbdd_8.Name = "lblbbdd_8"
        Me.lblbbdd_8.Size = New System.Drawing.Size(56, 13)
        Me.lblbbdd_8.TabIndex = 82
        Me.lblbbdd_8.Text = "Longitud"
        Me.lblbbdd_8.Visible = False
        '
        'text_21
        '
        Me.text_21.BackColor = System.Drawing.Color.White
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_21.CbBuscarEntidad = Nothing
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbDecimals = CType(2, Byte)
        Me.text_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_21.CbEsRequerido = False
        Me.text_21.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.Minusculas
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Black
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(329, 171)
        Me.text_21.Name = "text_21"
        Me.text_21.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_21.Size = New System.Drawing.Size(50, 20)
        Me.text_21.TabIndex = 87
        Me.text_21.Tag = "21"
        Me.text_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_20
        '
        Me.text_20.BackColor = System.Drawing.Color.White
        Me.text_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.CbBuscarEntidad = "tipdatocampo"
        Me.text_20.CbBuscarPosicion = 0
        Me.text_20.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Minusculas
        Me.text_20.ContextMenuStrip = Me.CMCombo
        Me.text_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Black
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.FormattingEnabled = True
        Me.text_20.Location = New System.Drawing.Point(205, 170)
        Me.text_20.Name = "text_20"
        Me.text_20.Size = New System.Drawing.Size(114, 21)
        Me.text_20.TabIndex = 10203
        Me.text_20.Tag = "20"
        '
        'lblbbdd_7
        '
        Me.lblbbdd_7.AutoSize = True
        Me.lblbbdd_7.BackColor = System.Drawing.Color.Transparent
        Me.lblbbdd_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbbdd_7.Location = New System.Drawing.Point(202, 155)
        Me.lblbbdd_7.Name = "lblbbdd_7"
        Me.lblbbdd_7.Size = New System.Drawing.Size(103, 13)
        Me.lblbbdd_7.TabIndex = 82
        Me.lblbbdd_7.Text = "Tipo Dato Campo"
        Me.lblbbdd_7.Visible = False
        '
        'text_22
        '
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.Location = New System.Drawing.Point(394, 168)
        Me.text_22.Name = "text_22"
        Me.text_22.Size = New System.Drawing.Size(159, 23)
        Me.text_22.TabIndex = 10204
        Me.text_22.Tag = "22"
        Me.text_22.Text = "Permitir Valores Nulos"
        Me.text_22.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'BtnCargarCajas
        '
        Me.BtnCargarCajas.Location = New System.Drawing.Point(528, 31)
        Me.BtnCargarCajas.Name = "BtnCargarCajas"
        Me.BtnCargarCajas.Size = New System.Drawing.Size(77, 21)
        Me.BtnCargarCajas.TabIndex = 21221
        Me.BtnCargarCajas.Values.Text = "Cargar Cajas"
        '
        'TBDGridBBDD
        '
        Me.TBDGridBBDD.AllowArrows = False
        Me.TBDGridBBDD.AllowColSelect = False
        Me.TBDGridBBDD.AllowUpdate = False
        Me.TBDGridBBDD.AllowUpdateOnBlur = False
        Me.TBDGridBBDD.CaptionHeight = 17
        Me.TBDGridBBDD.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TBDGridBBDD.CellTipsDelay = 5
        Me.TBDGridBBDD.ColumnFooters = True
        Me.TBDGridBBDD.ExtendRightColumn = True
        Me.TBDGridBBDD.FetchRowStyles = True
        Me.TBDGridBBDD.FilterBar = True
        Me.TBDGridBBDD.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TBDGridBBDD.Images.Add(CType(resources.GetObject("TBDGridBBDD.Images"), System.Drawing.Image))
        Me.TBDGridBBDD.LinesPerRow = 1
        Me.TBDGridBBDD.Location = New System.Drawing.Point(21, 304)
        Me.TBDGridBBDD.MaintainRowCurrency = True
        Me.TBDGridBBDD.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TBDGridBBDD.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TBDGridBBDD.Name = "TBDGridBBDD"
        Me.TBDGridBBDD.PictureHeaderRow = CType(resources.GetObject("TBDGridBBDD.PictureHeaderRow"), System.Drawing.Image)
        Me.TBDGridBBDD.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TBDGridBBDD.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TBDGridBBDD.PreviewInfo.ZoomFactor = 75
        Me.TBDGridBBDD.PrintInfo.PageSettings = CType(resources.GetObject("TBDGridBBDD.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TBDGridBBDD.RowHeight = 15
        Me.TBDGridBBDD.Size = New System.Drawing.Size(537, 179)
        Me.TBDGridBBDD.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TBDGridBBDD.TabIndex = 21222
        Me.TBDGridBBDD.Text = "Desarrollo_Base"
        Me.TBDGridBBDD.Visible = False
        Me.TBDGridBBDD.PropBag = resources.GetString("TBDGridBBDD.PropBag")
        '
        'BtnCamposTabla
        '
        Me.BtnCamposTabla.Location = New System.Drawing.Point(499, 131)
        Me.BtnCamposTabla.Name = "BtnCamposTabla"
        Me.BtnCamposTabla.Size = New System.Drawing.Size(104, 21)
        Me.BtnCamposTabla.TabIndex = 21221
        Me.BtnCamposTabla.Values.Text = "Ver Campos Tabla"
        Me.BtnCamposTabla.Visible = False
        '
        'VersionProgramas_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 594)
        Me.Name = "VersionProgramas_F_General"
        Me.Text = "VersionProgramas_F_General"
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
        CType(Me.BtnBuscarBBDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBDCfgCampo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBDDesBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCargarCajas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBDGridBBDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCamposTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents text_1 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents text_6 As CLPCheckBox.CheckBoxEx
    Friend WithEvents TextBoxEx2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_7 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents lblbbdd_4 As CLPLabel.LabelEx
    Friend WithEvents lblbbdd_3 As CLPLabel.LabelEx
    Friend WithEvents text_11 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents lblcfgcampo_2 As CLPLabel.LabelEx
    Friend WithEvents text_13 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_12 As CLPTextBox.TextBoxEx
    Friend WithEvents lblcfgcampo_1 As CLPLabel.LabelEx
    Friend WithEvents TBDCfgCampo As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents text_14 As CLPTextBox.TextBoxEx
    Friend WithEvents lblcfgcampo_3 As CLPLabel.LabelEx
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents lblDesBase_1 As CLPLabel.LabelEx
    Friend WithEvents lblDesBase_3 As CLPLabel.LabelEx
    Friend WithEvents text_15 As CLPTextBox.TextBoxEx
    Friend WithEvents lblDesBase_2 As CLPLabel.LabelEx
    Friend WithEvents text_16 As CLPComboBox.ComboBoxEx
    Friend WithEvents ILTreeview As System.Windows.Forms.ImageList
    Friend WithEvents TBDDesBase As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_19 As CLPTextBox.TextBoxEx
    Friend WithEvents lblbbdd_5 As CLPLabel.LabelEx
    Friend WithEvents lblbbdd_6 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarBBDD As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_9 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_18 As CLPTextBox.TextBoxEx
    Friend WithEvents lblbbdd_1 As CLPLabel.LabelEx
    Friend WithEvents text_8 As CLPComboBox.ComboBoxEx
    Friend WithEvents lblbbdd_2 As CLPLabel.LabelEx
    Friend WithEvents RSBBDD As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_21 As CLPTextBox.TextBoxEx
    Friend WithEvents lblbbdd_8 As CLPLabel.LabelEx
    Friend WithEvents lblbbdd_7 As CLPLabel.LabelEx
    Friend WithEvents text_20 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_22 As CLPCheckBox.CheckBoxEx
    Friend WithEvents BtnCargarCajas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TBDGridBBDD As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents BtnCamposTabla As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
