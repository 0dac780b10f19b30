<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNSerie
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNSerie))
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl
        Me.BtnColorear = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.RBBaja = New System.Windows.Forms.RadioButton
        Me.TxtAlmacen = New CLPTextBox.TextBoxEx
        Me.LbAlmacen = New CLPLabel.LabelEx
        Me.TxtMaterial = New CLPTextBox.TextBoxEx
        Me.RBPredAlmacen = New System.Windows.Forms.RadioButton
        Me.RBAllAlmacenes = New System.Windows.Forms.RadioButton
        Me.TxtidMaterial = New CLPTextBox.TextBoxEx
        Me.TxtCDiferencia = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.TxtCAsignada = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.TxtCAAsignar = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.GBNSerieDel = New System.Windows.Forms.GroupBox
        Me.TxtNSerieDel = New CLPTextBox.TextBoxEx
        Me.BtnDelNSerie = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.GBNSerieAdd = New System.Windows.Forms.GroupBox
        Me.TxtNSerieAdd = New CLPTextBox.TextBoxEx
        Me.BtnAddNSerie = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.GBNSerieAsociar = New System.Windows.Forms.GroupBox
        Me.TxtNSerieAsociar = New CLPTextBox.TextBoxEx
        Me.BtnAsociarNSerie = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        CType(Me.BtnColorear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBNSerieDel.SuspendLayout()
        CType(Me.BtnDelNSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBNSerieAdd.SuspendLayout()
        CType(Me.BtnAddNSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBNSerieAsociar.SuspendLayout()
        CType(Me.BtnAsociarNSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl
        '
        Me.PanelControl.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl.Appearance.Options.UseBackColor = True
        Me.PanelControl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl.Controls.Add(Me.BtnColorear)
        Me.PanelControl.Controls.Add(Me.RBBaja)
        Me.PanelControl.Controls.Add(Me.TxtAlmacen)
        Me.PanelControl.Controls.Add(Me.LbAlmacen)
        Me.PanelControl.Controls.Add(Me.TxtMaterial)
        Me.PanelControl.Controls.Add(Me.RBPredAlmacen)
        Me.PanelControl.Controls.Add(Me.RBAllAlmacenes)
        Me.PanelControl.Controls.Add(Me.TxtidMaterial)
        Me.PanelControl.Controls.Add(Me.TxtCDiferencia)
        Me.PanelControl.Controls.Add(Me.LabelEx6)
        Me.PanelControl.Controls.Add(Me.TxtCAsignada)
        Me.PanelControl.Controls.Add(Me.LabelEx5)
        Me.PanelControl.Controls.Add(Me.TxtCAAsignar)
        Me.PanelControl.Controls.Add(Me.LabelEx4)
        Me.PanelControl.Controls.Add(Me.GBNSerieDel)
        Me.PanelControl.Controls.Add(Me.LabelEx3)
        Me.PanelControl.Controls.Add(Me.GBNSerieAdd)
        Me.PanelControl.Controls.Add(Me.GC)
        Me.PanelControl.Controls.Add(Me.GBNSerieAsociar)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(638, 508)
        Me.PanelControl.TabIndex = 0
        '
        'BtnColorear
        '
        Me.BtnColorear.Location = New System.Drawing.Point(600, 189)
        Me.BtnColorear.Name = "BtnColorear"
        Me.BtnColorear.Size = New System.Drawing.Size(26, 24)
        Me.BtnColorear.StateCommon.Back.Image = CType(resources.GetObject("KryptonButton1.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnColorear.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnColorear.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnColorear.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnColorear.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnColorear.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnColorear.TabIndex = 4324281
        Me.BtnColorear.Tag = "tipUnidadesMedida"
        Me.BtnColorear.Values.Text = ""
        Me.BtnColorear.Visible = False
        '
        'RBBaja
        '
        Me.RBBaja.AutoSize = True
        Me.RBBaja.BackColor = System.Drawing.Color.Transparent
        Me.RBBaja.Location = New System.Drawing.Point(267, 194)
        Me.RBBaja.Name = "RBBaja"
        Me.RBBaja.Size = New System.Drawing.Size(86, 17)
        Me.RBBaja.TabIndex = 4324279
        Me.RBBaja.Text = "NSeries Baja"
        Me.RBBaja.UseVisualStyleBackColor = False
        Me.RBBaja.Visible = False
        '
        'TxtAlmacen
        '
        Me.TxtAlmacen.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtAlmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAlmacen.CbBuscarEntidad = Nothing
        Me.TxtAlmacen.CbBuscarPosicion = 0
        Me.TxtAlmacen.CbDecimals = CType(2, Byte)
        Me.TxtAlmacen.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtAlmacen.CbEsRequerido = False
        Me.TxtAlmacen.CbFormat = CLPTextBox.tbFormats.Nada
        Me.TxtAlmacen.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxtAlmacen.CbUserValues = Nothing
        Me.TxtAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAlmacen.ForeColor = System.Drawing.Color.Red
        Me.TxtAlmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtAlmacen.Location = New System.Drawing.Point(207, 43)
        Me.TxtAlmacen.Name = "TxtAlmacen"
        Me.TxtAlmacen.ReadOnly = True
        Me.TxtAlmacen.Size = New System.Drawing.Size(278, 20)
        Me.TxtAlmacen.TabIndex = 4324278
        '
        'LbAlmacen
        '
        Me.LbAlmacen.AutoSize = True
        Me.LbAlmacen.BackColor = System.Drawing.Color.White
        Me.LbAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LbAlmacen.Location = New System.Drawing.Point(148, 46)
        Me.LbAlmacen.Name = "LbAlmacen"
        Me.LbAlmacen.Size = New System.Drawing.Size(56, 13)
        Me.LbAlmacen.TabIndex = 4324277
        Me.LbAlmacen.Text = "Almacén"
        '
        'TxtMaterial
        '
        Me.TxtMaterial.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMaterial.CbBuscarEntidad = Nothing
        Me.TxtMaterial.CbBuscarPosicion = 0
        Me.TxtMaterial.CbDecimals = CType(2, Byte)
        Me.TxtMaterial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtMaterial.CbEsRequerido = False
        Me.TxtMaterial.CbFormat = CLPTextBox.tbFormats.Nada
        Me.TxtMaterial.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxtMaterial.CbUserValues = Nothing
        Me.TxtMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtMaterial.ForeColor = System.Drawing.Color.Red
        Me.TxtMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtMaterial.Location = New System.Drawing.Point(71, 18)
        Me.TxtMaterial.Name = "TxtMaterial"
        Me.TxtMaterial.ReadOnly = True
        Me.TxtMaterial.Size = New System.Drawing.Size(555, 20)
        Me.TxtMaterial.TabIndex = 4324267
        '
        'RBPredAlmacen
        '
        Me.RBPredAlmacen.AutoSize = True
        Me.RBPredAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.RBPredAlmacen.Checked = True
        Me.RBPredAlmacen.Location = New System.Drawing.Point(10, 194)
        Me.RBPredAlmacen.Name = "RBPredAlmacen"
        Me.RBPredAlmacen.Size = New System.Drawing.Size(122, 17)
        Me.RBPredAlmacen.TabIndex = 4324276
        Me.RBPredAlmacen.TabStop = True
        Me.RBPredAlmacen.Text = "Almacén Predefinido"
        Me.RBPredAlmacen.UseVisualStyleBackColor = False
        '
        'RBAllAlmacenes
        '
        Me.RBAllAlmacenes.AutoSize = True
        Me.RBAllAlmacenes.BackColor = System.Drawing.Color.Transparent
        Me.RBAllAlmacenes.Location = New System.Drawing.Point(138, 194)
        Me.RBAllAlmacenes.Name = "RBAllAlmacenes"
        Me.RBAllAlmacenes.Size = New System.Drawing.Size(126, 17)
        Me.RBAllAlmacenes.TabIndex = 4324275
        Me.RBAllAlmacenes.Text = "Todos los Almacenes"
        Me.RBAllAlmacenes.UseVisualStyleBackColor = False
        '
        'TxtidMaterial
        '
        Me.TxtidMaterial.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtidMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtidMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtidMaterial.CbBuscarEntidad = Nothing
        Me.TxtidMaterial.CbBuscarPosicion = 0
        Me.TxtidMaterial.CbDecimals = CType(2, Byte)
        Me.TxtidMaterial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtidMaterial.CbEsRequerido = False
        Me.TxtidMaterial.CbFormat = CLPTextBox.tbFormats.Nada
        Me.TxtidMaterial.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxtidMaterial.CbUserValues = Nothing
        Me.TxtidMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtidMaterial.ForeColor = System.Drawing.Color.Red
        Me.TxtidMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtidMaterial.Location = New System.Drawing.Point(71, 18)
        Me.TxtidMaterial.Name = "TxtidMaterial"
        Me.TxtidMaterial.ReadOnly = True
        Me.TxtidMaterial.Size = New System.Drawing.Size(100, 20)
        Me.TxtidMaterial.TabIndex = 4324274
        '
        'TxtCDiferencia
        '
        Me.TxtCDiferencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCDiferencia.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCDiferencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCDiferencia.CbBuscarEntidad = Nothing
        Me.TxtCDiferencia.CbBuscarPosicion = 0
        Me.TxtCDiferencia.CbDecimals = CType(2, Byte)
        Me.TxtCDiferencia.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCDiferencia.CbEsRequerido = False
        Me.TxtCDiferencia.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.TxtCDiferencia.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxtCDiferencia.CbUserValues = Nothing
        Me.TxtCDiferencia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCDiferencia.ForeColor = System.Drawing.Color.Red
        Me.TxtCDiferencia.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCDiferencia.Location = New System.Drawing.Point(385, 86)
        Me.TxtCDiferencia.Name = "TxtCDiferencia"
        Me.TxtCDiferencia.ReadOnly = True
        Me.TxtCDiferencia.Size = New System.Drawing.Size(100, 20)
        Me.TxtCDiferencia.TabIndex = 4324273
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.White
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(379, 71)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(117, 13)
        Me.LabelEx6.TabIndex = 4324272
        Me.LabelEx6.Text = "Cantidad Diferencia"
        '
        'TxtCAsignada
        '
        Me.TxtCAsignada.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCAsignada.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCAsignada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCAsignada.CbBuscarEntidad = Nothing
        Me.TxtCAsignada.CbBuscarPosicion = 0
        Me.TxtCAsignada.CbDecimals = CType(2, Byte)
        Me.TxtCAsignada.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCAsignada.CbEsRequerido = False
        Me.TxtCAsignada.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.TxtCAsignada.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxtCAsignada.CbUserValues = Nothing
        Me.TxtCAsignada.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCAsignada.ForeColor = System.Drawing.Color.Red
        Me.TxtCAsignada.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCAsignada.Location = New System.Drawing.Point(269, 86)
        Me.TxtCAsignada.Name = "TxtCAsignada"
        Me.TxtCAsignada.ReadOnly = True
        Me.TxtCAsignada.Size = New System.Drawing.Size(100, 20)
        Me.TxtCAsignada.TabIndex = 4324271
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.White
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(264, 71)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx5.TabIndex = 4324270
        Me.LabelEx5.Text = "Cantidad Asignada"
        '
        'TxtCAAsignar
        '
        Me.TxtCAAsignar.BackColor = System.Drawing.Color.White
        Me.TxtCAAsignar.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCAAsignar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCAAsignar.CbBuscarEntidad = Nothing
        Me.TxtCAAsignar.CbBuscarPosicion = 0
        Me.TxtCAAsignar.CbDecimals = CType(2, Byte)
        Me.TxtCAAsignar.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCAAsignar.CbEsRequerido = False
        Me.TxtCAAsignar.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.TxtCAAsignar.CbTipoTexto = CLPTextBox.TipTexto.Normal_sin_comillas
        Me.TxtCAAsignar.CbUserValues = Nothing
        Me.TxtCAAsignar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCAAsignar.ForeColor = System.Drawing.Color.Black
        Me.TxtCAAsignar.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCAAsignar.Location = New System.Drawing.Point(153, 86)
        Me.TxtCAAsignar.Name = "TxtCAAsignar"
        Me.TxtCAAsignar.Size = New System.Drawing.Size(100, 20)
        Me.TxtCAAsignar.TabIndex = 0
        Me.TxtCAAsignar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.White
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(148, 71)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx4.TabIndex = 4324268
        Me.LabelEx4.Text = "Cantidad a Asignar"
        '
        'GBNSerieDel
        '
        Me.GBNSerieDel.Controls.Add(Me.TxtNSerieDel)
        Me.GBNSerieDel.Controls.Add(Me.BtnDelNSerie)
        Me.GBNSerieDel.Controls.Add(Me.LabelEx2)
        Me.GBNSerieDel.Location = New System.Drawing.Point(320, 116)
        Me.GBNSerieDel.Name = "GBNSerieDel"
        Me.GBNSerieDel.Size = New System.Drawing.Size(306, 72)
        Me.GBNSerieDel.TabIndex = 30
        Me.GBNSerieDel.TabStop = False
        Me.GBNSerieDel.Text = "Dar de Baja Serial"
        '
        'TxtNSerieDel
        '
        Me.TxtNSerieDel.BackColor = System.Drawing.Color.White
        Me.TxtNSerieDel.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtNSerieDel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNSerieDel.CbBuscarEntidad = Nothing
        Me.TxtNSerieDel.CbBuscarPosicion = 0
        Me.TxtNSerieDel.CbDecimals = CType(2, Byte)
        Me.TxtNSerieDel.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtNSerieDel.CbEsRequerido = False
        Me.TxtNSerieDel.CbFormat = CLPTextBox.tbFormats.Nada
        Me.TxtNSerieDel.CbTipoTexto = CLPTextBox.TipTexto.Normal_sin_comillas
        Me.TxtNSerieDel.CbUserValues = Nothing
        Me.TxtNSerieDel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNSerieDel.ForeColor = System.Drawing.Color.Black
        Me.TxtNSerieDel.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtNSerieDel.Location = New System.Drawing.Point(38, 30)
        Me.TxtNSerieDel.Name = "TxtNSerieDel"
        Me.TxtNSerieDel.Size = New System.Drawing.Size(262, 20)
        Me.TxtNSerieDel.TabIndex = 4324267
        '
        'BtnDelNSerie
        '
        Me.BtnDelNSerie.Location = New System.Drawing.Point(6, 28)
        Me.BtnDelNSerie.Name = "BtnDelNSerie"
        Me.BtnDelNSerie.Size = New System.Drawing.Size(26, 24)
        Me.BtnDelNSerie.StateCommon.Back.Image = CType(resources.GetObject("BtnDelNSerie.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnDelNSerie.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDelNSerie.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnDelNSerie.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDelNSerie.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDelNSerie.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnDelNSerie.TabIndex = 4324268
        Me.BtnDelNSerie.Tag = "tipUnidadesMedida"
        Me.BtnDelNSerie.Values.Text = ""
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.White
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(41, 15)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx2.TabIndex = 4324266
        Me.LabelEx2.Text = "NSerie"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.White
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(12, 21)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx3.TabIndex = 4324266
        Me.LabelEx3.Text = "Material"
        '
        'GBNSerieAdd
        '
        Me.GBNSerieAdd.Controls.Add(Me.TxtNSerieAdd)
        Me.GBNSerieAdd.Controls.Add(Me.BtnAddNSerie)
        Me.GBNSerieAdd.Controls.Add(Me.LabelEx1)
        Me.GBNSerieAdd.Location = New System.Drawing.Point(10, 116)
        Me.GBNSerieAdd.Name = "GBNSerieAdd"
        Me.GBNSerieAdd.Size = New System.Drawing.Size(306, 72)
        Me.GBNSerieAdd.TabIndex = 0
        Me.GBNSerieAdd.TabStop = False
        Me.GBNSerieAdd.Text = "Añadir Serial"
        '
        'TxtNSerieAdd
        '
        Me.TxtNSerieAdd.BackColor = System.Drawing.Color.White
        Me.TxtNSerieAdd.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtNSerieAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNSerieAdd.CbBuscarEntidad = Nothing
        Me.TxtNSerieAdd.CbBuscarPosicion = 0
        Me.TxtNSerieAdd.CbDecimals = CType(2, Byte)
        Me.TxtNSerieAdd.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtNSerieAdd.CbEsRequerido = False
        Me.TxtNSerieAdd.CbFormat = CLPTextBox.tbFormats.Nada
        Me.TxtNSerieAdd.CbTipoTexto = CLPTextBox.TipTexto.Normal_sin_comillas
        Me.TxtNSerieAdd.CbUserValues = Nothing
        Me.TxtNSerieAdd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNSerieAdd.ForeColor = System.Drawing.Color.Black
        Me.TxtNSerieAdd.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtNSerieAdd.Location = New System.Drawing.Point(38, 30)
        Me.TxtNSerieAdd.Name = "TxtNSerieAdd"
        Me.TxtNSerieAdd.Size = New System.Drawing.Size(262, 20)
        Me.TxtNSerieAdd.TabIndex = 1
        '
        'BtnAddNSerie
        '
        Me.BtnAddNSerie.Location = New System.Drawing.Point(6, 28)
        Me.BtnAddNSerie.Name = "BtnAddNSerie"
        Me.BtnAddNSerie.Size = New System.Drawing.Size(26, 24)
        Me.BtnAddNSerie.StateCommon.Back.Image = CType(resources.GetObject("BtnAddNSerie.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnAddNSerie.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAddNSerie.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnAddNSerie.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAddNSerie.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAddNSerie.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAddNSerie.TabIndex = 4324268
        Me.BtnAddNSerie.Tag = "tipUnidadesMedida"
        Me.BtnAddNSerie.Values.Text = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.White
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(41, 15)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx1.TabIndex = 4324266
        Me.LabelEx1.Text = "NSerie"
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        '
        '
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.Location = New System.Drawing.Point(3, 214)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(632, 291)
        Me.GC.TabIndex = 28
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
        Me.GV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseFont = True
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
        Me.GV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GV.FocusRectStyle = CType(1, DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.GV.GridControl = Me.GC
        Me.GV.GroupFooterShowMode = CType(2, DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode)
        Me.GV.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GV.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GV.Name = "GV"
        Me.GV.OptionsBehavior.AllowIncrementalSearch = True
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
        Me.GV.OptionsView.GroupDrawMode = CType(1, DevExpress.XtraGrid.Views.Grid.GroupDrawMode)
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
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
        'GBNSerieAsociar
        '
        Me.GBNSerieAsociar.Controls.Add(Me.TxtNSerieAsociar)
        Me.GBNSerieAsociar.Controls.Add(Me.BtnAsociarNSerie)
        Me.GBNSerieAsociar.Controls.Add(Me.LabelEx7)
        Me.GBNSerieAsociar.Location = New System.Drawing.Point(10, 116)
        Me.GBNSerieAsociar.Name = "GBNSerieAsociar"
        Me.GBNSerieAsociar.Size = New System.Drawing.Size(306, 72)
        Me.GBNSerieAsociar.TabIndex = 4324280
        Me.GBNSerieAsociar.TabStop = False
        Me.GBNSerieAsociar.Text = "Asociar Serial"
        '
        'TxtNSerieAsociar
        '
        Me.TxtNSerieAsociar.BackColor = System.Drawing.Color.White
        Me.TxtNSerieAsociar.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtNSerieAsociar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNSerieAsociar.CbBuscarEntidad = Nothing
        Me.TxtNSerieAsociar.CbBuscarPosicion = 0
        Me.TxtNSerieAsociar.CbDecimals = CType(2, Byte)
        Me.TxtNSerieAsociar.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtNSerieAsociar.CbEsRequerido = False
        Me.TxtNSerieAsociar.CbFormat = CLPTextBox.tbFormats.Nada
        Me.TxtNSerieAsociar.CbTipoTexto = CLPTextBox.TipTexto.Normal_sin_comillas
        Me.TxtNSerieAsociar.CbUserValues = Nothing
        Me.TxtNSerieAsociar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNSerieAsociar.ForeColor = System.Drawing.Color.Black
        Me.TxtNSerieAsociar.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtNSerieAsociar.Location = New System.Drawing.Point(38, 30)
        Me.TxtNSerieAsociar.Name = "TxtNSerieAsociar"
        Me.TxtNSerieAsociar.Size = New System.Drawing.Size(262, 20)
        Me.TxtNSerieAsociar.TabIndex = 1
        '
        'BtnAsociarNSerie
        '
        Me.BtnAsociarNSerie.Location = New System.Drawing.Point(6, 28)
        Me.BtnAsociarNSerie.Name = "BtnAsociarNSerie"
        Me.BtnAsociarNSerie.Size = New System.Drawing.Size(26, 24)
        Me.BtnAsociarNSerie.StateCommon.Back.Image = CType(resources.GetObject("BtnAsociarNSerie.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnAsociarNSerie.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAsociarNSerie.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnAsociarNSerie.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAsociarNSerie.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAsociarNSerie.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnAsociarNSerie.TabIndex = 4324268
        Me.BtnAsociarNSerie.Tag = "tipUnidadesMedida"
        Me.BtnAsociarNSerie.Values.Text = ""
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.White
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(41, 15)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx7.TabIndex = 4324266
        Me.LabelEx7.Text = "NSerie"
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCancelar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(638, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 4324290
        '
        'TBtnCancelar
        '
        Me.TBtnCancelar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnCancelar.Location = New System.Drawing.Point(78, 2)
        Me.TBtnCancelar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCancelar.Name = "TBtnCancelar"
        Me.TBtnCancelar.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnCancelar.Size = New System.Drawing.Size(71, 21)
        Me.TBtnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCancelar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCancelar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCancelar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCancelar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCancelar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCancelar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCancelar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCancelar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCancelar.TabIndex = 54324291
        Me.TBtnCancelar.Tag = "Cancelar"
        Me.TBtnCancelar.Values.Text = "Cancelar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = CType(2, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.TBtnAceptar.Location = New System.Drawing.Point(10, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = CType(2, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.TBtnAceptar.Size = New System.Drawing.Size(65, 21)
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
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 54324290
        Me.TBtnAceptar.Tag = "Aceptar"
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'FrmNSerie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(638, 533)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmNSerie"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Números de Serie"
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        CType(Me.BtnColorear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBNSerieDel.ResumeLayout(False)
        Me.GBNSerieDel.PerformLayout()
        CType(Me.BtnDelNSerie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBNSerieAdd.ResumeLayout(False)
        Me.GBNSerieAdd.PerformLayout()
        CType(Me.BtnAddNSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBNSerieAsociar.ResumeLayout(False)
        Me.GBNSerieAsociar.PerformLayout()
        CType(Me.BtnAsociarNSerie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtMaterial As CLPTextBox.TextBoxEx
    Friend WithEvents GBNSerieDel As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNSerieDel As CLPTextBox.TextBoxEx
    Friend WithEvents BtnDelNSerie As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents GBNSerieAdd As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNSerieAdd As CLPTextBox.TextBoxEx
    Friend WithEvents BtnAddNSerie As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents TxtidMaterial As CLPTextBox.TextBoxEx
    Friend WithEvents TxtCDiferencia As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents TxtCAsignada As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents TxtCAAsignar As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents RBPredAlmacen As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllAlmacenes As System.Windows.Forms.RadioButton
    Friend WithEvents TxtAlmacen As CLPTextBox.TextBoxEx
    Friend WithEvents LbAlmacen As CLPLabel.LabelEx
    Protected WithEvents TBtnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RBBaja As System.Windows.Forms.RadioButton
    Friend WithEvents GBNSerieAsociar As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNSerieAsociar As CLPTextBox.TextBoxEx
    Friend WithEvents BtnAsociarNSerie As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents BtnColorear As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
