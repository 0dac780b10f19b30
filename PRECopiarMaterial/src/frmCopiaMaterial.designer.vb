Partial Class frmCopiaMaterial
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopiaMaterial))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCopMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.NomMaterial = New CLPTextBox.TextBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.BtnSubFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMtrFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMtrTipo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.subfamilia_des = New CLPTextBox.TextBoxEx
        Me.mtrfamilia_des = New CLPTextBox.TextBoxEx
        Me.mtrtipo_des = New CLPTextBox.TextBoxEx
        Me.mtrfamilia_id = New CLPTextBox.TextBoxEx
        Me.subfamilia_id = New CLPTextBox.TextBoxEx
        Me.mtrtipo_id = New CLPTextBox.TextBoxEx
        Me.LabelEx79 = New CLPLabel.LabelEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.chkCodeBar = New CLPCheckBox.CheckBoxEx
        Me.LabelEx75 = New CLPLabel.LabelEx
        Me.LabelEx74 = New CLPLabel.LabelEx
        Me.LabelEx72 = New CLPLabel.LabelEx
        Me.PrecioCoste = New CLPTextBox.TextBoxEx
        Me.LabelEx71 = New CLPLabel.LabelEx
        Me.VentaMasIva = New CLPTextBox.TextBoxEx
        Me.LabelIva = New CLPLabel.LabelEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.PrecioVenta = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.Iva = New CLPComboBox.ComboBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.Almacen_Stock = New CLPTextBox.TextBoxEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.Almacen_PtoPedido = New CLPCheckBox.CheckBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.Almacen_StockNegativo = New CLPCheckBox.CheckBoxEx
        Me.Almacen_GestionNSerie = New CLPCheckBox.CheckBoxEx
        Me.Almacen_Inventariado = New CLPCheckBox.CheckBoxEx
        Me.Almacen_Predetermiando = New CLPCheckBox.CheckBoxEx
        Me.Almacen_Nombre = New CLPTextBox.TextBoxEx
        Me.BtnBuscarAlmacen_Material = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx77 = New CLPLabel.LabelEx
        Me.Almacen_Id = New CLPTextBox.TextBoxEx
        Me.LabelEx98 = New CLPLabel.LabelEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.Almacen_LoteMinimo = New CLPTextBox.TextBoxEx
        Me.Almacen_StockSeguridad = New CLPTextBox.TextBoxEx
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.TxtFactor = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.txtReferencia = New CLPTextBox.TextBoxEx
        Me.chkEnAlmacen = New CLPCheckBox.CheckBoxEx
        Me.GCSedes = New DevExpress.XtraGrid.GridControl
        Me.GVSedes = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.cmbUdVenta = New CLPComboBox.ComboBoxEx
        Me.cmbUdInterna = New CLPComboBox.ComboBoxEx
        Me.cmbUdCompra = New CLPComboBox.ComboBoxEx
        Me.chkUdVenta = New CLPCheckBox.CheckBoxEx
        Me.chkUdInterna = New CLPCheckBox.CheckBoxEx
        Me.chkUdCompra = New CLPCheckBox.CheckBoxEx
        Me.AbrTalla = New CLPTextBox.TextBoxEx
        Me.cmbtejido = New CLPComboBox.ComboBoxEx
        Me.chkmattalcol_19 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_18 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_17 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_16 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_15 = New CLPCheckBox.CheckBoxEx
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmbComposicion = New CLPComboBox.ComboBoxEx
        Me.nomColor = New CLPTextBox.TextBoxEx
        Me.idColor = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.BtnColor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.nomtalla = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.BtTalla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.idtalla = New CLPTextBox.TextBoxEx
        Me.LabelEx41 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.grupotalla = New CLPTextBox.TextBoxEx
        Me.TxtProveedor_1 = New CLPTextBox.TextBoxEx
        Me.TxtProveedor_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.BtnProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TextBoxEx3 = New CLPTextBox.TextBoxEx
        Me.Panel1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCopMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMtrFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GCSedes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSedes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(922, 25)
        Me.Panel1.TabIndex = 0
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCopMaterial)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlToolBar
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(922, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RadialCenter
        Me.KryptonPanelToolBarFicha.TabIndex = 15
        '
        'TBtnCopMaterial
        '
        Me.TBtnCopMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCopMaterial.Location = New System.Drawing.Point(131, 1)
        Me.TBtnCopMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCopMaterial.Name = "TBtnCopMaterial"
        Me.TBtnCopMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCopMaterial.Size = New System.Drawing.Size(108, 22)
        Me.TBtnCopMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCopMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCopMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCopMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCopMaterial.StateCommon.Back.Image = CType(resources.GetObject("TBtnCopMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCopMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCopMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCopMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCopMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCopMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCopMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCopMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCopMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCopMaterial.StateNormal.Back.Image = CType(resources.GetObject("TBtnCopMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCopMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCopMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCopMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCopMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCopMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCopMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCopMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCopMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCopMaterial.StatePressed.Back.Image = CType(resources.GetObject("TBtnCopMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCopMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCopMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCopMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCopMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCopMaterial.TabIndex = 6
        Me.TBtnCopMaterial.Values.Text = "Copiar Material"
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
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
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
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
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
        'NomMaterial
        '
        Me.NomMaterial.BackColor = System.Drawing.Color.White
        Me.NomMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.NomMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomMaterial.CbBuscarEntidad = Nothing
        Me.NomMaterial.CbBuscarPosicion = 0
        Me.NomMaterial.CbDecimals = CType(2, Byte)
        Me.NomMaterial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.NomMaterial.CbEsRequerido = False
        Me.NomMaterial.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.NomMaterial.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.NomMaterial.CbUserValues = Nothing
        Me.NomMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.NomMaterial.ForeColor = System.Drawing.Color.Black
        Me.NomMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.NomMaterial.Location = New System.Drawing.Point(22, 36)
        Me.NomMaterial.Multiline = True
        Me.NomMaterial.Name = "NomMaterial"
        Me.NomMaterial.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NomMaterial.Size = New System.Drawing.Size(582, 48)
        Me.NomMaterial.TabIndex = 0
        Me.NomMaterial.Tag = "1"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(25, 21)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx7.TabIndex = 10174
        Me.LabelEx7.Text = "Descripción"
        '
        'BtnSubFamilia
        '
        Me.BtnSubFamilia.Location = New System.Drawing.Point(36, 182)
        Me.BtnSubFamilia.Name = "BtnSubFamilia"
        Me.BtnSubFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnSubFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnSubFamilia.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnSubFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.TabIndex = 10191
        Me.BtnSubFamilia.Tag = "SUBFAMILIA"
        Me.BtnSubFamilia.Values.Text = ""
        '
        'BtnMtrFamilia
        '
        Me.BtnMtrFamilia.Location = New System.Drawing.Point(36, 151)
        Me.BtnMtrFamilia.Name = "BtnMtrFamilia"
        Me.BtnMtrFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrFamilia.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrFamilia.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMtrFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.TabIndex = 10192
        Me.BtnMtrFamilia.Tag = "MTRFAMILIA"
        Me.BtnMtrFamilia.Values.Text = ""
        '
        'BtnMtrTipo
        '
        Me.BtnMtrTipo.Location = New System.Drawing.Point(36, 115)
        Me.BtnMtrTipo.Name = "BtnMtrTipo"
        Me.BtnMtrTipo.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrTipo.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrTipo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMtrTipo.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.TabIndex = 10193
        Me.BtnMtrTipo.Tag = "MTRTIPO"
        Me.BtnMtrTipo.Values.Text = ""
        '
        'subfamilia_des
        '
        Me.subfamilia_des.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_des.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_des.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.subfamilia_des.CbBuscarEntidad = "subfamilia"
        Me.subfamilia_des.CbBuscarPosicion = 1
        Me.subfamilia_des.CbDecimals = CType(2, Byte)
        Me.subfamilia_des.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.subfamilia_des.CbEsRequerido = False
        Me.subfamilia_des.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.subfamilia_des.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.subfamilia_des.CbUserValues = Nothing
        Me.subfamilia_des.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.subfamilia_des.ForeColor = System.Drawing.Color.Red
        Me.subfamilia_des.ForeColorDisabled = System.Drawing.Color.Red
        Me.subfamilia_des.Location = New System.Drawing.Point(65, 184)
        Me.subfamilia_des.Name = "subfamilia_des"
        Me.subfamilia_des.ReadOnly = True
        Me.subfamilia_des.Size = New System.Drawing.Size(326, 20)
        Me.subfamilia_des.TabIndex = 6
        Me.subfamilia_des.Tag = "27"
        '
        'mtrfamilia_des
        '
        Me.mtrfamilia_des.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_des.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_des.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrfamilia_des.CbBuscarEntidad = "mtrfamilia"
        Me.mtrfamilia_des.CbBuscarPosicion = 1
        Me.mtrfamilia_des.CbDecimals = CType(2, Byte)
        Me.mtrfamilia_des.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrfamilia_des.CbEsRequerido = False
        Me.mtrfamilia_des.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.mtrfamilia_des.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.mtrfamilia_des.CbUserValues = Nothing
        Me.mtrfamilia_des.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrfamilia_des.ForeColor = System.Drawing.Color.Red
        Me.mtrfamilia_des.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrfamilia_des.Location = New System.Drawing.Point(65, 150)
        Me.mtrfamilia_des.Name = "mtrfamilia_des"
        Me.mtrfamilia_des.ReadOnly = True
        Me.mtrfamilia_des.Size = New System.Drawing.Size(326, 20)
        Me.mtrfamilia_des.TabIndex = 4
        Me.mtrfamilia_des.Tag = "26"
        '
        'mtrtipo_des
        '
        Me.mtrtipo_des.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_des.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_des.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_des.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_des.CbBuscarPosicion = 1
        Me.mtrtipo_des.CbDecimals = CType(2, Byte)
        Me.mtrtipo_des.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_des.CbEsRequerido = False
        Me.mtrtipo_des.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.mtrtipo_des.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.mtrtipo_des.CbUserValues = Nothing
        Me.mtrtipo_des.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_des.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_des.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_des.Location = New System.Drawing.Point(65, 114)
        Me.mtrtipo_des.Name = "mtrtipo_des"
        Me.mtrtipo_des.ReadOnly = True
        Me.mtrtipo_des.Size = New System.Drawing.Size(326, 20)
        Me.mtrtipo_des.TabIndex = 2
        Me.mtrtipo_des.Tag = "25"
        '
        'mtrfamilia_id
        '
        Me.mtrfamilia_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_id.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrfamilia_id.CbBuscarEntidad = "mtrfamilia"
        Me.mtrfamilia_id.CbBuscarPosicion = 0
        Me.mtrfamilia_id.CbDecimals = CType(2, Byte)
        Me.mtrfamilia_id.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrfamilia_id.CbEsRequerido = False
        Me.mtrfamilia_id.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.mtrfamilia_id.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.mtrfamilia_id.CbUserValues = Nothing
        Me.mtrfamilia_id.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrfamilia_id.ForeColor = System.Drawing.Color.Red
        Me.mtrfamilia_id.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrfamilia_id.Location = New System.Drawing.Point(65, 150)
        Me.mtrfamilia_id.Name = "mtrfamilia_id"
        Me.mtrfamilia_id.ReadOnly = True
        Me.mtrfamilia_id.Size = New System.Drawing.Size(54, 20)
        Me.mtrfamilia_id.TabIndex = 3
        Me.mtrfamilia_id.Tag = "3"
        '
        'subfamilia_id
        '
        Me.subfamilia_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_id.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.subfamilia_id.CbBuscarEntidad = "subfamilia"
        Me.subfamilia_id.CbBuscarPosicion = 0
        Me.subfamilia_id.CbDecimals = CType(2, Byte)
        Me.subfamilia_id.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.subfamilia_id.CbEsRequerido = False
        Me.subfamilia_id.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.subfamilia_id.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.subfamilia_id.CbUserValues = Nothing
        Me.subfamilia_id.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.subfamilia_id.ForeColor = System.Drawing.Color.Red
        Me.subfamilia_id.ForeColorDisabled = System.Drawing.Color.Red
        Me.subfamilia_id.Location = New System.Drawing.Point(104, 184)
        Me.subfamilia_id.Name = "subfamilia_id"
        Me.subfamilia_id.ReadOnly = True
        Me.subfamilia_id.Size = New System.Drawing.Size(54, 20)
        Me.subfamilia_id.TabIndex = 5
        Me.subfamilia_id.Tag = "18"
        '
        'mtrtipo_id
        '
        Me.mtrtipo_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_id.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_id.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_id.CbBuscarPosicion = 0
        Me.mtrtipo_id.CbDecimals = CType(2, Byte)
        Me.mtrtipo_id.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_id.CbEsRequerido = False
        Me.mtrtipo_id.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.mtrtipo_id.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.mtrtipo_id.CbUserValues = Nothing
        Me.mtrtipo_id.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_id.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_id.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_id.Location = New System.Drawing.Point(65, 114)
        Me.mtrtipo_id.Name = "mtrtipo_id"
        Me.mtrtipo_id.ReadOnly = True
        Me.mtrtipo_id.Size = New System.Drawing.Size(54, 20)
        Me.mtrtipo_id.TabIndex = 1
        Me.mtrtipo_id.Tag = "2"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx79.Location = New System.Drawing.Point(32, 87)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx79.TabIndex = 10183
        Me.LabelEx79.Text = "Datos Material"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(65, 100)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx25.TabIndex = 10184
        Me.LabelEx25.Text = "Tipo"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(65, 170)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx4.TabIndex = 10182
        Me.LabelEx4.Text = "Subfamilia "
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(65, 136)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx3.TabIndex = 10181
        Me.LabelEx3.Text = "Familia"
        '
        'chkCodeBar
        '
        Me.chkCodeBar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkCodeBar.Location = New System.Drawing.Point(611, 61)
        Me.chkCodeBar.Name = "chkCodeBar"
        Me.chkCodeBar.Size = New System.Drawing.Size(165, 23)
        Me.chkCodeBar.TabIndex = 10197
        Me.chkCodeBar.Text = "Generar Código de Barras"
        Me.chkCodeBar.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx75.Location = New System.Drawing.Point(576, 133)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx75.TabIndex = 10208
        Me.LabelEx75.Text = "€"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx74.Location = New System.Drawing.Point(576, 107)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx74.TabIndex = 10207
        Me.LabelEx74.Text = "€"
        '
        'LabelEx72
        '
        Me.LabelEx72.AutoSize = True
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(576, 186)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx72.TabIndex = 10206
        Me.LabelEx72.Text = "€"
        '
        'PrecioCoste
        '
        Me.PrecioCoste.BackColor = System.Drawing.Color.White
        Me.PrecioCoste.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PrecioCoste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrecioCoste.CausesValidation = False
        Me.PrecioCoste.CbBuscarEntidad = Nothing
        Me.PrecioCoste.CbBuscarPosicion = 0
        Me.PrecioCoste.CbDecimals = CType(2, Byte)
        Me.PrecioCoste.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.PrecioCoste.CbEsRequerido = False
        Me.PrecioCoste.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.PrecioCoste.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.PrecioCoste.CbUserValues = Nothing
        Me.PrecioCoste.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PrecioCoste.ForeColor = System.Drawing.Color.Black
        Me.PrecioCoste.ForeColorDisabled = System.Drawing.Color.Red
        Me.PrecioCoste.Location = New System.Drawing.Point(491, 105)
        Me.PrecioCoste.MaxLength = 10
        Me.PrecioCoste.Name = "PrecioCoste"
        Me.PrecioCoste.Size = New System.Drawing.Size(85, 20)
        Me.PrecioCoste.TabIndex = 8
        Me.PrecioCoste.Tag = "21"
        Me.PrecioCoste.Text = "0"
        Me.PrecioCoste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(417, 109)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx71.TabIndex = 10204
        Me.LabelEx71.Text = "Coste"
        '
        'VentaMasIva
        '
        Me.VentaMasIva.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.VentaMasIva.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.VentaMasIva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VentaMasIva.CausesValidation = False
        Me.VentaMasIva.CbBuscarEntidad = Nothing
        Me.VentaMasIva.CbBuscarPosicion = 0
        Me.VentaMasIva.CbDecimals = CType(2, Byte)
        Me.VentaMasIva.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.VentaMasIva.CbEsRequerido = False
        Me.VentaMasIva.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.VentaMasIva.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.VentaMasIva.CbUserValues = Nothing
        Me.VentaMasIva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.VentaMasIva.ForeColor = System.Drawing.Color.Red
        Me.VentaMasIva.ForeColorDisabled = System.Drawing.Color.Red
        Me.VentaMasIva.Location = New System.Drawing.Point(491, 184)
        Me.VentaMasIva.MaxLength = 10
        Me.VentaMasIva.Name = "VentaMasIva"
        Me.VentaMasIva.ReadOnly = True
        Me.VentaMasIva.Size = New System.Drawing.Size(85, 20)
        Me.VentaMasIva.TabIndex = 9
        Me.VentaMasIva.Tag = "20"
        Me.VentaMasIva.Text = "0"
        Me.VentaMasIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelIva
        '
        Me.LabelIva.AutoSize = True
        Me.LabelIva.BackColor = System.Drawing.Color.Transparent
        Me.LabelIva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelIva.Location = New System.Drawing.Point(417, 183)
        Me.LabelIva.Name = "LabelIva"
        Me.LabelIva.Size = New System.Drawing.Size(71, 13)
        Me.LabelIva.TabIndex = 10202
        Me.LabelIva.Text = "Venta+ Iva"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(417, 159)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx17.TabIndex = 10205
        Me.LabelEx17.Text = "Iva"
        '
        'PrecioVenta
        '
        Me.PrecioVenta.BackColor = System.Drawing.Color.White
        Me.PrecioVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PrecioVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrecioVenta.CausesValidation = False
        Me.PrecioVenta.CbBuscarEntidad = Nothing
        Me.PrecioVenta.CbBuscarPosicion = 0
        Me.PrecioVenta.CbDecimals = CType(2, Byte)
        Me.PrecioVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.PrecioVenta.CbEsRequerido = False
        Me.PrecioVenta.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.PrecioVenta.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.PrecioVenta.CbUserValues = Nothing
        Me.PrecioVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PrecioVenta.ForeColor = System.Drawing.Color.Black
        Me.PrecioVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.PrecioVenta.Location = New System.Drawing.Point(491, 130)
        Me.PrecioVenta.MaxLength = 10
        Me.PrecioVenta.Name = "PrecioVenta"
        Me.PrecioVenta.Size = New System.Drawing.Size(85, 20)
        Me.PrecioVenta.TabIndex = 7
        Me.PrecioVenta.Tag = "10"
        Me.PrecioVenta.Text = "0"
        Me.PrecioVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(417, 131)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx12.TabIndex = 10203
        Me.LabelEx12.Text = "Venta"
        '
        'Iva
        '
        Me.Iva.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Iva.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Iva.BackColor = System.Drawing.Color.White
        Me.Iva.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Iva.CbBuscarEntidad = "tipiva"
        Me.Iva.CbBuscarPosicion = 0
        Me.Iva.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.Iva.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Iva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Iva.ForeColor = System.Drawing.Color.Black
        Me.Iva.ForeColorDisabled = System.Drawing.Color.Red
        Me.Iva.FormattingEnabled = True
        Me.Iva.Location = New System.Drawing.Point(492, 157)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(84, 21)
        Me.Iva.TabIndex = 10
        Me.Iva.Tag = "11"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(415, 87)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx1.TabIndex = 10183
        Me.LabelEx1.Text = "Precio"
        '
        'Almacen_Stock
        '
        Me.Almacen_Stock.BackColor = System.Drawing.Color.White
        Me.Almacen_Stock.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_Stock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_Stock.CbBuscarEntidad = Nothing
        Me.Almacen_Stock.CbBuscarPosicion = 0
        Me.Almacen_Stock.CbDecimals = CType(2, Byte)
        Me.Almacen_Stock.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_Stock.CbEsRequerido = False
        Me.Almacen_Stock.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.Almacen_Stock.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.Almacen_Stock.CbUserValues = Nothing
        Me.Almacen_Stock.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_Stock.ForeColor = System.Drawing.Color.Black
        Me.Almacen_Stock.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_Stock.Location = New System.Drawing.Point(519, 370)
        Me.Almacen_Stock.MaxLength = 50
        Me.Almacen_Stock.Name = "Almacen_Stock"
        Me.Almacen_Stock.Size = New System.Drawing.Size(43, 20)
        Me.Almacen_Stock.TabIndex = 22
        Me.Almacen_Stock.Tag = "10"
        Me.Almacen_Stock.Text = "0"
        Me.Almacen_Stock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(414, 372)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx32.TabIndex = 10220
        Me.LabelEx32.Text = "Stock "
        '
        'Almacen_PtoPedido
        '
        Me.Almacen_PtoPedido.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Almacen_PtoPedido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_PtoPedido.Location = New System.Drawing.Point(417, 327)
        Me.Almacen_PtoPedido.Name = "Almacen_PtoPedido"
        Me.Almacen_PtoPedido.Size = New System.Drawing.Size(183, 23)
        Me.Almacen_PtoPedido.TabIndex = 21
        Me.Almacen_PtoPedido.Tag = "9"
        Me.Almacen_PtoPedido.Text = "Gestión Por Punto de Pedido"
        Me.Almacen_PtoPedido.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(37, 217)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(104, 13)
        Me.LabelEx15.TabIndex = 10225
        Me.LabelEx15.Text = "Sede - Almacen : "
        '
        'Almacen_StockNegativo
        '
        Me.Almacen_StockNegativo.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Almacen_StockNegativo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_StockNegativo.Location = New System.Drawing.Point(417, 281)
        Me.Almacen_StockNegativo.Name = "Almacen_StockNegativo"
        Me.Almacen_StockNegativo.Size = New System.Drawing.Size(104, 23)
        Me.Almacen_StockNegativo.TabIndex = 19
        Me.Almacen_StockNegativo.Tag = "8"
        Me.Almacen_StockNegativo.Text = "Stock Negativo"
        Me.Almacen_StockNegativo.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Almacen_GestionNSerie
        '
        Me.Almacen_GestionNSerie.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Almacen_GestionNSerie.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_GestionNSerie.Location = New System.Drawing.Point(417, 258)
        Me.Almacen_GestionNSerie.Name = "Almacen_GestionNSerie"
        Me.Almacen_GestionNSerie.Size = New System.Drawing.Size(117, 23)
        Me.Almacen_GestionNSerie.TabIndex = 18
        Me.Almacen_GestionNSerie.Tag = "7"
        Me.Almacen_GestionNSerie.Text = "Gestión Nº Serie"
        Me.Almacen_GestionNSerie.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Almacen_Inventariado
        '
        Me.Almacen_Inventariado.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Almacen_Inventariado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_Inventariado.Location = New System.Drawing.Point(417, 304)
        Me.Almacen_Inventariado.Name = "Almacen_Inventariado"
        Me.Almacen_Inventariado.Size = New System.Drawing.Size(104, 23)
        Me.Almacen_Inventariado.TabIndex = 20
        Me.Almacen_Inventariado.Tag = "6"
        Me.Almacen_Inventariado.Text = "Inventariado"
        Me.Almacen_Inventariado.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Almacen_Predetermiando
        '
        Me.Almacen_Predetermiando.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Almacen_Predetermiando.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_Predetermiando.Location = New System.Drawing.Point(417, 235)
        Me.Almacen_Predetermiando.Name = "Almacen_Predetermiando"
        Me.Almacen_Predetermiando.Size = New System.Drawing.Size(113, 23)
        Me.Almacen_Predetermiando.TabIndex = 17
        Me.Almacen_Predetermiando.Tag = "5"
        Me.Almacen_Predetermiando.Text = "Predeterminado"
        Me.Almacen_Predetermiando.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'Almacen_Nombre
        '
        Me.Almacen_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_Nombre.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_Nombre.CbBuscarEntidad = "almmat"
        Me.Almacen_Nombre.CbBuscarPosicion = 1
        Me.Almacen_Nombre.CbDecimals = CType(2, Byte)
        Me.Almacen_Nombre.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_Nombre.CbEsRequerido = False
        Me.Almacen_Nombre.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.Almacen_Nombre.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.Almacen_Nombre.CbUserValues = Nothing
        Me.Almacen_Nombre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_Nombre.ForeColor = System.Drawing.Color.Red
        Me.Almacen_Nombre.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_Nombre.Location = New System.Drawing.Point(69, 237)
        Me.Almacen_Nombre.Name = "Almacen_Nombre"
        Me.Almacen_Nombre.ReadOnly = True
        Me.Almacen_Nombre.Size = New System.Drawing.Size(322, 20)
        Me.Almacen_Nombre.TabIndex = 14
        Me.Almacen_Nombre.Tag = "11"
        '
        'BtnBuscarAlmacen_Material
        '
        Me.BtnBuscarAlmacen_Material.Location = New System.Drawing.Point(35, 236)
        Me.BtnBuscarAlmacen_Material.Name = "BtnBuscarAlmacen_Material"
        Me.BtnBuscarAlmacen_Material.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen_Material.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen_Material.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen_Material.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.TabIndex = 10228
        Me.BtnBuscarAlmacen_Material.Tag = "ALMACEN"
        Me.BtnBuscarAlmacen_Material.Values.Text = ""
        '
        'LabelEx77
        '
        Me.LabelEx77.AutoSize = True
        Me.LabelEx77.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx77.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx77.Location = New System.Drawing.Point(66, 236)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx77.TabIndex = 10227
        Me.LabelEx77.Text = "Nombre"
        '
        'Almacen_Id
        '
        Me.Almacen_Id.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_Id.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_Id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_Id.CbBuscarEntidad = "almmat"
        Me.Almacen_Id.CbBuscarPosicion = 0
        Me.Almacen_Id.CbDecimals = CType(2, Byte)
        Me.Almacen_Id.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_Id.CbEsRequerido = False
        Me.Almacen_Id.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.Almacen_Id.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.Almacen_Id.CbUserValues = Nothing
        Me.Almacen_Id.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_Id.ForeColor = System.Drawing.Color.Red
        Me.Almacen_Id.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_Id.Location = New System.Drawing.Point(69, 250)
        Me.Almacen_Id.Name = "Almacen_Id"
        Me.Almacen_Id.ReadOnly = True
        Me.Almacen_Id.Size = New System.Drawing.Size(32, 20)
        Me.Almacen_Id.TabIndex = 13
        Me.Almacen_Id.Tag = "2"
        '
        'LabelEx98
        '
        Me.LabelEx98.AutoSize = True
        Me.LabelEx98.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx98.Location = New System.Drawing.Point(414, 414)
        Me.LabelEx98.Name = "LabelEx98"
        Me.LabelEx98.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx98.TabIndex = 10219
        Me.LabelEx98.Text = "Lote Mínimo"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(414, 393)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(99, 13)
        Me.LabelEx35.TabIndex = 10221
        Me.LabelEx35.Text = "Stock Seguridad"
        '
        'Almacen_LoteMinimo
        '
        Me.Almacen_LoteMinimo.BackColor = System.Drawing.Color.White
        Me.Almacen_LoteMinimo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_LoteMinimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_LoteMinimo.CbBuscarEntidad = Nothing
        Me.Almacen_LoteMinimo.CbBuscarPosicion = 0
        Me.Almacen_LoteMinimo.CbDecimals = CType(2, Byte)
        Me.Almacen_LoteMinimo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_LoteMinimo.CbEsRequerido = False
        Me.Almacen_LoteMinimo.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.Almacen_LoteMinimo.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.Almacen_LoteMinimo.CbUserValues = Nothing
        Me.Almacen_LoteMinimo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_LoteMinimo.ForeColor = System.Drawing.Color.Black
        Me.Almacen_LoteMinimo.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_LoteMinimo.Location = New System.Drawing.Point(519, 412)
        Me.Almacen_LoteMinimo.MaxLength = 50
        Me.Almacen_LoteMinimo.Name = "Almacen_LoteMinimo"
        Me.Almacen_LoteMinimo.Size = New System.Drawing.Size(43, 20)
        Me.Almacen_LoteMinimo.TabIndex = 16
        Me.Almacen_LoteMinimo.Tag = "4"
        Me.Almacen_LoteMinimo.Text = "0"
        Me.Almacen_LoteMinimo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Almacen_StockSeguridad
        '
        Me.Almacen_StockSeguridad.BackColor = System.Drawing.Color.White
        Me.Almacen_StockSeguridad.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Almacen_StockSeguridad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Almacen_StockSeguridad.CbBuscarEntidad = Nothing
        Me.Almacen_StockSeguridad.CbBuscarPosicion = 0
        Me.Almacen_StockSeguridad.CbDecimals = CType(2, Byte)
        Me.Almacen_StockSeguridad.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Almacen_StockSeguridad.CbEsRequerido = False
        Me.Almacen_StockSeguridad.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.Almacen_StockSeguridad.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.Almacen_StockSeguridad.CbUserValues = Nothing
        Me.Almacen_StockSeguridad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Almacen_StockSeguridad.ForeColor = System.Drawing.Color.Black
        Me.Almacen_StockSeguridad.ForeColorDisabled = System.Drawing.Color.Red
        Me.Almacen_StockSeguridad.Location = New System.Drawing.Point(519, 391)
        Me.Almacen_StockSeguridad.MaxLength = 50
        Me.Almacen_StockSeguridad.Name = "Almacen_StockSeguridad"
        Me.Almacen_StockSeguridad.Size = New System.Drawing.Size(43, 20)
        Me.Almacen_StockSeguridad.TabIndex = 15
        Me.Almacen_StockSeguridad.Tag = "3"
        Me.Almacen_StockSeguridad.Text = "0"
        Me.Almacen_StockSeguridad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelEx6)
        Me.Panel2.Controls.Add(Me.LabelEx8)
        Me.Panel2.Controls.Add(Me.LabelEx14)
        Me.Panel2.Controls.Add(Me.TxtFactor)
        Me.Panel2.Controls.Add(Me.LabelEx13)
        Me.Panel2.Controls.Add(Me.LabelEx11)
        Me.Panel2.Controls.Add(Me.LabelEx10)
        Me.Panel2.Controls.Add(Me.txtReferencia)
        Me.Panel2.Controls.Add(Me.chkEnAlmacen)
        Me.Panel2.Controls.Add(Me.GCSedes)
        Me.Panel2.Controls.Add(Me.LabelEx9)
        Me.Panel2.Controls.Add(Me.cmbUdVenta)
        Me.Panel2.Controls.Add(Me.cmbUdInterna)
        Me.Panel2.Controls.Add(Me.cmbUdCompra)
        Me.Panel2.Controls.Add(Me.chkUdVenta)
        Me.Panel2.Controls.Add(Me.chkUdInterna)
        Me.Panel2.Controls.Add(Me.chkUdCompra)
        Me.Panel2.Controls.Add(Me.AbrTalla)
        Me.Panel2.Controls.Add(Me.cmbtejido)
        Me.Panel2.Controls.Add(Me.chkmattalcol_19)
        Me.Panel2.Controls.Add(Me.chkmattalcol_18)
        Me.Panel2.Controls.Add(Me.chkmattalcol_17)
        Me.Panel2.Controls.Add(Me.chkmattalcol_16)
        Me.Panel2.Controls.Add(Me.chkmattalcol_15)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.cmbComposicion)
        Me.Panel2.Controls.Add(Me.nomColor)
        Me.Panel2.Controls.Add(Me.idColor)
        Me.Panel2.Controls.Add(Me.LabelEx5)
        Me.Panel2.Controls.Add(Me.BtnColor)
        Me.Panel2.Controls.Add(Me.nomtalla)
        Me.Panel2.Controls.Add(Me.LabelEx2)
        Me.Panel2.Controls.Add(Me.BtTalla)
        Me.Panel2.Controls.Add(Me.idtalla)
        Me.Panel2.Controls.Add(Me.mtrtipo_des)
        Me.Panel2.Controls.Add(Me.mtrfamilia_des)
        Me.Panel2.Controls.Add(Me.subfamilia_des)
        Me.Panel2.Controls.Add(Me.Almacen_Stock)
        Me.Panel2.Controls.Add(Me.LabelEx7)
        Me.Panel2.Controls.Add(Me.LabelEx32)
        Me.Panel2.Controls.Add(Me.NomMaterial)
        Me.Panel2.Controls.Add(Me.Almacen_PtoPedido)
        Me.Panel2.Controls.Add(Me.LabelEx3)
        Me.Panel2.Controls.Add(Me.LabelEx15)
        Me.Panel2.Controls.Add(Me.LabelEx4)
        Me.Panel2.Controls.Add(Me.Almacen_StockNegativo)
        Me.Panel2.Controls.Add(Me.LabelEx25)
        Me.Panel2.Controls.Add(Me.Almacen_GestionNSerie)
        Me.Panel2.Controls.Add(Me.LabelEx79)
        Me.Panel2.Controls.Add(Me.Almacen_Inventariado)
        Me.Panel2.Controls.Add(Me.mtrtipo_id)
        Me.Panel2.Controls.Add(Me.Almacen_Predetermiando)
        Me.Panel2.Controls.Add(Me.subfamilia_id)
        Me.Panel2.Controls.Add(Me.Almacen_Nombre)
        Me.Panel2.Controls.Add(Me.mtrfamilia_id)
        Me.Panel2.Controls.Add(Me.BtnBuscarAlmacen_Material)
        Me.Panel2.Controls.Add(Me.LabelEx77)
        Me.Panel2.Controls.Add(Me.Almacen_Id)
        Me.Panel2.Controls.Add(Me.BtnMtrTipo)
        Me.Panel2.Controls.Add(Me.LabelEx98)
        Me.Panel2.Controls.Add(Me.BtnMtrFamilia)
        Me.Panel2.Controls.Add(Me.LabelEx35)
        Me.Panel2.Controls.Add(Me.BtnSubFamilia)
        Me.Panel2.Controls.Add(Me.Almacen_LoteMinimo)
        Me.Panel2.Controls.Add(Me.LabelEx41)
        Me.Panel2.Controls.Add(Me.Almacen_StockSeguridad)
        Me.Panel2.Controls.Add(Me.LabelEx1)
        Me.Panel2.Controls.Add(Me.chkCodeBar)
        Me.Panel2.Controls.Add(Me.LabelEx75)
        Me.Panel2.Controls.Add(Me.Iva)
        Me.Panel2.Controls.Add(Me.LabelEx74)
        Me.Panel2.Controls.Add(Me.LabelEx12)
        Me.Panel2.Controls.Add(Me.LabelEx72)
        Me.Panel2.Controls.Add(Me.PrecioVenta)
        Me.Panel2.Controls.Add(Me.PrecioCoste)
        Me.Panel2.Controls.Add(Me.LabelEx17)
        Me.Panel2.Controls.Add(Me.LabelEx71)
        Me.Panel2.Controls.Add(Me.LabelIva)
        Me.Panel2.Controls.Add(Me.VentaMasIva)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Controls.Add(Me.grupotalla)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(922, 441)
        Me.Panel2.TabIndex = 10229
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(620, 240)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx6.TabIndex = 423466
        Me.LabelEx6.Text = "Tejido"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(617, 218)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx8.TabIndex = 423449
        Me.LabelEx8.Text = "Textil"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(787, 130)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx14.TabIndex = 423465
        Me.LabelEx14.Text = "Factor :"
        '
        'TxtFactor
        '
        Me.TxtFactor.BackColor = System.Drawing.Color.White
        Me.TxtFactor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtFactor.CausesValidation = False
        Me.TxtFactor.CbBuscarEntidad = Nothing
        Me.TxtFactor.CbBuscarPosicion = 0
        Me.TxtFactor.CbDecimals = CType(2, Byte)
        Me.TxtFactor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtFactor.CbEsRequerido = False
        Me.TxtFactor.CbFormat = CLPTextBox.tbFormats.alfanum_ext
        Me.TxtFactor.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.TxtFactor.CbUserValues = Nothing
        Me.TxtFactor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFactor.ForeColor = System.Drawing.Color.Black
        Me.TxtFactor.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtFactor.Location = New System.Drawing.Point(822, 145)
        Me.TxtFactor.MaxLength = 10
        Me.TxtFactor.Name = "TxtFactor"
        Me.TxtFactor.Size = New System.Drawing.Size(73, 20)
        Me.TxtFactor.TabIndex = 36
        Me.TxtFactor.Tag = "21"
        Me.TxtFactor.Text = "1"
        Me.TxtFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(895, 149)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx13.TabIndex = 423464
        Me.LabelEx13.Text = "U.I."
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(785, 149)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(38, 13)
        Me.LabelEx11.TabIndex = 423463
        Me.LabelEx11.Text = "1 U.V."
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(613, 21)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx10.TabIndex = 423461
        Me.LabelEx10.Text = "Referencia"
        '
        'txtReferencia
        '
        Me.txtReferencia.BackColor = System.Drawing.Color.White
        Me.txtReferencia.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtReferencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReferencia.CbBuscarEntidad = "mtrtipo"
        Me.txtReferencia.CbBuscarPosicion = 1
        Me.txtReferencia.CbDecimals = CType(2, Byte)
        Me.txtReferencia.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtReferencia.CbEsRequerido = False
        Me.txtReferencia.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtReferencia.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.txtReferencia.CbUserValues = Nothing
        Me.txtReferencia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtReferencia.ForeColor = System.Drawing.Color.Black
        Me.txtReferencia.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtReferencia.Location = New System.Drawing.Point(610, 36)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(304, 20)
        Me.txtReferencia.TabIndex = 35
        Me.txtReferencia.Tag = "25"
        '
        'chkEnAlmacen
        '
        Me.chkEnAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkEnAlmacen.Location = New System.Drawing.Point(417, 354)
        Me.chkEnAlmacen.Name = "chkEnAlmacen"
        Me.chkEnAlmacen.Size = New System.Drawing.Size(92, 13)
        Me.chkEnAlmacen.TabIndex = 34
        Me.chkEnAlmacen.Text = "En Almacen"
        Me.chkEnAlmacen.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'GCSedes
        '
        '
        'GCSedes.EmbeddedNavigator
        '
        Me.GCSedes.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GCSedes.EmbeddedNavigator.Name = ""
        Me.GCSedes.Location = New System.Drawing.Point(26, 231)
        Me.GCSedes.LookAndFeel.SkinName = "Coffee"
        Me.GCSedes.MainView = Me.GVSedes
        Me.GCSedes.Name = "GCSedes"
        Me.GCSedes.Size = New System.Drawing.Size(377, 209)
        Me.GCSedes.TabIndex = 423458
        Me.GCSedes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSedes, Me.LayoutView1})
        '
        'GVSedes
        '
        Me.GVSedes.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GVSedes.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GVSedes.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GVSedes.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVSedes.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GVSedes.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GVSedes.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GVSedes.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.Empty.Options.UseBackColor = True
        Me.GVSedes.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.EvenRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.EvenRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVSedes.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GVSedes.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GVSedes.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GVSedes.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GVSedes.Appearance.FixedLine.Options.UseBackColor = True
        Me.GVSedes.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GVSedes.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GVSedes.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVSedes.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.FocusedRow.Options.UseFont = True
        Me.GVSedes.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVSedes.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GVSedes.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupButton.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GVSedes.Appearance.GroupButton.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GVSedes.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVSedes.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVSedes.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GVSedes.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.GroupRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GVSedes.Appearance.GroupRow.Options.UseFont = True
        Me.GVSedes.Appearance.GroupRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GVSedes.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GVSedes.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GVSedes.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GVSedes.Appearance.HeaderPanel.Options.UseFont = True
        Me.GVSedes.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GVSedes.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVSedes.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GVSedes.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVSedes.Appearance.HorzLine.Options.UseBackColor = True
        Me.GVSedes.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.OddRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.OddRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVSedes.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GVSedes.Appearance.Preview.Options.UseBackColor = True
        Me.GVSedes.Appearance.Preview.Options.UseForeColor = True
        Me.GVSedes.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.Row.Options.UseBackColor = True
        Me.GVSedes.Appearance.Row.Options.UseForeColor = True
        Me.GVSedes.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GVSedes.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GVSedes.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GVSedes.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GVSedes.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVSedes.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GVSedes.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVSedes.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GVSedes.Appearance.SelectedRow.Options.UseFont = True
        Me.GVSedes.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GVSedes.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVSedes.Appearance.VertLine.Options.UseBackColor = True
        Me.GVSedes.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GVSedes.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.GVSedes.GridControl = Me.GCSedes
        Me.GVSedes.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
        Me.GVSedes.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GVSedes.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GVSedes.Name = "GVSedes"
        Me.GVSedes.OptionsBehavior.AllowIncrementalSearch = True
        Me.GVSedes.OptionsCustomization.AllowFilter = False
        Me.GVSedes.OptionsCustomization.AllowRowSizing = True
        Me.GVSedes.OptionsNavigation.EnterMoveNextColumn = True
        Me.GVSedes.OptionsPrint.AutoWidth = False
        Me.GVSedes.OptionsPrint.ExpandAllGroups = False
        Me.GVSedes.OptionsPrint.PrintDetails = True
        Me.GVSedes.OptionsPrint.PrintFilterInfo = True
        Me.GVSedes.OptionsPrint.UsePrintStyles = True
        Me.GVSedes.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GVSedes.OptionsSelection.MultiSelect = True
        Me.GVSedes.OptionsView.ColumnAutoWidth = False
        Me.GVSedes.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.GVSedes.OptionsView.RowAutoHeight = True
        Me.GVSedes.OptionsView.ShowChildrenInGroupPanel = True
        Me.GVSedes.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVSedes.OptionsView.ShowGroupedColumns = True
        Me.GVSedes.OptionsView.ShowGroupPanel = False
        Me.GVSedes.PaintStyleName = "MixedXP"
        Me.GVSedes.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GVSedes.ViewCaption = "Prueba"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.GCSedes
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(620, 87)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx9.TabIndex = 423457
        Me.LabelEx9.Text = "Unidades"
        '
        'cmbUdVenta
        '
        Me.cmbUdVenta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUdVenta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUdVenta.BackColor = System.Drawing.Color.White
        Me.cmbUdVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUdVenta.CbBuscarEntidad = "tipiva"
        Me.cmbUdVenta.CbBuscarPosicion = 0
        Me.cmbUdVenta.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.cmbUdVenta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUdVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUdVenta.ForeColor = System.Drawing.Color.Black
        Me.cmbUdVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUdVenta.FormattingEnabled = True
        Me.cmbUdVenta.Location = New System.Drawing.Point(697, 145)
        Me.cmbUdVenta.Name = "cmbUdVenta"
        Me.cmbUdVenta.Size = New System.Drawing.Size(84, 21)
        Me.cmbUdVenta.TabIndex = 423455
        Me.cmbUdVenta.Tag = "11"
        '
        'cmbUdInterna
        '
        Me.cmbUdInterna.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUdInterna.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUdInterna.BackColor = System.Drawing.Color.White
        Me.cmbUdInterna.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUdInterna.CbBuscarEntidad = "tipiva"
        Me.cmbUdInterna.CbBuscarPosicion = 0
        Me.cmbUdInterna.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.cmbUdInterna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUdInterna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUdInterna.ForeColor = System.Drawing.Color.Black
        Me.cmbUdInterna.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUdInterna.FormattingEnabled = True
        Me.cmbUdInterna.Location = New System.Drawing.Point(697, 121)
        Me.cmbUdInterna.Name = "cmbUdInterna"
        Me.cmbUdInterna.Size = New System.Drawing.Size(84, 21)
        Me.cmbUdInterna.TabIndex = 423454
        Me.cmbUdInterna.Tag = "11"
        '
        'cmbUdCompra
        '
        Me.cmbUdCompra.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUdCompra.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbUdCompra.BackColor = System.Drawing.Color.White
        Me.cmbUdCompra.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUdCompra.CbBuscarEntidad = "tipiva"
        Me.cmbUdCompra.CbBuscarPosicion = 0
        Me.cmbUdCompra.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.cmbUdCompra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUdCompra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUdCompra.ForeColor = System.Drawing.Color.Black
        Me.cmbUdCompra.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUdCompra.FormattingEnabled = True
        Me.cmbUdCompra.Location = New System.Drawing.Point(697, 97)
        Me.cmbUdCompra.Name = "cmbUdCompra"
        Me.cmbUdCompra.Size = New System.Drawing.Size(84, 21)
        Me.cmbUdCompra.TabIndex = 423453
        Me.cmbUdCompra.Tag = "11"
        '
        'chkUdVenta
        '
        Me.chkUdVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkUdVenta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUdVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkUdVenta.Location = New System.Drawing.Point(610, 143)
        Me.chkUdVenta.Name = "chkUdVenta"
        Me.chkUdVenta.Size = New System.Drawing.Size(71, 23)
        Me.chkUdVenta.TabIndex = 423452
        Me.chkUdVenta.Tag = "8"
        Me.chkUdVenta.Text = "Venta"
        Me.chkUdVenta.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkUdInterna
        '
        Me.chkUdInterna.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkUdInterna.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUdInterna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkUdInterna.Location = New System.Drawing.Point(610, 120)
        Me.chkUdInterna.Name = "chkUdInterna"
        Me.chkUdInterna.Size = New System.Drawing.Size(71, 23)
        Me.chkUdInterna.TabIndex = 423451
        Me.chkUdInterna.Tag = "7"
        Me.chkUdInterna.Text = "Interna"
        Me.chkUdInterna.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkUdCompra
        '
        Me.chkUdCompra.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.chkUdCompra.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUdCompra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkUdCompra.Location = New System.Drawing.Point(610, 97)
        Me.chkUdCompra.Name = "chkUdCompra"
        Me.chkUdCompra.Size = New System.Drawing.Size(71, 23)
        Me.chkUdCompra.TabIndex = 423450
        Me.chkUdCompra.Tag = "5"
        Me.chkUdCompra.Text = "Compra"
        Me.chkUdCompra.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'AbrTalla
        '
        Me.AbrTalla.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.AbrTalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.AbrTalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AbrTalla.CbBuscarEntidad = Nothing
        Me.AbrTalla.CbBuscarPosicion = 0
        Me.AbrTalla.CbDecimals = CType(2, Byte)
        Me.AbrTalla.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.AbrTalla.CbEsRequerido = False
        Me.AbrTalla.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.AbrTalla.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.AbrTalla.CbUserValues = Nothing
        Me.AbrTalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AbrTalla.ForeColor = System.Drawing.Color.Red
        Me.AbrTalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.AbrTalla.Location = New System.Drawing.Point(640, 188)
        Me.AbrTalla.Name = "AbrTalla"
        Me.AbrTalla.ReadOnly = True
        Me.AbrTalla.Size = New System.Drawing.Size(107, 20)
        Me.AbrTalla.TabIndex = 423448
        '
        'cmbtejido
        '
        Me.cmbtejido.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtejido.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtejido.BackColor = System.Drawing.Color.White
        Me.cmbtejido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbtejido.CbBuscarEntidad = "tiptejido"
        Me.cmbtejido.CbBuscarPosicion = 0
        Me.cmbtejido.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.cmbtejido.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbtejido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbtejido.ForeColor = System.Drawing.Color.Black
        Me.cmbtejido.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbtejido.FormattingEnabled = True
        Me.cmbtejido.Location = New System.Drawing.Point(701, 235)
        Me.cmbtejido.Name = "cmbtejido"
        Me.cmbtejido.Size = New System.Drawing.Size(190, 21)
        Me.cmbtejido.TabIndex = 25
        Me.cmbtejido.Tag = "25"
        '
        'chkmattalcol_19
        '
        Me.chkmattalcol_19.BackColor = System.Drawing.Color.White
        Me.chkmattalcol_19.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkmattalcol_19.Enabled = False
        Me.chkmattalcol_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmattalcol_19.Location = New System.Drawing.Point(860, 337)
        Me.chkmattalcol_19.Name = "chkmattalcol_19"
        Me.chkmattalcol_19.Size = New System.Drawing.Size(46, 21)
        Me.chkmattalcol_19.TabIndex = 33
        Me.chkmattalcol_19.Tag = "19"
        Me.chkmattalcol_19.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkmattalcol_18
        '
        Me.chkmattalcol_18.BackColor = System.Drawing.Color.White
        Me.chkmattalcol_18.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkmattalcol_18.Enabled = False
        Me.chkmattalcol_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmattalcol_18.Location = New System.Drawing.Point(795, 337)
        Me.chkmattalcol_18.Name = "chkmattalcol_18"
        Me.chkmattalcol_18.Size = New System.Drawing.Size(54, 21)
        Me.chkmattalcol_18.TabIndex = 32
        Me.chkmattalcol_18.Tag = "18"
        Me.chkmattalcol_18.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkmattalcol_17
        '
        Me.chkmattalcol_17.BackColor = System.Drawing.Color.White
        Me.chkmattalcol_17.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkmattalcol_17.Enabled = False
        Me.chkmattalcol_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmattalcol_17.Location = New System.Drawing.Point(731, 337)
        Me.chkmattalcol_17.Name = "chkmattalcol_17"
        Me.chkmattalcol_17.Size = New System.Drawing.Size(54, 21)
        Me.chkmattalcol_17.TabIndex = 31
        Me.chkmattalcol_17.Tag = "17"
        Me.chkmattalcol_17.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkmattalcol_16
        '
        Me.chkmattalcol_16.BackColor = System.Drawing.Color.White
        Me.chkmattalcol_16.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkmattalcol_16.Enabled = False
        Me.chkmattalcol_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmattalcol_16.Location = New System.Drawing.Point(670, 337)
        Me.chkmattalcol_16.Name = "chkmattalcol_16"
        Me.chkmattalcol_16.Size = New System.Drawing.Size(52, 21)
        Me.chkmattalcol_16.TabIndex = 30
        Me.chkmattalcol_16.Tag = "16"
        Me.chkmattalcol_16.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'chkmattalcol_15
        '
        Me.chkmattalcol_15.BackColor = System.Drawing.Color.White
        Me.chkmattalcol_15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkmattalcol_15.Enabled = False
        Me.chkmattalcol_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmattalcol_15.Location = New System.Drawing.Point(620, 337)
        Me.chkmattalcol_15.Name = "chkmattalcol_15"
        Me.chkmattalcol_15.Size = New System.Drawing.Size(40, 21)
        Me.chkmattalcol_15.TabIndex = 29
        Me.chkmattalcol_15.Tag = "15"
        Me.chkmattalcol_15.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = My.Resources.Resources.s_ir_talll
        Me.PictureBox5.Location = New System.Drawing.Point(860, 295)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(46, 41)
        Me.PictureBox5.TabIndex = 423447
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Image = My.Resources.Resources.s_ir_dontt
        Me.PictureBox4.Location = New System.Drawing.Point(795, 295)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox4.TabIndex = 423446
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.s_td_donot
        Me.PictureBox3.Location = New System.Drawing.Point(731, 295)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox3.TabIndex = 423445
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = My.Resources.Resources.s_b_dont_s
        Me.PictureBox2.Location = New System.Drawing.Point(670, 295)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(52, 41)
        Me.PictureBox2.TabIndex = 423444
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.s_mw30cp
        Me.PictureBox1.Location = New System.Drawing.Point(620, 294)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(39, 41)
        Me.PictureBox1.TabIndex = 423443
        Me.PictureBox1.TabStop = False
        '
        'cmbComposicion
        '
        Me.cmbComposicion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbComposicion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbComposicion.BackColor = System.Drawing.Color.White
        Me.cmbComposicion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbComposicion.CbBuscarEntidad = "tipcomposicion"
        Me.cmbComposicion.CbBuscarPosicion = 0
        Me.cmbComposicion.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Letras
        Me.cmbComposicion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbComposicion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbComposicion.ForeColor = System.Drawing.Color.Black
        Me.cmbComposicion.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbComposicion.FormattingEnabled = True
        Me.cmbComposicion.Location = New System.Drawing.Point(701, 259)
        Me.cmbComposicion.Name = "cmbComposicion"
        Me.cmbComposicion.Size = New System.Drawing.Size(190, 21)
        Me.cmbComposicion.TabIndex = 12
        Me.cmbComposicion.Tag = "25"
        '
        'nomColor
        '
        Me.nomColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.nomColor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.nomColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomColor.CbBuscarEntidad = Nothing
        Me.nomColor.CbBuscarPosicion = 0
        Me.nomColor.CbDecimals = CType(2, Byte)
        Me.nomColor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.nomColor.CbEsRequerido = False
        Me.nomColor.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.nomColor.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.nomColor.CbUserValues = Nothing
        Me.nomColor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.nomColor.ForeColor = System.Drawing.Color.Red
        Me.nomColor.ForeColorDisabled = System.Drawing.Color.Red
        Me.nomColor.Location = New System.Drawing.Point(781, 188)
        Me.nomColor.Name = "nomColor"
        Me.nomColor.ReadOnly = True
        Me.nomColor.Size = New System.Drawing.Size(134, 20)
        Me.nomColor.TabIndex = 26
        '
        'idColor
        '
        Me.idColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idColor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idColor.CbBuscarEntidad = Nothing
        Me.idColor.CbBuscarPosicion = 0
        Me.idColor.CbDecimals = CType(2, Byte)
        Me.idColor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idColor.CbEsRequerido = False
        Me.idColor.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.idColor.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.idColor.CbUserValues = Nothing
        Me.idColor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idColor.ForeColor = System.Drawing.Color.Red
        Me.idColor.ForeColorDisabled = System.Drawing.Color.Red
        Me.idColor.Location = New System.Drawing.Point(790, 188)
        Me.idColor.Name = "idColor"
        Me.idColor.ReadOnly = True
        Me.idColor.Size = New System.Drawing.Size(39, 20)
        Me.idColor.TabIndex = 23
        Me.idColor.Text = "0"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(784, 173)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx5.TabIndex = 10182
        Me.LabelEx5.Text = "Color / Tono"
        '
        'BtnColor
        '
        Me.BtnColor.Location = New System.Drawing.Point(753, 187)
        Me.BtnColor.Name = "BtnColor"
        Me.BtnColor.Size = New System.Drawing.Size(26, 21)
        Me.BtnColor.StateDisabled.Back.Image = CType(resources.GetObject("BtnColor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnColor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnColor.StateNormal.Back.Image = CType(resources.GetObject("BtnColor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnColor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnColor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnColor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnColor.StateNormal.Border.Image = CType(resources.GetObject("BtnColor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnColor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnColor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnColor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnColor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnColor.StatePressed.Back.Image = CType(resources.GetObject("BtnColor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnColor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnColor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnColor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnColor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnColor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnColor.StateTracking.Back.Image = CType(resources.GetObject("BtnColor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnColor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnColor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnColor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnColor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnColor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnColor.TabIndex = 10191
        Me.BtnColor.Tag = "TIPCOLOR"
        Me.BtnColor.Values.Text = ""
        '
        'nomtalla
        '
        Me.nomtalla.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.nomtalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.nomtalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomtalla.CbBuscarEntidad = Nothing
        Me.nomtalla.CbBuscarPosicion = 0
        Me.nomtalla.CbDecimals = CType(2, Byte)
        Me.nomtalla.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.nomtalla.CbEsRequerido = False
        Me.nomtalla.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.nomtalla.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.nomtalla.CbUserValues = Nothing
        Me.nomtalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.nomtalla.ForeColor = System.Drawing.Color.Red
        Me.nomtalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.nomtalla.Location = New System.Drawing.Point(646, 188)
        Me.nomtalla.Name = "nomtalla"
        Me.nomtalla.ReadOnly = True
        Me.nomtalla.Size = New System.Drawing.Size(35, 20)
        Me.nomtalla.TabIndex = 27
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(643, 173)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx2.TabIndex = 10182
        Me.LabelEx2.Text = "Talla / Calibre"
        '
        'BtTalla
        '
        Me.BtTalla.Location = New System.Drawing.Point(611, 187)
        Me.BtTalla.Name = "BtTalla"
        Me.BtTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtTalla.StateNormal.Back.Image = CType(resources.GetObject("BtTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtTalla.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtTalla.StateNormal.Border.Image = CType(resources.GetObject("BtTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtTalla.StatePressed.Back.Image = CType(resources.GetObject("BtTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtTalla.StateTracking.Back.Image = CType(resources.GetObject("BtTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtTalla.TabIndex = 10191
        Me.BtTalla.Tag = "TIPTALLA"
        Me.BtTalla.Values.Text = ""
        '
        'idtalla
        '
        Me.idtalla.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idtalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idtalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idtalla.CbBuscarEntidad = Nothing
        Me.idtalla.CbBuscarPosicion = 0
        Me.idtalla.CbDecimals = CType(2, Byte)
        Me.idtalla.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idtalla.CbEsRequerido = False
        Me.idtalla.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.idtalla.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.idtalla.CbUserValues = Nothing
        Me.idtalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idtalla.ForeColor = System.Drawing.Color.Red
        Me.idtalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.idtalla.Location = New System.Drawing.Point(646, 188)
        Me.idtalla.Name = "idtalla"
        Me.idtalla.ReadOnly = True
        Me.idtalla.Size = New System.Drawing.Size(32, 20)
        Me.idtalla.TabIndex = 24
        Me.idtalla.Text = "0"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(620, 262)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx41.TabIndex = 10196
        Me.LabelEx41.Text = "Composicion"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape15, Me.RectangleShape5, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape1, Me.RectangleShape2, Me.RectangleShape3, Me.RectangleShape4})
        Me.ShapeContainer1.Size = New System.Drawing.Size(922, 441)
        Me.ShapeContainer1.TabIndex = 10229
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape8
        '
        Me.RectangleShape8.Location = New System.Drawing.Point(603, 374)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(318, 66)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.Color.White
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape15.Location = New System.Drawing.Point(611, 288)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(302, 70)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape5.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape5.FillGradientColor = System.Drawing.Color.SteelBlue
        Me.RectangleShape5.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Vertical
        Me.RectangleShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape5.Location = New System.Drawing.Point(603, 224)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(318, 150)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Location = New System.Drawing.Point(603, 93)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(318, 77)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(603, 170)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(318, 44)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(24, 93)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(379, 121)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(403, 93)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(200, 121)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(403, 224)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(200, 216)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(25, 224)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(578, 216)
        '
        'grupotalla
        '
        Me.grupotalla.BackColor = System.Drawing.Color.White
        Me.grupotalla.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.grupotalla.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.grupotalla.CbBuscarEntidad = ""
        Me.grupotalla.CbBuscarPosicion = 0
        Me.grupotalla.CbDecimals = CType(2, Byte)
        Me.grupotalla.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.grupotalla.CbEsRequerido = False
        Me.grupotalla.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.grupotalla.CbTipoTexto = CLPTextBox.TipTexto.alfanum
        Me.grupotalla.CbUserValues = Nothing
        Me.grupotalla.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.grupotalla.ForeColor = System.Drawing.Color.Black
        Me.grupotalla.ForeColorDisabled = System.Drawing.Color.Red
        Me.grupotalla.Location = New System.Drawing.Point(680, 188)
        Me.grupotalla.Name = "grupotalla"
        Me.grupotalla.Size = New System.Drawing.Size(48, 20)
        Me.grupotalla.TabIndex = 423456
        Me.grupotalla.Tag = "4"
        '
        'TxtProveedor_1
        '
        Me.TxtProveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtProveedor_1.CbBuscarEntidad = Nothing
        Me.TxtProveedor_1.CbBuscarPosicion = 0
        Me.TxtProveedor_1.CbDecimals = CType(2, Byte)
        Me.TxtProveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtProveedor_1.CbEsRequerido = False
        Me.TxtProveedor_1.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.TxtProveedor_1.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.TxtProveedor_1.CbUserValues = Nothing
        Me.TxtProveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtProveedor_1.ForeColor = System.Drawing.Color.Red
        Me.TxtProveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtProveedor_1.Location = New System.Drawing.Point(646, 429)
        Me.TxtProveedor_1.Name = "TxtProveedor_1"
        Me.TxtProveedor_1.ReadOnly = True
        Me.TxtProveedor_1.Size = New System.Drawing.Size(260, 20)
        Me.TxtProveedor_1.TabIndex = 423453
        '
        'TxtProveedor_0
        '
        Me.TxtProveedor_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtProveedor_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtProveedor_0.CbBuscarEntidad = Nothing
        Me.TxtProveedor_0.CbBuscarPosicion = 0
        Me.TxtProveedor_0.CbDecimals = CType(2, Byte)
        Me.TxtProveedor_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtProveedor_0.CbEsRequerido = False
        Me.TxtProveedor_0.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.TxtProveedor_0.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.TxtProveedor_0.CbUserValues = Nothing
        Me.TxtProveedor_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtProveedor_0.ForeColor = System.Drawing.Color.Red
        Me.TxtProveedor_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtProveedor_0.Location = New System.Drawing.Point(652, 429)
        Me.TxtProveedor_0.Name = "TxtProveedor_0"
        Me.TxtProveedor_0.ReadOnly = True
        Me.TxtProveedor_0.Size = New System.Drawing.Size(35, 20)
        Me.TxtProveedor_0.TabIndex = 423450
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(649, 414)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx16.TabIndex = 423451
        Me.LabelEx16.Text = "Proveedor"
        '
        'BtnProveedor
        '
        Me.BtnProveedor.Location = New System.Drawing.Point(617, 428)
        Me.BtnProveedor.Name = "BtnProveedor"
        Me.BtnProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.TabIndex = 423452
        Me.BtnProveedor.Tag = "PROVEEDOR"
        Me.BtnProveedor.Values.Text = ""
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
        Me.TextBoxEx3.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.TextBoxEx3.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.TextBoxEx3.CbUserValues = Nothing
        Me.TextBoxEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx3.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx3.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx3.Location = New System.Drawing.Point(652, 429)
        Me.TextBoxEx3.Name = "TextBoxEx3"
        Me.TextBoxEx3.ReadOnly = True
        Me.TextBoxEx3.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxEx3.TabIndex = 423449
        Me.TextBoxEx3.Text = "0"
        '
        'frmCopiaMaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(922, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.TxtProveedor_1)
        Me.Controls.Add(Me.TxtProveedor_0)
        Me.Controls.Add(Me.LabelEx16)
        Me.Controls.Add(Me.BtnProveedor)
        Me.Controls.Add(Me.TextBoxEx3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCopiaMaterial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Copiar Material"
        Me.Panel1.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCopMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GCSedes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSedes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
