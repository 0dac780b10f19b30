Partial Class frmGenerarKitVenta
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGenerarKitVenta))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.TxTCantidad_K = New CLPTextBox.TextBoxEx()
        Me.BtnEliminar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TxTidmaterial_K = New CLPTextBox.TextBoxEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.NombreKitVenta = New CLPTextBox.TextBoxEx()
        Me.TxTdesalmacen = New CLPTextBox.TextBoxEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.TxTnomalmacen = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarAlmacen_Material = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TxTidalmacen = New CLPTextBox.TextBoxEx()
        Me.txtmatalmacen_1 = New CLPTextBox.TextBoxEx()
        Me.txtmatalmacen_0 = New CLPTextBox.TextBoxEx()
        Me.BtnSubFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnMtrFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnMtrTipo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtnomsubf = New CLPTextBox.TextBoxEx()
        Me.txtnomfam = New CLPTextBox.TextBoxEx()
        Me.txtnomtipo = New CLPTextBox.TextBoxEx()
        Me.txtidfam = New CLPTextBox.TextBoxEx()
        Me.txtidsubf = New CLPTextBox.TextBoxEx()
        Me.txtidtipo = New CLPTextBox.TextBoxEx()
        Me.LabelEx25 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx75 = New CLPLabel.LabelEx()
        Me.LabelEx74 = New CLPLabel.LabelEx()
        Me.LabelEx72 = New CLPLabel.LabelEx()
        Me.txtpreciocoste = New CLPTextBox.TextBoxEx()
        Me.LabelEx71 = New CLPLabel.LabelEx()
        Me.txtprecioconiva = New CLPTextBox.TextBoxEx()
        Me.LabelIva = New CLPLabel.LabelEx()
        Me.LabelEx17 = New CLPLabel.LabelEx()
        Me.txtprecioventa = New CLPTextBox.TextBoxEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.cmbiva = New CLPComboBox.ComboBoxEx()
        Me.TxTCantidad_C = New CLPTextBox.TextBoxEx()
        Me.TxTmaterialnom_C = New CLPTextBox.TextBoxEx()
        Me.TxTmaterialid_C = New CLPTextBox.TextBoxEx()
        Me.BtnOpcionRB = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.lblopcionbusqueda = New CLPLabel.LabelEx()
        Me.BtnAñadir = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GC = New DevExpress.XtraGrid.GridControl()
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnCrear = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnFabricar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CMTbtnEliminar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMEliminar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtPosibles = New CLPTextBox.TextBoxEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.TxtStock = New CLPTextBox.TextBoxEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.TxtRefKit = New CLPTextBox.TextBoxEx()
        Me.Panel1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.BtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMtrFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOpcionRB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnAñadir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCrear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnFabricar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMTbtnEliminar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Panel1.Controls.Add(Me.KryptonPanel1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 653)
        Me.Panel1.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.LabelEx7)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx6)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx5)
        Me.KryptonPanel1.Controls.Add(Me.TxTCantidad_K)
        Me.KryptonPanel1.Controls.Add(Me.BtnEliminar)
        Me.KryptonPanel1.Controls.Add(Me.TxTidmaterial_K)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx2)
        Me.KryptonPanel1.Controls.Add(Me.NombreKitVenta)
        Me.KryptonPanel1.Controls.Add(Me.TxTdesalmacen)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx11)
        Me.KryptonPanel1.Controls.Add(Me.TxTnomalmacen)
        Me.KryptonPanel1.Controls.Add(Me.BtnBuscarAlmacen_Material)
        Me.KryptonPanel1.Controls.Add(Me.TxTidalmacen)
        Me.KryptonPanel1.Controls.Add(Me.txtmatalmacen_1)
        Me.KryptonPanel1.Controls.Add(Me.txtmatalmacen_0)
        Me.KryptonPanel1.Controls.Add(Me.BtnSubFamilia)
        Me.KryptonPanel1.Controls.Add(Me.BtnMtrFamilia)
        Me.KryptonPanel1.Controls.Add(Me.BtnMtrTipo)
        Me.KryptonPanel1.Controls.Add(Me.txtnomsubf)
        Me.KryptonPanel1.Controls.Add(Me.txtnomfam)
        Me.KryptonPanel1.Controls.Add(Me.txtnomtipo)
        Me.KryptonPanel1.Controls.Add(Me.txtidfam)
        Me.KryptonPanel1.Controls.Add(Me.txtidsubf)
        Me.KryptonPanel1.Controls.Add(Me.txtidtipo)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx25)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx4)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx3)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx75)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx74)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx72)
        Me.KryptonPanel1.Controls.Add(Me.txtpreciocoste)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx71)
        Me.KryptonPanel1.Controls.Add(Me.txtprecioconiva)
        Me.KryptonPanel1.Controls.Add(Me.LabelIva)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx17)
        Me.KryptonPanel1.Controls.Add(Me.txtprecioventa)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx12)
        Me.KryptonPanel1.Controls.Add(Me.cmbiva)
        Me.KryptonPanel1.Controls.Add(Me.TxTCantidad_C)
        Me.KryptonPanel1.Controls.Add(Me.TxTmaterialnom_C)
        Me.KryptonPanel1.Controls.Add(Me.TxTmaterialid_C)
        Me.KryptonPanel1.Controls.Add(Me.BtnOpcionRB)
        Me.KryptonPanel1.Controls.Add(Me.LabelEx1)
        Me.KryptonPanel1.Controls.Add(Me.lblopcionbusqueda)
        Me.KryptonPanel1.Controls.Add(Me.BtnAñadir)
        Me.KryptonPanel1.Controls.Add(Me.ShapeContainer1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(603, 296)
        Me.KryptonPanel1.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel1.StateNormal.Color2 = System.Drawing.Color.Lavender
        Me.KryptonPanel1.StateNormal.ColorStyle = CType(7, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanel1.TabIndex = 18
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(509, 22)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx7.TabIndex = 10201
        Me.LabelEx7.Text = "Posibles"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(24, 225)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(156, 13)
        Me.LabelEx6.TabIndex = 10207
        Me.LabelEx6.Text = "Componentes / Estructura"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(428, 23)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx5.TabIndex = 13
        Me.LabelEx5.Text = "Cantidad"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxTCantidad_K
        '
        Me.TxTCantidad_K.BackColor = System.Drawing.Color.White
        Me.TxTCantidad_K.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTCantidad_K.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTCantidad_K.CbBuscarEntidad = Nothing
        Me.TxTCantidad_K.CbBuscarPosicion = 0
        Me.TxTCantidad_K.CbDecimals = CType(2, Byte)
        Me.TxTCantidad_K.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTCantidad_K.CbEsRequerido = False
        Me.TxTCantidad_K.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTCantidad_K.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.TxTCantidad_K.CbUserValues = Nothing
        Me.TxTCantidad_K.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTCantidad_K.ForeColor = System.Drawing.Color.Black
        Me.TxTCantidad_K.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTCantidad_K.Location = New System.Drawing.Point(425, 39)
        Me.TxTCantidad_K.Name = "TxTCantidad_K"
        Me.TxTCantidad_K.Size = New System.Drawing.Size(62, 20)
        Me.TxTCantidad_K.TabIndex = 1
        Me.TxTCantidad_K.Text = "1"
        Me.TxTCantidad_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Location = New System.Drawing.Point(553, 253)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(26, 21)
        Me.BtnEliminar.StateDisabled.Back.Image = CType(resources.GetObject("BtnEliminar.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("BtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnEliminar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnEliminar.StateNormal.Border.Image = CType(resources.GetObject("BtnEliminar.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnEliminar.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnEliminar.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("BtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnEliminar.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnEliminar.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnEliminar.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnEliminar.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateTracking.Back.Image = CType(resources.GetObject("BtnEliminar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnEliminar.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnEliminar.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnEliminar.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnEliminar.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnEliminar.TabIndex = 15
        Me.BtnEliminar.Tag = "subfamilia"
        Me.ToolTip1.SetToolTip(Me.BtnEliminar, "Eliminar Línea ")
        Me.BtnEliminar.Values.Text = ""
        '
        'TxTidmaterial_K
        '
        Me.TxTidmaterial_K.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTidmaterial_K.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTidmaterial_K.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTidmaterial_K.CbBuscarEntidad = Nothing
        Me.TxTidmaterial_K.CbBuscarPosicion = 0
        Me.TxTidmaterial_K.CbDecimals = CType(2, Byte)
        Me.TxTidmaterial_K.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTidmaterial_K.CbEsRequerido = False
        Me.TxTidmaterial_K.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTidmaterial_K.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxTidmaterial_K.CbUserValues = Nothing
        Me.TxTidmaterial_K.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTidmaterial_K.ForeColor = System.Drawing.Color.Red
        Me.TxTidmaterial_K.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTidmaterial_K.Location = New System.Drawing.Point(24, 39)
        Me.TxTidmaterial_K.Name = "TxTidmaterial_K"
        Me.TxTidmaterial_K.ReadOnly = True
        Me.TxTidmaterial_K.Size = New System.Drawing.Size(41, 20)
        Me.TxTidmaterial_K.TabIndex = 10206
        Me.TxTidmaterial_K.Visible = False
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(26, 23)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx2.TabIndex = 13
        Me.LabelEx2.Text = "Nombre del KIT"
        '
        'NombreKitVenta
        '
        Me.NombreKitVenta.BackColor = System.Drawing.Color.White
        Me.NombreKitVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.NombreKitVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NombreKitVenta.CbBuscarEntidad = Nothing
        Me.NombreKitVenta.CbBuscarPosicion = 0
        Me.NombreKitVenta.CbDecimals = CType(2, Byte)
        Me.NombreKitVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.NombreKitVenta.CbEsRequerido = False
        Me.NombreKitVenta.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.NombreKitVenta.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.NombreKitVenta.CbUserValues = Nothing
        Me.NombreKitVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.NombreKitVenta.ForeColor = System.Drawing.Color.Black
        Me.NombreKitVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.NombreKitVenta.Location = New System.Drawing.Point(24, 39)
        Me.NombreKitVenta.Name = "NombreKitVenta"
        Me.NombreKitVenta.Size = New System.Drawing.Size(398, 20)
        Me.NombreKitVenta.TabIndex = 0
        '
        'TxTdesalmacen
        '
        Me.TxTdesalmacen.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTdesalmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTdesalmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTdesalmacen.CbBuscarEntidad = "almmat"
        Me.TxTdesalmacen.CbBuscarPosicion = 2
        Me.TxTdesalmacen.CbDecimals = CType(2, Byte)
        Me.TxTdesalmacen.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTdesalmacen.CbEsRequerido = False
        Me.TxTdesalmacen.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTdesalmacen.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxTdesalmacen.CbUserValues = Nothing
        Me.TxTdesalmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTdesalmacen.ForeColor = System.Drawing.Color.Red
        Me.TxTdesalmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTdesalmacen.Location = New System.Drawing.Point(56, 77)
        Me.TxTdesalmacen.Name = "TxTdesalmacen"
        Me.TxTdesalmacen.ReadOnly = True
        Me.TxTdesalmacen.Size = New System.Drawing.Size(324, 20)
        Me.TxTdesalmacen.TabIndex = 10198
        Me.TxTdesalmacen.Tag = "12"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(59, 62)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx11.TabIndex = 10200
        Me.LabelEx11.Text = "Almacén"
        '
        'TxTnomalmacen
        '
        Me.TxTnomalmacen.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTnomalmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTnomalmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTnomalmacen.CbBuscarEntidad = "almmat"
        Me.TxTnomalmacen.CbBuscarPosicion = 1
        Me.TxTnomalmacen.CbDecimals = CType(2, Byte)
        Me.TxTnomalmacen.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTnomalmacen.CbEsRequerido = False
        Me.TxTnomalmacen.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTnomalmacen.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxTnomalmacen.CbUserValues = Nothing
        Me.TxTnomalmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTnomalmacen.ForeColor = System.Drawing.Color.Red
        Me.TxTnomalmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTnomalmacen.Location = New System.Drawing.Point(92, 77)
        Me.TxTnomalmacen.Name = "TxTnomalmacen"
        Me.TxTnomalmacen.ReadOnly = True
        Me.TxTnomalmacen.Size = New System.Drawing.Size(102, 20)
        Me.TxTnomalmacen.TabIndex = 10197
        Me.TxTnomalmacen.Tag = "11"
        '
        'BtnBuscarAlmacen_Material
        '
        Me.BtnBuscarAlmacen_Material.Location = New System.Drawing.Point(24, 76)
        Me.BtnBuscarAlmacen_Material.Name = "BtnBuscarAlmacen_Material"
        Me.BtnBuscarAlmacen_Material.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen_Material.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen_Material.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen_Material.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen_Material.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen_Material.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarAlmacen_Material.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen_Material.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen_Material.TabIndex = 2
        Me.BtnBuscarAlmacen_Material.Tag = "almmat"
        Me.BtnBuscarAlmacen_Material.Values.Text = ""
        '
        'TxTidalmacen
        '
        Me.TxTidalmacen.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTidalmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTidalmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTidalmacen.CbBuscarEntidad = "almmat"
        Me.TxTidalmacen.CbBuscarPosicion = 0
        Me.TxTidalmacen.CbDecimals = CType(2, Byte)
        Me.TxTidalmacen.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTidalmacen.CbEsRequerido = False
        Me.TxTidalmacen.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTidalmacen.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxTidalmacen.CbUserValues = Nothing
        Me.TxTidalmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTidalmacen.ForeColor = System.Drawing.Color.Red
        Me.TxTidalmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTidalmacen.Location = New System.Drawing.Point(117, 77)
        Me.TxTidalmacen.Name = "TxTidalmacen"
        Me.TxTidalmacen.ReadOnly = True
        Me.TxTidalmacen.Size = New System.Drawing.Size(32, 20)
        Me.TxTidalmacen.TabIndex = 10196
        Me.TxTidalmacen.Tag = "2"
        '
        'txtmatalmacen_1
        '
        Me.txtmatalmacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_1.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_1.CbBuscarPosicion = 0
        Me.txtmatalmacen_1.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_1.CbEsRequerido = False
        Me.txtmatalmacen_1.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtmatalmacen_1.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtmatalmacen_1.CbUserValues = Nothing
        Me.txtmatalmacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatalmacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_1.Location = New System.Drawing.Point(100, 77)
        Me.txtmatalmacen_1.Name = "txtmatalmacen_1"
        Me.txtmatalmacen_1.ReadOnly = True
        Me.txtmatalmacen_1.Size = New System.Drawing.Size(24, 20)
        Me.txtmatalmacen_1.TabIndex = 10195
        Me.txtmatalmacen_1.Tag = "1"
        '
        'txtmatalmacen_0
        '
        Me.txtmatalmacen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatalmacen_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatalmacen_0.CbBuscarEntidad = Nothing
        Me.txtmatalmacen_0.CbBuscarPosicion = 0
        Me.txtmatalmacen_0.CbDecimals = CType(2, Byte)
        Me.txtmatalmacen_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatalmacen_0.CbEsRequerido = False
        Me.txtmatalmacen_0.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtmatalmacen_0.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtmatalmacen_0.CbUserValues = Nothing
        Me.txtmatalmacen_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatalmacen_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatalmacen_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatalmacen_0.Location = New System.Drawing.Point(62, 77)
        Me.txtmatalmacen_0.Name = "txtmatalmacen_0"
        Me.txtmatalmacen_0.ReadOnly = True
        Me.txtmatalmacen_0.Size = New System.Drawing.Size(24, 20)
        Me.txtmatalmacen_0.TabIndex = 10194
        Me.txtmatalmacen_0.Tag = "0"
        '
        'BtnSubFamilia
        '
        Me.BtnSubFamilia.Location = New System.Drawing.Point(24, 192)
        Me.BtnSubFamilia.Name = "BtnSubFamilia"
        Me.BtnSubFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnSubFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnSubFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnSubFamilia.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnSubFamilia.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnSubFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnSubFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnSubFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.TabIndex = 6
        Me.BtnSubFamilia.Tag = "subfamilia"
        Me.BtnSubFamilia.Values.Text = ""
        '
        'BtnMtrFamilia
        '
        Me.BtnMtrFamilia.Location = New System.Drawing.Point(24, 161)
        Me.BtnMtrFamilia.Name = "BtnMtrFamilia"
        Me.BtnMtrFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrFamilia.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrFamilia.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMtrFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrFamilia.TabIndex = 5
        Me.BtnMtrFamilia.Tag = "mtrfamilia"
        Me.BtnMtrFamilia.Values.Text = ""
        '
        'BtnMtrTipo
        '
        Me.BtnMtrTipo.Location = New System.Drawing.Point(24, 126)
        Me.BtnMtrTipo.Name = "BtnMtrTipo"
        Me.BtnMtrTipo.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrTipo.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrTipo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMtrTipo.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.TabIndex = 4
        Me.BtnMtrTipo.Tag = "mtrtipo"
        Me.BtnMtrTipo.Values.Text = ""
        '
        'txtnomsubf
        '
        Me.txtnomsubf.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtnomsubf.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtnomsubf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnomsubf.CbBuscarEntidad = "subfamilia"
        Me.txtnomsubf.CbBuscarPosicion = 1
        Me.txtnomsubf.CbDecimals = CType(2, Byte)
        Me.txtnomsubf.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtnomsubf.CbEsRequerido = False
        Me.txtnomsubf.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtnomsubf.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtnomsubf.CbUserValues = Nothing
        Me.txtnomsubf.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtnomsubf.ForeColor = System.Drawing.Color.Red
        Me.txtnomsubf.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtnomsubf.Location = New System.Drawing.Point(56, 194)
        Me.txtnomsubf.Name = "txtnomsubf"
        Me.txtnomsubf.ReadOnly = True
        Me.txtnomsubf.Size = New System.Drawing.Size(324, 20)
        Me.txtnomsubf.TabIndex = 10188
        Me.txtnomsubf.Tag = "27"
        '
        'txtnomfam
        '
        Me.txtnomfam.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtnomfam.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtnomfam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnomfam.CbBuscarEntidad = "mtrfamilia"
        Me.txtnomfam.CbBuscarPosicion = 1
        Me.txtnomfam.CbDecimals = CType(2, Byte)
        Me.txtnomfam.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtnomfam.CbEsRequerido = False
        Me.txtnomfam.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtnomfam.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtnomfam.CbUserValues = Nothing
        Me.txtnomfam.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtnomfam.ForeColor = System.Drawing.Color.Red
        Me.txtnomfam.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtnomfam.Location = New System.Drawing.Point(56, 160)
        Me.txtnomfam.Name = "txtnomfam"
        Me.txtnomfam.ReadOnly = True
        Me.txtnomfam.Size = New System.Drawing.Size(324, 20)
        Me.txtnomfam.TabIndex = 10189
        Me.txtnomfam.Tag = "26"
        '
        'txtnomtipo
        '
        Me.txtnomtipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtnomtipo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtnomtipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnomtipo.CbBuscarEntidad = "mtrtipo"
        Me.txtnomtipo.CbBuscarPosicion = 1
        Me.txtnomtipo.CbDecimals = CType(2, Byte)
        Me.txtnomtipo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtnomtipo.CbEsRequerido = False
        Me.txtnomtipo.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtnomtipo.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtnomtipo.CbUserValues = Nothing
        Me.txtnomtipo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtnomtipo.ForeColor = System.Drawing.Color.Red
        Me.txtnomtipo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtnomtipo.Location = New System.Drawing.Point(56, 125)
        Me.txtnomtipo.Name = "txtnomtipo"
        Me.txtnomtipo.ReadOnly = True
        Me.txtnomtipo.Size = New System.Drawing.Size(324, 20)
        Me.txtnomtipo.TabIndex = 10190
        Me.txtnomtipo.Tag = "25"
        '
        'txtidfam
        '
        Me.txtidfam.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidfam.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidfam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidfam.CbBuscarEntidad = "mtrfamilia"
        Me.txtidfam.CbBuscarPosicion = 0
        Me.txtidfam.CbDecimals = CType(2, Byte)
        Me.txtidfam.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidfam.CbEsRequerido = False
        Me.txtidfam.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtidfam.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtidfam.CbUserValues = Nothing
        Me.txtidfam.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidfam.ForeColor = System.Drawing.Color.Red
        Me.txtidfam.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidfam.Location = New System.Drawing.Point(56, 160)
        Me.txtidfam.Name = "txtidfam"
        Me.txtidfam.ReadOnly = True
        Me.txtidfam.Size = New System.Drawing.Size(54, 20)
        Me.txtidfam.TabIndex = 10185
        Me.txtidfam.Tag = "-1"
        '
        'txtidsubf
        '
        Me.txtidsubf.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidsubf.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidsubf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidsubf.CbBuscarEntidad = "subfamilia"
        Me.txtidsubf.CbBuscarPosicion = 0
        Me.txtidsubf.CbDecimals = CType(2, Byte)
        Me.txtidsubf.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidsubf.CbEsRequerido = False
        Me.txtidsubf.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtidsubf.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtidsubf.CbUserValues = Nothing
        Me.txtidsubf.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidsubf.ForeColor = System.Drawing.Color.Red
        Me.txtidsubf.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidsubf.Location = New System.Drawing.Point(56, 194)
        Me.txtidsubf.Name = "txtidsubf"
        Me.txtidsubf.ReadOnly = True
        Me.txtidsubf.Size = New System.Drawing.Size(54, 20)
        Me.txtidsubf.TabIndex = 10186
        Me.txtidsubf.Tag = "18"
        Me.txtidsubf.Text = "-1"
        '
        'txtidtipo
        '
        Me.txtidtipo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidtipo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidtipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidtipo.CbBuscarEntidad = "mtrtipo"
        Me.txtidtipo.CbBuscarPosicion = 0
        Me.txtidtipo.CbDecimals = CType(2, Byte)
        Me.txtidtipo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidtipo.CbEsRequerido = False
        Me.txtidtipo.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.txtidtipo.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.txtidtipo.CbUserValues = Nothing
        Me.txtidtipo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidtipo.ForeColor = System.Drawing.Color.Red
        Me.txtidtipo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidtipo.Location = New System.Drawing.Point(56, 125)
        Me.txtidtipo.Name = "txtidtipo"
        Me.txtidtipo.ReadOnly = True
        Me.txtidtipo.Size = New System.Drawing.Size(54, 20)
        Me.txtidtipo.TabIndex = 10187
        Me.txtidtipo.Tag = "2"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(59, 111)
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
        Me.LabelEx4.Location = New System.Drawing.Point(59, 180)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx4.TabIndex = 10183
        Me.LabelEx4.Text = "Subfamilia "
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(59, 146)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx3.TabIndex = 10182
        Me.LabelEx3.Text = "Familia"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx75.Location = New System.Drawing.Point(568, 148)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx75.TabIndex = 10181
        Me.LabelEx75.Text = "€"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx74.Location = New System.Drawing.Point(568, 124)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx74.TabIndex = 10180
        Me.LabelEx74.Text = "€"
        '
        'LabelEx72
        '
        Me.LabelEx72.AutoSize = True
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(568, 194)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx72.TabIndex = 10179
        Me.LabelEx72.Text = "€"
        '
        'txtpreciocoste
        '
        Me.txtpreciocoste.BackColor = System.Drawing.Color.White
        Me.txtpreciocoste.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreciocoste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreciocoste.CausesValidation = False
        Me.txtpreciocoste.CbBuscarEntidad = Nothing
        Me.txtpreciocoste.CbBuscarPosicion = 0
        Me.txtpreciocoste.CbDecimals = CType(2, Byte)
        Me.txtpreciocoste.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreciocoste.CbEsRequerido = False
        Me.txtpreciocoste.CbFormat = CLPTextBox.tbFormats.CANTIDAD_CON_2_DECIMALES
        Me.txtpreciocoste.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.txtpreciocoste.CbUserValues = Nothing
        Me.txtpreciocoste.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreciocoste.ForeColor = System.Drawing.Color.Black
        Me.txtpreciocoste.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreciocoste.Location = New System.Drawing.Point(483, 122)
        Me.txtpreciocoste.MaxLength = 10
        Me.txtpreciocoste.Name = "txtpreciocoste"
        Me.txtpreciocoste.Size = New System.Drawing.Size(85, 20)
        Me.txtpreciocoste.TabIndex = 7
        Me.txtpreciocoste.Tag = "21"
        Me.txtpreciocoste.Text = "0"
        Me.txtpreciocoste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(441, 124)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx71.TabIndex = 10177
        Me.LabelEx71.Text = "Coste"
        '
        'txtprecioconiva
        '
        Me.txtprecioconiva.BackColor = System.Drawing.Color.White
        Me.txtprecioconiva.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprecioconiva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprecioconiva.CausesValidation = False
        Me.txtprecioconiva.CbBuscarEntidad = Nothing
        Me.txtprecioconiva.CbBuscarPosicion = 0
        Me.txtprecioconiva.CbDecimals = CType(2, Byte)
        Me.txtprecioconiva.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprecioconiva.CbEsRequerido = False
        Me.txtprecioconiva.CbFormat = CLPTextBox.tbFormats.CANTIDAD_CON_2_DECIMALES
        Me.txtprecioconiva.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.txtprecioconiva.CbUserValues = Nothing
        Me.txtprecioconiva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprecioconiva.ForeColor = System.Drawing.Color.Black
        Me.txtprecioconiva.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprecioconiva.Location = New System.Drawing.Point(483, 192)
        Me.txtprecioconiva.MaxLength = 10
        Me.txtprecioconiva.Name = "txtprecioconiva"
        Me.txtprecioconiva.Size = New System.Drawing.Size(85, 20)
        Me.txtprecioconiva.TabIndex = 10
        Me.txtprecioconiva.Tag = "20"
        Me.txtprecioconiva.Text = "0"
        Me.txtprecioconiva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelIva
        '
        Me.LabelIva.AutoSize = True
        Me.LabelIva.BackColor = System.Drawing.Color.Transparent
        Me.LabelIva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelIva.Location = New System.Drawing.Point(392, 196)
        Me.LabelIva.Name = "LabelIva"
        Me.LabelIva.Size = New System.Drawing.Size(86, 13)
        Me.LabelIva.TabIndex = 10175
        Me.LabelIva.Text = "Venta Con Iva"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(452, 171)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx17.TabIndex = 10178
        Me.LabelEx17.Text = "Iva"
        '
        'txtprecioventa
        '
        Me.txtprecioventa.BackColor = System.Drawing.Color.White
        Me.txtprecioventa.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprecioventa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprecioventa.CausesValidation = False
        Me.txtprecioventa.CbBuscarEntidad = Nothing
        Me.txtprecioventa.CbBuscarPosicion = 0
        Me.txtprecioventa.CbDecimals = CType(2, Byte)
        Me.txtprecioventa.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprecioventa.CbEsRequerido = False
        Me.txtprecioventa.CbFormat = CLPTextBox.tbFormats.CANTIDAD_CON_2_DECIMALES
        Me.txtprecioventa.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.txtprecioventa.CbUserValues = Nothing
        Me.txtprecioventa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprecioventa.ForeColor = System.Drawing.Color.Black
        Me.txtprecioventa.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprecioventa.Location = New System.Drawing.Point(483, 145)
        Me.txtprecioventa.MaxLength = 10
        Me.txtprecioventa.Name = "txtprecioventa"
        Me.txtprecioventa.Size = New System.Drawing.Size(85, 20)
        Me.txtprecioventa.TabIndex = 8
        Me.txtprecioventa.Tag = "10"
        Me.txtprecioventa.Text = "0"
        Me.txtprecioventa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(440, 147)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx12.TabIndex = 10176
        Me.LabelEx12.Text = "Venta"
        '
        'cmbiva
        '
        Me.cmbiva.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbiva.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbiva.BackColor = System.Drawing.Color.White
        Me.cmbiva.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbiva.CbBuscarEntidad = "tipiva"
        Me.cmbiva.CbBuscarPosicion = 0
        Me.cmbiva.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.ENTERO
        Me.cmbiva.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbiva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbiva.ForeColor = System.Drawing.Color.Black
        Me.cmbiva.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbiva.FormattingEnabled = True
        Me.cmbiva.Location = New System.Drawing.Point(484, 168)
        Me.cmbiva.Name = "cmbiva"
        Me.cmbiva.Size = New System.Drawing.Size(83, 21)
        Me.cmbiva.TabIndex = 9
        Me.cmbiva.Tag = "11"
        '
        'TxTCantidad_C
        '
        Me.TxTCantidad_C.BackColor = System.Drawing.Color.White
        Me.TxTCantidad_C.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTCantidad_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTCantidad_C.CbBuscarEntidad = Nothing
        Me.TxTCantidad_C.CbBuscarPosicion = 0
        Me.TxTCantidad_C.CbDecimals = CType(2, Byte)
        Me.TxTCantidad_C.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTCantidad_C.CbEsRequerido = False
        Me.TxTCantidad_C.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTCantidad_C.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.TxTCantidad_C.CbUserValues = Nothing
        Me.TxTCantidad_C.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTCantidad_C.ForeColor = System.Drawing.Color.Black
        Me.TxTCantidad_C.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTCantidad_C.Location = New System.Drawing.Point(416, 254)
        Me.TxTCantidad_C.Name = "TxTCantidad_C"
        Me.TxTCantidad_C.Size = New System.Drawing.Size(62, 20)
        Me.TxTCantidad_C.TabIndex = 12
        Me.TxTCantidad_C.Text = "1"
        Me.TxTCantidad_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTmaterialnom_C
        '
        Me.TxTmaterialnom_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTmaterialnom_C.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTmaterialnom_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTmaterialnom_C.CbBuscarEntidad = Nothing
        Me.TxTmaterialnom_C.CbBuscarPosicion = 0
        Me.TxTmaterialnom_C.CbDecimals = CType(2, Byte)
        Me.TxTmaterialnom_C.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTmaterialnom_C.CbEsRequerido = False
        Me.TxTmaterialnom_C.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTmaterialnom_C.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxTmaterialnom_C.CbUserValues = Nothing
        Me.TxTmaterialnom_C.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTmaterialnom_C.ForeColor = System.Drawing.Color.Red
        Me.TxTmaterialnom_C.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTmaterialnom_C.Location = New System.Drawing.Point(56, 254)
        Me.TxTmaterialnom_C.Name = "TxTmaterialnom_C"
        Me.TxTmaterialnom_C.ReadOnly = True
        Me.TxTmaterialnom_C.Size = New System.Drawing.Size(357, 20)
        Me.TxTmaterialnom_C.TabIndex = 14
        '
        'TxTmaterialid_C
        '
        Me.TxTmaterialid_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTmaterialid_C.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTmaterialid_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTmaterialid_C.CbBuscarEntidad = Nothing
        Me.TxTmaterialid_C.CbBuscarPosicion = 0
        Me.TxTmaterialid_C.CbDecimals = CType(2, Byte)
        Me.TxTmaterialid_C.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTmaterialid_C.CbEsRequerido = False
        Me.TxTmaterialid_C.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxTmaterialid_C.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxTmaterialid_C.CbUserValues = Nothing
        Me.TxTmaterialid_C.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTmaterialid_C.ForeColor = System.Drawing.Color.Red
        Me.TxTmaterialid_C.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTmaterialid_C.Location = New System.Drawing.Point(74, 254)
        Me.TxTmaterialid_C.Name = "TxTmaterialid_C"
        Me.TxTmaterialid_C.ReadOnly = True
        Me.TxTmaterialid_C.Size = New System.Drawing.Size(51, 20)
        Me.TxTmaterialid_C.TabIndex = 14
        '
        'BtnOpcionRB
        '
        Me.BtnOpcionRB.Location = New System.Drawing.Point(24, 253)
        Me.BtnOpcionRB.Name = "BtnOpcionRB"
        Me.BtnOpcionRB.Size = New System.Drawing.Size(26, 21)
        Me.BtnOpcionRB.StateDisabled.Back.Image = CType(resources.GetObject("BtnOpcionRB.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnOpcionRB.StateNormal.Back.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnOpcionRB.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnOpcionRB.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnOpcionRB.StateNormal.Border.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StatePressed.Back.Image = CType(resources.GetObject("BtnOpcionRB.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnOpcionRB.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnOpcionRB.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnOpcionRB.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateTracking.Back.Image = CType(resources.GetObject("BtnOpcionRB.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnOpcionRB.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnOpcionRB.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnOpcionRB.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.TabIndex = 11
        Me.BtnOpcionRB.Tag = "almacen"
        Me.BtnOpcionRB.Values.Text = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(249, 78)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx1.TabIndex = 13
        Me.LabelEx1.Text = "Cantidad"
        '
        'lblopcionbusqueda
        '
        Me.lblopcionbusqueda.AutoSize = True
        Me.lblopcionbusqueda.BackColor = System.Drawing.Color.Transparent
        Me.lblopcionbusqueda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblopcionbusqueda.Location = New System.Drawing.Point(59, 238)
        Me.lblopcionbusqueda.Name = "lblopcionbusqueda"
        Me.lblopcionbusqueda.Size = New System.Drawing.Size(54, 13)
        Me.lblopcionbusqueda.TabIndex = 13
        Me.lblopcionbusqueda.Text = "Material"
        '
        'BtnAñadir
        '
        Me.BtnAñadir.Location = New System.Drawing.Point(481, 251)
        Me.BtnAñadir.Name = "BtnAñadir"
        Me.BtnAñadir.Size = New System.Drawing.Size(55, 25)
        Me.BtnAñadir.TabIndex = 13
        Me.BtnAñadir.Values.Text = "Añadir"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.RectangleShape5, Me.RectangleShape1, Me.RectangleShape2, Me.RectangleShape3, Me.RectangleShape4})
        Me.ShapeContainer1.Size = New System.Drawing.Size(603, 296)
        Me.ShapeContainer1.TabIndex = 10203
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 491
        Me.LineShape1.X2 = 491
        Me.LineShape1.Y1 = 16
        Me.LineShape1.Y2 = 103
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(549, 235)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(33, 65)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(18, 15)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(563, 88)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(389, 110)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(193, 111)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(18, 110)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(368, 111)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(18, 235)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(528, 48)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GC)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 321)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(603, 332)
        Me.Panel2.TabIndex = 17
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.Location = New System.Drawing.Point(0, 0)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(603, 332)
        Me.GC.TabIndex = 33
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LV})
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
        Me.GV.OptionsView.EnableAppearanceEvenRow = True
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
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
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCrear)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnFabricar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(6, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(603, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 16
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.Location = New System.Drawing.Point(12, 2)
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
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnCrear
        '
        Me.TBtnCrear.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCrear.Location = New System.Drawing.Point(71, 2)
        Me.TBtnCrear.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCrear.Name = "TBtnCrear"
        Me.TBtnCrear.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCrear.Size = New System.Drawing.Size(98, 21)
        Me.TBtnCrear.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrear.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrear.StateCommon.Back.Image = CType(resources.GetObject("TBtnCrear.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCrear.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrear.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrear.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrear.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrear.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrear.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrear.StateNormal.Back.Image = CType(resources.GetObject("TBtnCrear.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCrear.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrear.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrear.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCrear.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrear.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrear.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrear.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrear.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrear.StatePressed.Back.Image = CType(resources.GetObject("TBtnCrear.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCrear.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrear.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrear.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCrear.TabIndex = 5
        Me.TBtnCrear.Values.Text = "Crear Kit Venta"
        '
        'TBtnFabricar
        '
        Me.TBtnFabricar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnFabricar.Location = New System.Drawing.Point(172, 2)
        Me.TBtnFabricar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnFabricar.Name = "TBtnFabricar"
        Me.TBtnFabricar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnFabricar.Size = New System.Drawing.Size(88, 21)
        Me.TBtnFabricar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnFabricar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnFabricar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnFabricar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnFabricar.StateCommon.Back.Image = CType(resources.GetObject("TBtnFabricar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnFabricar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnFabricar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnFabricar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnFabricar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnFabricar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnFabricar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnFabricar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnFabricar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnFabricar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnFabricar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnFabricar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnFabricar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnFabricar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnFabricar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnFabricar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnFabricar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnFabricar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnFabricar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnFabricar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnFabricar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnFabricar.TabIndex = 5
        Me.TBtnFabricar.Values.Text = "Fabricar Kits"
        '
        'CMTbtnEliminar
        '
        Me.CMTbtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTbtnEliminar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMEliminar})
        Me.CMTbtnEliminar.Name = "CMTbtnEliminar"
        Me.CMTbtnEliminar.Size = New System.Drawing.Size(143, 26)
        '
        'TSMEliminar
        '
        Me.TSMEliminar.Image = CType(resources.GetObject("TSMEliminar.Image"), System.Drawing.Image)
        Me.TSMEliminar.Name = "TSMEliminar"
        Me.TSMEliminar.Size = New System.Drawing.Size(142, 22)
        Me.TSMEliminar.Text = "Eliminar Linea"
        '
        'TxtPosibles
        '
        Me.TxtPosibles.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtPosibles.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtPosibles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPosibles.CbBuscarEntidad = Nothing
        Me.TxtPosibles.CbBuscarPosicion = 0
        Me.TxtPosibles.CbDecimals = CType(2, Byte)
        Me.TxtPosibles.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtPosibles.CbEsRequerido = False
        Me.TxtPosibles.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxtPosibles.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxtPosibles.CbUserValues = Nothing
        Me.TxtPosibles.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPosibles.ForeColor = System.Drawing.Color.Red
        Me.TxtPosibles.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtPosibles.Location = New System.Drawing.Point(506, 62)
        Me.TxtPosibles.Name = "TxtPosibles"
        Me.TxtPosibles.ReadOnly = True
        Me.TxtPosibles.Size = New System.Drawing.Size(62, 20)
        Me.TxtPosibles.TabIndex = 16
        Me.TxtPosibles.Text = "0"
        Me.TxtPosibles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.White
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(509, 85)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx8.TabIndex = 10203
        Me.LabelEx8.Text = "Stock"
        '
        'TxtStock
        '
        Me.TxtStock.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtStock.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtStock.CbBuscarEntidad = Nothing
        Me.TxtStock.CbBuscarPosicion = 0
        Me.TxtStock.CbDecimals = CType(2, Byte)
        Me.TxtStock.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtStock.CbEsRequerido = False
        Me.TxtStock.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxtStock.CbTipoTexto = CLPTextBox.TipTexto.ENTERO
        Me.TxtStock.CbUserValues = Nothing
        Me.TxtStock.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtStock.ForeColor = System.Drawing.Color.Red
        Me.TxtStock.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtStock.Location = New System.Drawing.Point(506, 100)
        Me.TxtStock.Name = "TxtStock"
        Me.TxtStock.ReadOnly = True
        Me.TxtStock.Size = New System.Drawing.Size(62, 20)
        Me.TxtStock.TabIndex = 10202
        Me.TxtStock.Text = "0"
        Me.TxtStock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.White
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(386, 86)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx9.TabIndex = 10206
        Me.LabelEx9.Text = "Referencia"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtRefKit
        '
        Me.TxtRefKit.BackColor = System.Drawing.Color.White
        Me.TxtRefKit.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtRefKit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRefKit.CbBuscarEntidad = Nothing
        Me.TxtRefKit.CbBuscarPosicion = 0
        Me.TxtRefKit.CbDecimals = CType(2, Byte)
        Me.TxtRefKit.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtRefKit.CbEsRequerido = False
        Me.TxtRefKit.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.TxtRefKit.CbTipoTexto = CLPTextBox.TipTexto.NUMERO_CON_DECIMAL
        Me.TxtRefKit.CbUserValues = Nothing
        Me.TxtRefKit.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRefKit.ForeColor = System.Drawing.Color.Black
        Me.TxtRefKit.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtRefKit.Location = New System.Drawing.Point(383, 102)
        Me.TxtRefKit.Name = "TxtRefKit"
        Me.TxtRefKit.Size = New System.Drawing.Size(104, 20)
        Me.TxtRefKit.TabIndex = 3
        Me.TxtRefKit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmGenerarKitVenta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 653)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelEx9)
        Me.Controls.Add(Me.TxtRefKit)
        Me.Controls.Add(Me.LabelEx8)
        Me.Controls.Add(Me.TxtStock)
        Me.Controls.Add(Me.TxtPosibles)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGenerarKitVenta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generar Kit de Venta"
        Me.Panel1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.BtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOpcionRB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAñadir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCrear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnFabricar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTbtnEliminar.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
