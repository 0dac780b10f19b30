Partial Class EA_Tarifa_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_Tarifa_T_General))
        Me.GBPrecios = New System.Windows.Forms.GroupBox
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.ComGenGenerarC = New CLPTextBox.TextBoxEx
        Me.ComProvGenerarC = New CLPTextBox.TextBoxEx
        Me.ComMed2GenerarC = New CLPTextBox.TextBoxEx
        Me.ProGenNom = New CLPTextBox.TextBoxEx
        Me.ProGenId = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.BtnBuscarProvGen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ComMed2GenerarB = New CLPTextBox.TextBoxEx
        Me.ComProvGenerarB = New CLPTextBox.TextBoxEx
        Me.ComGenGenerarB = New CLPTextBox.TextBoxEx
        Me.ComMed2GenerarA = New CLPTextBox.TextBoxEx
        Me.ComProvGenerarA = New CLPTextBox.TextBoxEx
        Me.ComGenGenerarA = New CLPTextBox.TextBoxEx
        Me.RbMedioCompraFecha = New System.Windows.Forms.RadioButton
        Me.RbCompraProveedor = New System.Windows.Forms.RadioButton
        Me.RbCompraGenerico = New System.Windows.Forms.RadioButton
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RbCrear = New System.Windows.Forms.RadioButton
        Me.RbModificar = New System.Windows.Forms.RadioButton
        Me.GBAplicarSobre = New System.Windows.Forms.GroupBox
        Me.SubFApliNom = New CLPTextBox.TextBoxEx
        Me.FamApliDes = New CLPTextBox.TextBoxEx
        Me.TipMApliDes = New CLPTextBox.TextBoxEx
        Me.MatApliNom = New CLPTextBox.TextBoxEx
        Me.ProvApliNom = New CLPTextBox.TextBoxEx
        Me.AlmApliNom = New CLPTextBox.TextBoxEx
        Me.SubFApliId = New CLPTextBox.TextBoxEx
        Me.AlmApliId = New CLPTextBox.TextBoxEx
        Me.FamApliId = New CLPTextBox.TextBoxEx
        Me.ProvApliId = New CLPTextBox.TextBoxEx
        Me.TipMApliId = New CLPTextBox.TextBoxEx
        Me.MatApliId = New CLPTextBox.TextBoxEx
        Me.ChkMaterial = New CLPCheckBox.CheckBoxEx
        Me.ChkAlmacen = New CLPCheckBox.CheckBoxEx
        Me.ChkProveedor = New CLPCheckBox.CheckBoxEx
        Me.ChkSubFamilia = New CLPCheckBox.CheckBoxEx
        Me.BtnSubFApli = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ChkFamilia = New CLPCheckBox.CheckBoxEx
        Me.BtnFamApli = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ChkTipoMaterial = New CLPCheckBox.CheckBoxEx
        Me.BtnTipMApli = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMatApli = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarProvApl = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarAlmacen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TxTincremento = New CLPTextBox.TextBoxEx
        Me.TxTopcion = New CLPTextBox.TextBoxEx
        Me.DescuentoProveedor = New CLPTextBox.TextBoxEx
        Me.TxTTotal = New CLPTextBox.TextBoxEx
        Me.TxTestadoFicha = New CLPTextBox.TextBoxEx
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBPrecios.SuspendLayout()
        CType(Me.BtnBuscarProvGen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBAplicarSobre.SuspendLayout()
        CType(Me.BtnSubFApli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFamApli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnTipMApli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMatApli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarProvApl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TDBGrid
        '
        Me.TDBGrid.Images.Add(CType(resources.GetObject("TDBGrid.Images"), System.Drawing.Image))
        Me.TDBGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.TDBGrid.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid.Size = New System.Drawing.Size(914, 276)
        Me.TDBGrid.PropBag = resources.GetString("TDBGrid.PropBag")
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Auto
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatAppearance.BorderSize = 0
        Me.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatAppearance.BorderSize = 0
        Me.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatAppearance.BorderSize = 0
        Me.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.TxTestadoFicha)
        Me.UiTabPage1.Controls.Add(Me.TxTTotal)
        Me.UiTabPage1.Controls.Add(Me.GBPrecios)
        Me.UiTabPage1.Controls.Add(Me.GBAplicarSobre)
        Me.UiTabPage1.Controls.Add(Me.DescuentoProveedor)
        Me.UiTabPage1.Controls.Add(Me.TxTopcion)
        Me.UiTabPage1.Controls.Add(Me.TxTincremento)
        Me.UiTabPage1.Controls.Add(Me.RbModificar)
        Me.UiTabPage1.Controls.Add(Me.RbCrear)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer4)
        Me.UiTabPage1.Key = "tarifa"
        Me.UiTabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.UiTabPage1.Size = New System.Drawing.Size(912, 339)
        Me.UiTabPage1.Tag = "tarifa"
        Me.UiTabPage1.Text = "Gestión Tarifas"
        Me.UiTabPage1.Controls.SetChildIndex(Me.ShapeContainer4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RbCrear, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RbModificar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxTincremento, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxTopcion, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.DescuentoProveedor, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBAplicarSobre, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBPrecios, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxTTotal, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxTestadoFicha, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(855, 237)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(50, 45)
        Me.GroupBox1.Visible = False
        '
        'JTab
        '
        Me.JTab.Margin = New System.Windows.Forms.Padding(4)
        Me.JTab.Size = New System.Drawing.Size(914, 361)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.WindowsXP
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'GBPrecios
        '
        Me.GBPrecios.BackColor = System.Drawing.Color.Transparent
        Me.GBPrecios.Controls.Add(Me.LabelEx5)
        Me.GBPrecios.Controls.Add(Me.ComGenGenerarC)
        Me.GBPrecios.Controls.Add(Me.ComProvGenerarC)
        Me.GBPrecios.Controls.Add(Me.ComMed2GenerarC)
        Me.GBPrecios.Controls.Add(Me.ProGenNom)
        Me.GBPrecios.Controls.Add(Me.ProGenId)
        Me.GBPrecios.Controls.Add(Me.LabelEx4)
        Me.GBPrecios.Controls.Add(Me.LabelEx2)
        Me.GBPrecios.Controls.Add(Me.LabelEx1)
        Me.GBPrecios.Controls.Add(Me.BtnBuscarProvGen)
        Me.GBPrecios.Controls.Add(Me.ComMed2GenerarB)
        Me.GBPrecios.Controls.Add(Me.ComProvGenerarB)
        Me.GBPrecios.Controls.Add(Me.ComGenGenerarB)
        Me.GBPrecios.Controls.Add(Me.ComMed2GenerarA)
        Me.GBPrecios.Controls.Add(Me.ComProvGenerarA)
        Me.GBPrecios.Controls.Add(Me.ComGenGenerarA)
        Me.GBPrecios.Controls.Add(Me.RbMedioCompraFecha)
        Me.GBPrecios.Controls.Add(Me.RbCompraProveedor)
        Me.GBPrecios.Controls.Add(Me.RbCompraGenerico)
        Me.GBPrecios.Controls.Add(Me.ShapeContainer2)
        Me.GBPrecios.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBPrecios.Location = New System.Drawing.Point(369, 65)
        Me.GBPrecios.Name = "GBPrecios"
        Me.GBPrecios.Size = New System.Drawing.Size(479, 123)
        Me.GBPrecios.TabIndex = 3
        Me.GBPrecios.TabStop = False
        Me.GBPrecios.Text = "Precio Tarifa"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(222, 14)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx5.TabIndex = 234234
        Me.LabelEx5.Text = "Total"
        '
        'ComGenGenerarC
        '
        Me.ComGenGenerarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComGenGenerarC.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComGenGenerarC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComGenGenerarC.CbBuscarEntidad = "Proveedor"
        Me.ComGenGenerarC.CbBuscarPosicion = 2
        Me.ComGenGenerarC.CbDecimals = CType(2, Byte)
        Me.ComGenGenerarC.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComGenGenerarC.CbEsRequerido = False
        Me.ComGenGenerarC.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComGenGenerarC.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ComGenGenerarC.CbUserValues = Nothing
        Me.ComGenGenerarC.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComGenGenerarC.ForeColor = System.Drawing.Color.Red
        Me.ComGenGenerarC.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComGenGenerarC.Location = New System.Drawing.Point(220, 31)
        Me.ComGenGenerarC.Name = "ComGenGenerarC"
        Me.ComGenGenerarC.ReadOnly = True
        Me.ComGenGenerarC.Size = New System.Drawing.Size(45, 20)
        Me.ComGenGenerarC.TabIndex = 7
        Me.ComGenGenerarC.Tag = "5"
        Me.ComGenGenerarC.Visible = False
        '
        'ComProvGenerarC
        '
        Me.ComProvGenerarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComProvGenerarC.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComProvGenerarC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComProvGenerarC.CbBuscarEntidad = "Proveedor"
        Me.ComProvGenerarC.CbBuscarPosicion = 2
        Me.ComProvGenerarC.CbDecimals = CType(2, Byte)
        Me.ComProvGenerarC.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComProvGenerarC.CbEsRequerido = False
        Me.ComProvGenerarC.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComProvGenerarC.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ComProvGenerarC.CbUserValues = Nothing
        Me.ComProvGenerarC.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComProvGenerarC.ForeColor = System.Drawing.Color.Red
        Me.ComProvGenerarC.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComProvGenerarC.Location = New System.Drawing.Point(220, 60)
        Me.ComProvGenerarC.Name = "ComProvGenerarC"
        Me.ComProvGenerarC.ReadOnly = True
        Me.ComProvGenerarC.Size = New System.Drawing.Size(45, 20)
        Me.ComProvGenerarC.TabIndex = 8
        Me.ComProvGenerarC.Tag = "5"
        Me.ComProvGenerarC.Visible = False
        '
        'ComMed2GenerarC
        '
        Me.ComMed2GenerarC.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComMed2GenerarC.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComMed2GenerarC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComMed2GenerarC.CbBuscarEntidad = "Proveedor"
        Me.ComMed2GenerarC.CbBuscarPosicion = 2
        Me.ComMed2GenerarC.CbDecimals = CType(2, Byte)
        Me.ComMed2GenerarC.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComMed2GenerarC.CbEsRequerido = False
        Me.ComMed2GenerarC.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComMed2GenerarC.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ComMed2GenerarC.CbUserValues = Nothing
        Me.ComMed2GenerarC.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComMed2GenerarC.ForeColor = System.Drawing.Color.Red
        Me.ComMed2GenerarC.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComMed2GenerarC.Location = New System.Drawing.Point(220, 90)
        Me.ComMed2GenerarC.Name = "ComMed2GenerarC"
        Me.ComMed2GenerarC.ReadOnly = True
        Me.ComMed2GenerarC.Size = New System.Drawing.Size(45, 20)
        Me.ComMed2GenerarC.TabIndex = 10
        Me.ComMed2GenerarC.Tag = "5"
        Me.ComMed2GenerarC.Visible = False
        '
        'ProGenNom
        '
        Me.ProGenNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProGenNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProGenNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProGenNom.CbBuscarEntidad = "Proveedor"
        Me.ProGenNom.CbBuscarPosicion = 2
        Me.ProGenNom.CbDecimals = CType(2, Byte)
        Me.ProGenNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProGenNom.CbEsRequerido = False
        Me.ProGenNom.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.ProGenNom.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ProGenNom.CbUserValues = Nothing
        Me.ProGenNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProGenNom.ForeColor = System.Drawing.Color.Red
        Me.ProGenNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProGenNom.Location = New System.Drawing.Point(303, 59)
        Me.ProGenNom.Name = "ProGenNom"
        Me.ProGenNom.ReadOnly = True
        Me.ProGenNom.Size = New System.Drawing.Size(170, 20)
        Me.ProGenNom.TabIndex = 8
        Me.ProGenNom.Tag = "5"
        Me.ProGenNom.Visible = False
        '
        'ProGenId
        '
        Me.ProGenId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProGenId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProGenId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProGenId.CbBuscarEntidad = "Proveedor"
        Me.ProGenId.CbBuscarPosicion = 1
        Me.ProGenId.CbDecimals = CType(2, Byte)
        Me.ProGenId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProGenId.CbEsRequerido = False
        Me.ProGenId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.ProGenId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ProGenId.CbUserValues = Nothing
        Me.ProGenId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProGenId.ForeColor = System.Drawing.Color.Red
        Me.ProGenId.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProGenId.Location = New System.Drawing.Point(352, 59)
        Me.ProGenId.Name = "ProGenId"
        Me.ProGenId.ReadOnly = True
        Me.ProGenId.Size = New System.Drawing.Size(39, 20)
        Me.ProGenId.TabIndex = 8
        Me.ProGenId.Tag = "5"
        Me.ProGenId.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(148, 13)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx4.TabIndex = 534534
        Me.LabelEx4.Text = "Incremento"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(95, 13)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx2.TabIndex = 4234324
        Me.LabelEx2.Text = "Precio"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(302, 44)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx1.TabIndex = 8
        Me.LabelEx1.Text = "Proveedor"
        Me.LabelEx1.Visible = False
        '
        'BtnBuscarProvGen
        '
        Me.BtnBuscarProvGen.Location = New System.Drawing.Point(272, 58)
        Me.BtnBuscarProvGen.Name = "BtnBuscarProvGen"
        Me.BtnBuscarProvGen.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProvGen.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProvGen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvGen.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProvGen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProvGen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvGen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProvGen.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProvGen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProvGen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProvGen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProvGen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvGen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProvGen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProvGen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProvGen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvGen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProvGen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProvGen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvGen.TabIndex = 8
        Me.BtnBuscarProvGen.Tag = "Proveedor"
        Me.BtnBuscarProvGen.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnBuscarProvGen.Visible = False
        '
        'ComMed2GenerarB
        '
        Me.ComMed2GenerarB.BackColor = System.Drawing.Color.White
        Me.ComMed2GenerarB.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComMed2GenerarB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComMed2GenerarB.CbBuscarEntidad = "Proveedor"
        Me.ComMed2GenerarB.CbBuscarPosicion = 2
        Me.ComMed2GenerarB.CbDecimals = CType(2, Byte)
        Me.ComMed2GenerarB.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComMed2GenerarB.CbEsRequerido = False
        Me.ComMed2GenerarB.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComMed2GenerarB.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.ComMed2GenerarB.CbUserValues = Nothing
        Me.ComMed2GenerarB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComMed2GenerarB.ForeColor = System.Drawing.Color.Black
        Me.ComMed2GenerarB.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComMed2GenerarB.Location = New System.Drawing.Point(151, 89)
        Me.ComMed2GenerarB.Name = "ComMed2GenerarB"
        Me.ComMed2GenerarB.Size = New System.Drawing.Size(61, 20)
        Me.ComMed2GenerarB.TabIndex = 10
        Me.ComMed2GenerarB.Tag = "5"
        Me.ComMed2GenerarB.Visible = False
        '
        'ComProvGenerarB
        '
        Me.ComProvGenerarB.BackColor = System.Drawing.Color.White
        Me.ComProvGenerarB.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComProvGenerarB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComProvGenerarB.CbBuscarEntidad = "Proveedor"
        Me.ComProvGenerarB.CbBuscarPosicion = 2
        Me.ComProvGenerarB.CbDecimals = CType(2, Byte)
        Me.ComProvGenerarB.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComProvGenerarB.CbEsRequerido = False
        Me.ComProvGenerarB.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComProvGenerarB.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.ComProvGenerarB.CbUserValues = Nothing
        Me.ComProvGenerarB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComProvGenerarB.ForeColor = System.Drawing.Color.Black
        Me.ComProvGenerarB.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComProvGenerarB.Location = New System.Drawing.Point(151, 59)
        Me.ComProvGenerarB.Name = "ComProvGenerarB"
        Me.ComProvGenerarB.Size = New System.Drawing.Size(61, 20)
        Me.ComProvGenerarB.TabIndex = 8
        Me.ComProvGenerarB.Tag = "5"
        Me.ComProvGenerarB.Visible = False
        '
        'ComGenGenerarB
        '
        Me.ComGenGenerarB.BackColor = System.Drawing.Color.White
        Me.ComGenGenerarB.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComGenGenerarB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComGenGenerarB.CbBuscarEntidad = "Proveedor"
        Me.ComGenGenerarB.CbBuscarPosicion = 2
        Me.ComGenGenerarB.CbDecimals = CType(2, Byte)
        Me.ComGenGenerarB.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComGenGenerarB.CbEsRequerido = False
        Me.ComGenGenerarB.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComGenGenerarB.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.ComGenGenerarB.CbUserValues = Nothing
        Me.ComGenGenerarB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComGenGenerarB.ForeColor = System.Drawing.Color.Black
        Me.ComGenGenerarB.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComGenGenerarB.Location = New System.Drawing.Point(151, 30)
        Me.ComGenGenerarB.Name = "ComGenGenerarB"
        Me.ComGenGenerarB.Size = New System.Drawing.Size(61, 20)
        Me.ComGenGenerarB.TabIndex = 7
        Me.ComGenGenerarB.Tag = "5"
        Me.ComGenGenerarB.Visible = False
        '
        'ComMed2GenerarA
        '
        Me.ComMed2GenerarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComMed2GenerarA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComMed2GenerarA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComMed2GenerarA.CbBuscarEntidad = "Proveedor"
        Me.ComMed2GenerarA.CbBuscarPosicion = 2
        Me.ComMed2GenerarA.CbDecimals = CType(2, Byte)
        Me.ComMed2GenerarA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComMed2GenerarA.CbEsRequerido = False
        Me.ComMed2GenerarA.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComMed2GenerarA.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ComMed2GenerarA.CbUserValues = Nothing
        Me.ComMed2GenerarA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComMed2GenerarA.ForeColor = System.Drawing.Color.Red
        Me.ComMed2GenerarA.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComMed2GenerarA.Location = New System.Drawing.Point(98, 89)
        Me.ComMed2GenerarA.Name = "ComMed2GenerarA"
        Me.ComMed2GenerarA.ReadOnly = True
        Me.ComMed2GenerarA.Size = New System.Drawing.Size(45, 20)
        Me.ComMed2GenerarA.TabIndex = 10
        Me.ComMed2GenerarA.Tag = "5"
        Me.ComMed2GenerarA.Visible = False
        '
        'ComProvGenerarA
        '
        Me.ComProvGenerarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComProvGenerarA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComProvGenerarA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComProvGenerarA.CbBuscarEntidad = "Proveedor"
        Me.ComProvGenerarA.CbBuscarPosicion = 2
        Me.ComProvGenerarA.CbDecimals = CType(2, Byte)
        Me.ComProvGenerarA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComProvGenerarA.CbEsRequerido = False
        Me.ComProvGenerarA.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComProvGenerarA.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ComProvGenerarA.CbUserValues = Nothing
        Me.ComProvGenerarA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComProvGenerarA.ForeColor = System.Drawing.Color.Red
        Me.ComProvGenerarA.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComProvGenerarA.Location = New System.Drawing.Point(98, 59)
        Me.ComProvGenerarA.Name = "ComProvGenerarA"
        Me.ComProvGenerarA.ReadOnly = True
        Me.ComProvGenerarA.Size = New System.Drawing.Size(45, 20)
        Me.ComProvGenerarA.TabIndex = 8
        Me.ComProvGenerarA.Tag = "5"
        Me.ComProvGenerarA.Visible = False
        '
        'ComGenGenerarA
        '
        Me.ComGenGenerarA.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComGenGenerarA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ComGenGenerarA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComGenGenerarA.CbBuscarEntidad = "Proveedor"
        Me.ComGenGenerarA.CbBuscarPosicion = 2
        Me.ComGenGenerarA.CbDecimals = CType(2, Byte)
        Me.ComGenGenerarA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ComGenGenerarA.CbEsRequerido = False
        Me.ComGenGenerarA.CbFormat = CLPTextBox.tbFormats.PtoDeci
        Me.ComGenGenerarA.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ComGenGenerarA.CbUserValues = Nothing
        Me.ComGenGenerarA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComGenGenerarA.ForeColor = System.Drawing.Color.Red
        Me.ComGenGenerarA.ForeColorDisabled = System.Drawing.Color.Red
        Me.ComGenGenerarA.Location = New System.Drawing.Point(98, 30)
        Me.ComGenGenerarA.Name = "ComGenGenerarA"
        Me.ComGenGenerarA.ReadOnly = True
        Me.ComGenGenerarA.Size = New System.Drawing.Size(45, 20)
        Me.ComGenGenerarA.TabIndex = 7
        Me.ComGenGenerarA.Tag = "5"
        Me.ComGenGenerarA.Visible = False
        '
        'RbMedioCompraFecha
        '
        Me.RbMedioCompraFecha.AutoSize = True
        Me.RbMedioCompraFecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RbMedioCompraFecha.Cursor = System.Windows.Forms.Cursors.Default
        Me.RbMedioCompraFecha.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbMedioCompraFecha.Location = New System.Drawing.Point(6, 92)
        Me.RbMedioCompraFecha.Name = "RbMedioCompraFecha"
        Me.RbMedioCompraFecha.Size = New System.Drawing.Size(69, 17)
        Me.RbMedioCompraFecha.TabIndex = 10
        Me.RbMedioCompraFecha.TabStop = True
        Me.RbMedioCompraFecha.Tag = "RBTNVENTA"
        Me.RbMedioCompraFecha.Text = "Compra"
        Me.RbMedioCompraFecha.UseVisualStyleBackColor = False
        '
        'RbCompraProveedor
        '
        Me.RbCompraProveedor.AutoSize = True
        Me.RbCompraProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RbCompraProveedor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbCompraProveedor.Location = New System.Drawing.Point(6, 63)
        Me.RbCompraProveedor.Name = "RbCompraProveedor"
        Me.RbCompraProveedor.Size = New System.Drawing.Size(84, 17)
        Me.RbCompraProveedor.TabIndex = 8
        Me.RbCompraProveedor.TabStop = True
        Me.RbCompraProveedor.Tag = "RBTNPROVEEDOR"
        Me.RbCompraProveedor.Text = "Proveedor"
        Me.RbCompraProveedor.UseVisualStyleBackColor = False
        '
        'RbCompraGenerico
        '
        Me.RbCompraGenerico.AutoSize = True
        Me.RbCompraGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RbCompraGenerico.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbCompraGenerico.Location = New System.Drawing.Point(6, 34)
        Me.RbCompraGenerico.Name = "RbCompraGenerico"
        Me.RbCompraGenerico.Size = New System.Drawing.Size(75, 17)
        Me.RbCompraGenerico.TabIndex = 7
        Me.RbCompraGenerico.TabStop = True
        Me.RbCompraGenerico.Tag = "RBTNGENERICO"
        Me.RbCompraGenerico.Text = "Genérico"
        Me.RbCompraGenerico.UseVisualStyleBackColor = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 18)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(473, 102)
        Me.ShapeContainer2.TabIndex = 13
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Location = New System.Drawing.Point(1, 4)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(87, 93)
        '
        'RbCrear
        '
        Me.RbCrear.AutoSize = True
        Me.RbCrear.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RbCrear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbCrear.Location = New System.Drawing.Point(19, 15)
        Me.RbCrear.Name = "RbCrear"
        Me.RbCrear.Size = New System.Drawing.Size(56, 17)
        Me.RbCrear.TabIndex = 1
        Me.RbCrear.TabStop = True
        Me.RbCrear.Text = "Crear"
        Me.RbCrear.UseVisualStyleBackColor = False
        '
        'RbModificar
        '
        Me.RbModificar.AutoSize = True
        Me.RbModificar.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RbModificar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbModificar.Location = New System.Drawing.Point(76, 15)
        Me.RbModificar.Name = "RbModificar"
        Me.RbModificar.Size = New System.Drawing.Size(77, 17)
        Me.RbModificar.TabIndex = 2
        Me.RbModificar.TabStop = True
        Me.RbModificar.Text = "Modificar"
        Me.RbModificar.UseVisualStyleBackColor = False
        '
        'GBAplicarSobre
        '
        Me.GBAplicarSobre.BackColor = System.Drawing.Color.Transparent
        Me.GBAplicarSobre.Controls.Add(Me.SubFApliNom)
        Me.GBAplicarSobre.Controls.Add(Me.FamApliDes)
        Me.GBAplicarSobre.Controls.Add(Me.TipMApliDes)
        Me.GBAplicarSobre.Controls.Add(Me.MatApliNom)
        Me.GBAplicarSobre.Controls.Add(Me.ProvApliNom)
        Me.GBAplicarSobre.Controls.Add(Me.AlmApliNom)
        Me.GBAplicarSobre.Controls.Add(Me.SubFApliId)
        Me.GBAplicarSobre.Controls.Add(Me.AlmApliId)
        Me.GBAplicarSobre.Controls.Add(Me.FamApliId)
        Me.GBAplicarSobre.Controls.Add(Me.ProvApliId)
        Me.GBAplicarSobre.Controls.Add(Me.TipMApliId)
        Me.GBAplicarSobre.Controls.Add(Me.MatApliId)
        Me.GBAplicarSobre.Controls.Add(Me.ChkMaterial)
        Me.GBAplicarSobre.Controls.Add(Me.ChkAlmacen)
        Me.GBAplicarSobre.Controls.Add(Me.ChkProveedor)
        Me.GBAplicarSobre.Controls.Add(Me.ChkSubFamilia)
        Me.GBAplicarSobre.Controls.Add(Me.BtnSubFApli)
        Me.GBAplicarSobre.Controls.Add(Me.ChkFamilia)
        Me.GBAplicarSobre.Controls.Add(Me.BtnFamApli)
        Me.GBAplicarSobre.Controls.Add(Me.ChkTipoMaterial)
        Me.GBAplicarSobre.Controls.Add(Me.BtnTipMApli)
        Me.GBAplicarSobre.Controls.Add(Me.BtnMatApli)
        Me.GBAplicarSobre.Controls.Add(Me.BtnBuscarProvApl)
        Me.GBAplicarSobre.Controls.Add(Me.BtnBuscarAlmacen)
        Me.GBAplicarSobre.Controls.Add(Me.ShapeContainer1)
        Me.GBAplicarSobre.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBAplicarSobre.Location = New System.Drawing.Point(3, 65)
        Me.GBAplicarSobre.Name = "GBAplicarSobre"
        Me.GBAplicarSobre.Size = New System.Drawing.Size(355, 227)
        Me.GBAplicarSobre.TabIndex = 2
        Me.GBAplicarSobre.TabStop = False
        Me.GBAplicarSobre.Text = "Filtrar Por"
        '
        'SubFApliNom
        '
        Me.SubFApliNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.SubFApliNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.SubFApliNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubFApliNom.CbBuscarEntidad = "materialventa"
        Me.SubFApliNom.CbBuscarPosicion = 2
        Me.SubFApliNom.CbDecimals = CType(2, Byte)
        Me.SubFApliNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.SubFApliNom.CbEsRequerido = False
        Me.SubFApliNom.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.SubFApliNom.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.SubFApliNom.CbUserValues = Nothing
        Me.SubFApliNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SubFApliNom.ForeColor = System.Drawing.Color.Red
        Me.SubFApliNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.SubFApliNom.Location = New System.Drawing.Point(122, 95)
        Me.SubFApliNom.Name = "SubFApliNom"
        Me.SubFApliNom.ReadOnly = True
        Me.SubFApliNom.Size = New System.Drawing.Size(224, 20)
        Me.SubFApliNom.TabIndex = 3
        Me.SubFApliNom.Tag = "5"
        Me.SubFApliNom.Visible = False
        '
        'FamApliDes
        '
        Me.FamApliDes.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FamApliDes.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FamApliDes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamApliDes.CbBuscarEntidad = "materialventa"
        Me.FamApliDes.CbBuscarPosicion = 2
        Me.FamApliDes.CbDecimals = CType(2, Byte)
        Me.FamApliDes.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FamApliDes.CbEsRequerido = False
        Me.FamApliDes.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.FamApliDes.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.FamApliDes.CbUserValues = Nothing
        Me.FamApliDes.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FamApliDes.ForeColor = System.Drawing.Color.Red
        Me.FamApliDes.ForeColorDisabled = System.Drawing.Color.Red
        Me.FamApliDes.Location = New System.Drawing.Point(122, 60)
        Me.FamApliDes.Name = "FamApliDes"
        Me.FamApliDes.ReadOnly = True
        Me.FamApliDes.Size = New System.Drawing.Size(224, 20)
        Me.FamApliDes.TabIndex = 2
        Me.FamApliDes.Tag = "5"
        Me.FamApliDes.Visible = False
        '
        'TipMApliDes
        '
        Me.TipMApliDes.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TipMApliDes.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TipMApliDes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipMApliDes.CbBuscarEntidad = "materialventa"
        Me.TipMApliDes.CbBuscarPosicion = 2
        Me.TipMApliDes.CbDecimals = CType(2, Byte)
        Me.TipMApliDes.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TipMApliDes.CbEsRequerido = False
        Me.TipMApliDes.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.TipMApliDes.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.TipMApliDes.CbUserValues = Nothing
        Me.TipMApliDes.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TipMApliDes.ForeColor = System.Drawing.Color.Red
        Me.TipMApliDes.ForeColorDisabled = System.Drawing.Color.Red
        Me.TipMApliDes.Location = New System.Drawing.Point(123, 30)
        Me.TipMApliDes.Name = "TipMApliDes"
        Me.TipMApliDes.ReadOnly = True
        Me.TipMApliDes.Size = New System.Drawing.Size(224, 20)
        Me.TipMApliDes.TabIndex = 1
        Me.TipMApliDes.Tag = "5"
        Me.TipMApliDes.Visible = False
        '
        'MatApliNom
        '
        Me.MatApliNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MatApliNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MatApliNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MatApliNom.CbBuscarEntidad = "materialventa"
        Me.MatApliNom.CbBuscarPosicion = 2
        Me.MatApliNom.CbDecimals = CType(2, Byte)
        Me.MatApliNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.MatApliNom.CbEsRequerido = False
        Me.MatApliNom.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.MatApliNom.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.MatApliNom.CbUserValues = Nothing
        Me.MatApliNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.MatApliNom.ForeColor = System.Drawing.Color.Red
        Me.MatApliNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.MatApliNom.Location = New System.Drawing.Point(122, 128)
        Me.MatApliNom.Name = "MatApliNom"
        Me.MatApliNom.ReadOnly = True
        Me.MatApliNom.Size = New System.Drawing.Size(224, 20)
        Me.MatApliNom.TabIndex = 4
        Me.MatApliNom.Tag = "5"
        Me.MatApliNom.Visible = False
        '
        'ProvApliNom
        '
        Me.ProvApliNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProvApliNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProvApliNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProvApliNom.CbBuscarEntidad = "proveedor"
        Me.ProvApliNom.CbBuscarPosicion = 2
        Me.ProvApliNom.CbDecimals = CType(2, Byte)
        Me.ProvApliNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProvApliNom.CbEsRequerido = False
        Me.ProvApliNom.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.ProvApliNom.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ProvApliNom.CbUserValues = Nothing
        Me.ProvApliNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProvApliNom.ForeColor = System.Drawing.Color.Red
        Me.ProvApliNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProvApliNom.Location = New System.Drawing.Point(122, 163)
        Me.ProvApliNom.Name = "ProvApliNom"
        Me.ProvApliNom.ReadOnly = True
        Me.ProvApliNom.Size = New System.Drawing.Size(224, 20)
        Me.ProvApliNom.TabIndex = 5
        Me.ProvApliNom.Tag = "5"
        Me.ProvApliNom.Visible = False
        '
        'AlmApliNom
        '
        Me.AlmApliNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.AlmApliNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.AlmApliNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmApliNom.CbBuscarEntidad = "almacen"
        Me.AlmApliNom.CbBuscarPosicion = 2
        Me.AlmApliNom.CbDecimals = CType(2, Byte)
        Me.AlmApliNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.AlmApliNom.CbEsRequerido = False
        Me.AlmApliNom.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.AlmApliNom.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.AlmApliNom.CbUserValues = Nothing
        Me.AlmApliNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AlmApliNom.ForeColor = System.Drawing.Color.Red
        Me.AlmApliNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.AlmApliNom.Location = New System.Drawing.Point(122, 196)
        Me.AlmApliNom.Name = "AlmApliNom"
        Me.AlmApliNom.ReadOnly = True
        Me.AlmApliNom.Size = New System.Drawing.Size(224, 20)
        Me.AlmApliNom.TabIndex = 6
        Me.AlmApliNom.Tag = "5"
        Me.AlmApliNom.Visible = False
        '
        'SubFApliId
        '
        Me.SubFApliId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.SubFApliId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.SubFApliId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubFApliId.CbBuscarEntidad = "materialventa"
        Me.SubFApliId.CbBuscarPosicion = 1
        Me.SubFApliId.CbDecimals = CType(2, Byte)
        Me.SubFApliId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.SubFApliId.CbEsRequerido = False
        Me.SubFApliId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.SubFApliId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.SubFApliId.CbUserValues = Nothing
        Me.SubFApliId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SubFApliId.ForeColor = System.Drawing.Color.Red
        Me.SubFApliId.ForeColorDisabled = System.Drawing.Color.Red
        Me.SubFApliId.Location = New System.Drawing.Point(302, 95)
        Me.SubFApliId.Name = "SubFApliId"
        Me.SubFApliId.ReadOnly = True
        Me.SubFApliId.Size = New System.Drawing.Size(39, 20)
        Me.SubFApliId.TabIndex = 3
        Me.SubFApliId.Tag = "subfamilia"
        Me.SubFApliId.Visible = False
        '
        'AlmApliId
        '
        Me.AlmApliId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.AlmApliId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.AlmApliId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlmApliId.CbBuscarEntidad = "almacen"
        Me.AlmApliId.CbBuscarPosicion = 1
        Me.AlmApliId.CbDecimals = CType(2, Byte)
        Me.AlmApliId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.AlmApliId.CbEsRequerido = False
        Me.AlmApliId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.AlmApliId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.AlmApliId.CbUserValues = Nothing
        Me.AlmApliId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AlmApliId.ForeColor = System.Drawing.Color.Red
        Me.AlmApliId.ForeColorDisabled = System.Drawing.Color.Red
        Me.AlmApliId.Location = New System.Drawing.Point(299, 196)
        Me.AlmApliId.Name = "AlmApliId"
        Me.AlmApliId.ReadOnly = True
        Me.AlmApliId.Size = New System.Drawing.Size(39, 20)
        Me.AlmApliId.TabIndex = 6
        Me.AlmApliId.Tag = "almacen"
        Me.AlmApliId.Visible = False
        '
        'FamApliId
        '
        Me.FamApliId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FamApliId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FamApliId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FamApliId.CbBuscarEntidad = "materialventa"
        Me.FamApliId.CbBuscarPosicion = 1
        Me.FamApliId.CbDecimals = CType(2, Byte)
        Me.FamApliId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FamApliId.CbEsRequerido = False
        Me.FamApliId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.FamApliId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.FamApliId.CbUserValues = Nothing
        Me.FamApliId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FamApliId.ForeColor = System.Drawing.Color.Red
        Me.FamApliId.ForeColorDisabled = System.Drawing.Color.Red
        Me.FamApliId.Location = New System.Drawing.Point(299, 60)
        Me.FamApliId.Name = "FamApliId"
        Me.FamApliId.ReadOnly = True
        Me.FamApliId.Size = New System.Drawing.Size(39, 20)
        Me.FamApliId.TabIndex = 2
        Me.FamApliId.Tag = "mtrfamilia"
        Me.FamApliId.Visible = False
        '
        'ProvApliId
        '
        Me.ProvApliId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProvApliId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProvApliId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProvApliId.CbBuscarEntidad = "proveedor"
        Me.ProvApliId.CbBuscarPosicion = 1
        Me.ProvApliId.CbDecimals = CType(2, Byte)
        Me.ProvApliId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProvApliId.CbEsRequerido = False
        Me.ProvApliId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.ProvApliId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.ProvApliId.CbUserValues = Nothing
        Me.ProvApliId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProvApliId.ForeColor = System.Drawing.Color.Red
        Me.ProvApliId.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProvApliId.Location = New System.Drawing.Point(299, 163)
        Me.ProvApliId.Name = "ProvApliId"
        Me.ProvApliId.ReadOnly = True
        Me.ProvApliId.Size = New System.Drawing.Size(39, 20)
        Me.ProvApliId.TabIndex = 5
        Me.ProvApliId.Tag = "proveedor"
        Me.ProvApliId.Visible = False
        '
        'TipMApliId
        '
        Me.TipMApliId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TipMApliId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TipMApliId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipMApliId.CbBuscarEntidad = "materialventa"
        Me.TipMApliId.CbBuscarPosicion = 1
        Me.TipMApliId.CbDecimals = CType(2, Byte)
        Me.TipMApliId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TipMApliId.CbEsRequerido = False
        Me.TipMApliId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.TipMApliId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.TipMApliId.CbUserValues = Nothing
        Me.TipMApliId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TipMApliId.ForeColor = System.Drawing.Color.Red
        Me.TipMApliId.ForeColorDisabled = System.Drawing.Color.Red
        Me.TipMApliId.Location = New System.Drawing.Point(299, 30)
        Me.TipMApliId.Name = "TipMApliId"
        Me.TipMApliId.ReadOnly = True
        Me.TipMApliId.Size = New System.Drawing.Size(39, 20)
        Me.TipMApliId.TabIndex = 1
        Me.TipMApliId.Tag = "mtrtipo"
        Me.TipMApliId.Visible = False
        '
        'MatApliId
        '
        Me.MatApliId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MatApliId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MatApliId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MatApliId.CbBuscarEntidad = "materialventa"
        Me.MatApliId.CbBuscarPosicion = 1
        Me.MatApliId.CbDecimals = CType(2, Byte)
        Me.MatApliId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.MatApliId.CbEsRequerido = False
        Me.MatApliId.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.MatApliId.CbTipoTexto = CLPTextBox.TipTexto.TODOS
        Me.MatApliId.CbUserValues = Nothing
        Me.MatApliId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.MatApliId.ForeColor = System.Drawing.Color.Red
        Me.MatApliId.ForeColorDisabled = System.Drawing.Color.Red
        Me.MatApliId.Location = New System.Drawing.Point(301, 128)
        Me.MatApliId.Name = "MatApliId"
        Me.MatApliId.ReadOnly = True
        Me.MatApliId.Size = New System.Drawing.Size(39, 20)
        Me.MatApliId.TabIndex = 4
        Me.MatApliId.Tag = "material"
        Me.MatApliId.Visible = False
        '
        'ChkMaterial
        '
        Me.ChkMaterial.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ChkMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkMaterial.Location = New System.Drawing.Point(6, 125)
        Me.ChkMaterial.Name = "ChkMaterial"
        Me.ChkMaterial.Size = New System.Drawing.Size(77, 23)
        Me.ChkMaterial.TabIndex = 4
        Me.ChkMaterial.Tag = "4"
        Me.ChkMaterial.Text = "Material"
        Me.ChkMaterial.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkAlmacen
        '
        Me.ChkAlmacen.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ChkAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkAlmacen.Location = New System.Drawing.Point(6, 193)
        Me.ChkAlmacen.Name = "ChkAlmacen"
        Me.ChkAlmacen.Size = New System.Drawing.Size(69, 23)
        Me.ChkAlmacen.TabIndex = 6
        Me.ChkAlmacen.Tag = "4"
        Me.ChkAlmacen.Text = "Almacén"
        Me.ChkAlmacen.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkProveedor
        '
        Me.ChkProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ChkProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkProveedor.Location = New System.Drawing.Point(6, 159)
        Me.ChkProveedor.Name = "ChkProveedor"
        Me.ChkProveedor.Size = New System.Drawing.Size(77, 23)
        Me.ChkProveedor.TabIndex = 5
        Me.ChkProveedor.Tag = "4"
        Me.ChkProveedor.Text = "Proveedor"
        Me.ChkProveedor.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkSubFamilia
        '
        Me.ChkSubFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ChkSubFamilia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkSubFamilia.Location = New System.Drawing.Point(6, 91)
        Me.ChkSubFamilia.Name = "ChkSubFamilia"
        Me.ChkSubFamilia.Size = New System.Drawing.Size(82, 23)
        Me.ChkSubFamilia.TabIndex = 3
        Me.ChkSubFamilia.Tag = "4"
        Me.ChkSubFamilia.Text = "SubFamilia"
        Me.ChkSubFamilia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'BtnSubFApli
        '
        Me.BtnSubFApli.Location = New System.Drawing.Point(91, 93)
        Me.BtnSubFApli.Name = "BtnSubFApli"
        Me.BtnSubFApli.Size = New System.Drawing.Size(26, 21)
        Me.BtnSubFApli.StateDisabled.Back.Image = CType(resources.GetObject("BtnSubFApli.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFApli.StateNormal.Back.Image = CType(resources.GetObject("BtnSubFApli.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnSubFApli.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFApli.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnSubFApli.StateNormal.Border.Image = CType(resources.GetObject("BtnSubFApli.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnSubFApli.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnSubFApli.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StatePressed.Back.Image = CType(resources.GetObject("BtnSubFApli.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFApli.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnSubFApli.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnSubFApli.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateTracking.Back.Image = CType(resources.GetObject("BtnSubFApli.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFApli.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnSubFApli.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFApli.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnSubFApli.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFApli.TabIndex = 3
        Me.BtnSubFApli.Tag = "materialventa"
        Me.BtnSubFApli.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnSubFApli.Visible = False
        '
        'ChkFamilia
        '
        Me.ChkFamilia.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ChkFamilia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkFamilia.Location = New System.Drawing.Point(6, 57)
        Me.ChkFamilia.Name = "ChkFamilia"
        Me.ChkFamilia.Size = New System.Drawing.Size(69, 23)
        Me.ChkFamilia.TabIndex = 2
        Me.ChkFamilia.Tag = "4"
        Me.ChkFamilia.Text = "Familia"
        Me.ChkFamilia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'BtnFamApli
        '
        Me.BtnFamApli.Location = New System.Drawing.Point(91, 60)
        Me.BtnFamApli.Name = "BtnFamApli"
        Me.BtnFamApli.Size = New System.Drawing.Size(26, 21)
        Me.BtnFamApli.StateDisabled.Back.Image = CType(resources.GetObject("BtnFamApli.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFamApli.StateNormal.Back.Image = CType(resources.GetObject("BtnFamApli.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnFamApli.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFamApli.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnFamApli.StateNormal.Border.Image = CType(resources.GetObject("BtnFamApli.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnFamApli.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnFamApli.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFamApli.StatePressed.Back.Image = CType(resources.GetObject("BtnFamApli.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnFamApli.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFamApli.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnFamApli.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFamApli.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnFamApli.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateTracking.Back.Image = CType(resources.GetObject("BtnFamApli.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFamApli.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnFamApli.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFamApli.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnFamApli.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFamApli.TabIndex = 2
        Me.BtnFamApli.Tag = "materialventa"
        Me.BtnFamApli.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnFamApli.Visible = False
        '
        'ChkTipoMaterial
        '
        Me.ChkTipoMaterial.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ChkTipoMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkTipoMaterial.Location = New System.Drawing.Point(6, 23)
        Me.ChkTipoMaterial.Name = "ChkTipoMaterial"
        Me.ChkTipoMaterial.Size = New System.Drawing.Size(76, 23)
        Me.ChkTipoMaterial.TabIndex = 1
        Me.ChkTipoMaterial.Tag = "4"
        Me.ChkTipoMaterial.Text = "Tipo Material"
        Me.ChkTipoMaterial.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'BtnTipMApli
        '
        Me.BtnTipMApli.Location = New System.Drawing.Point(91, 28)
        Me.BtnTipMApli.Name = "BtnTipMApli"
        Me.BtnTipMApli.Size = New System.Drawing.Size(26, 21)
        Me.BtnTipMApli.StateDisabled.Back.Image = CType(resources.GetObject("BtnTipMApli.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipMApli.StateNormal.Back.Image = CType(resources.GetObject("BtnTipMApli.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnTipMApli.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipMApli.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnTipMApli.StateNormal.Border.Image = CType(resources.GetObject("BtnTipMApli.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnTipMApli.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnTipMApli.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StatePressed.Back.Image = CType(resources.GetObject("BtnTipMApli.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipMApli.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnTipMApli.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnTipMApli.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateTracking.Back.Image = CType(resources.GetObject("BtnTipMApli.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipMApli.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnTipMApli.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipMApli.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnTipMApli.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipMApli.TabIndex = 1
        Me.BtnTipMApli.Tag = "materialventa"
        Me.BtnTipMApli.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnTipMApli.Visible = False
        '
        'BtnMatApli
        '
        Me.BtnMatApli.Location = New System.Drawing.Point(91, 128)
        Me.BtnMatApli.Name = "BtnMatApli"
        Me.BtnMatApli.Size = New System.Drawing.Size(26, 21)
        Me.BtnMatApli.StateDisabled.Back.Image = CType(resources.GetObject("BtnMatApli.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMatApli.StateNormal.Back.Image = CType(resources.GetObject("BtnMatApli.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMatApli.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMatApli.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMatApli.StateNormal.Border.Image = CType(resources.GetObject("BtnMatApli.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMatApli.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMatApli.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMatApli.StatePressed.Back.Image = CType(resources.GetObject("BtnMatApli.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMatApli.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMatApli.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMatApli.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMatApli.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMatApli.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateTracking.Back.Image = CType(resources.GetObject("BtnMatApli.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMatApli.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMatApli.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMatApli.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMatApli.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMatApli.TabIndex = 4
        Me.BtnMatApli.Tag = "materialventa"
        Me.BtnMatApli.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnMatApli.Visible = False
        '
        'BtnBuscarProvApl
        '
        Me.BtnBuscarProvApl.Location = New System.Drawing.Point(91, 161)
        Me.BtnBuscarProvApl.Name = "BtnBuscarProvApl"
        Me.BtnBuscarProvApl.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProvApl.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProvApl.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvApl.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProvApl.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProvApl.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvApl.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProvApl.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProvApl.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProvApl.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProvApl.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProvApl.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvApl.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProvApl.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProvApl.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProvApl.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProvApl.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProvApl.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProvApl.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProvApl.TabIndex = 5
        Me.BtnBuscarProvApl.Tag = "proveedor"
        Me.BtnBuscarProvApl.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnBuscarProvApl.Visible = False
        '
        'BtnBuscarAlmacen
        '
        Me.BtnBuscarAlmacen.Location = New System.Drawing.Point(91, 195)
        Me.BtnBuscarAlmacen.Name = "BtnBuscarAlmacen"
        Me.BtnBuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.TabIndex = 6
        Me.BtnBuscarAlmacen.Tag = "almacen"
        Me.BtnBuscarAlmacen.Values.Text = Global.EvdeLia.My.Resources.Resources.cadena
        Me.BtnBuscarAlmacen.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 18)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(349, 206)
        Me.ShapeContainer1.TabIndex = 7
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(0, 1)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(85, 197)
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(912, 339)
        Me.ShapeContainer4.TabIndex = 106
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(14, 8)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(146, 30)
        '
        'TxTincremento
        '
        Me.TxTincremento.BackColor = System.Drawing.Color.White
        Me.TxTincremento.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTincremento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTincremento.CbBuscarEntidad = Nothing
        Me.TxTincremento.CbBuscarPosicion = 0
        Me.TxTincremento.CbDecimals = CType(2, Byte)
        Me.TxTincremento.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTincremento.CbEsRequerido = False
        Me.TxTincremento.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.TxTincremento.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.TxTincremento.CbUserValues = Nothing
        Me.TxTincremento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTincremento.ForeColor = System.Drawing.Color.Black
        Me.TxTincremento.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTincremento.Location = New System.Drawing.Point(162, 298)
        Me.TxTincremento.Name = "TxTincremento"
        Me.TxTincremento.Size = New System.Drawing.Size(56, 20)
        Me.TxTincremento.TabIndex = 107
        Me.TxTincremento.Visible = False
        '
        'TxTopcion
        '
        Me.TxTopcion.BackColor = System.Drawing.Color.White
        Me.TxTopcion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTopcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTopcion.CbBuscarEntidad = Nothing
        Me.TxTopcion.CbBuscarPosicion = 0
        Me.TxTopcion.CbDecimals = CType(2, Byte)
        Me.TxTopcion.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTopcion.CbEsRequerido = False
        Me.TxTopcion.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.TxTopcion.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.TxTopcion.CbUserValues = Nothing
        Me.TxTopcion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTopcion.ForeColor = System.Drawing.Color.Black
        Me.TxTopcion.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTopcion.Location = New System.Drawing.Point(232, 298)
        Me.TxTopcion.Name = "TxTopcion"
        Me.TxTopcion.Size = New System.Drawing.Size(56, 20)
        Me.TxTopcion.TabIndex = 107
        Me.TxTopcion.Visible = False
        '
        'DescuentoProveedor
        '
        Me.DescuentoProveedor.BackColor = System.Drawing.Color.White
        Me.DescuentoProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DescuentoProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescuentoProveedor.CbBuscarEntidad = Nothing
        Me.DescuentoProveedor.CbBuscarPosicion = 0
        Me.DescuentoProveedor.CbDecimals = CType(2, Byte)
        Me.DescuentoProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.DescuentoProveedor.CbEsRequerido = False
        Me.DescuentoProveedor.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.DescuentoProveedor.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.DescuentoProveedor.CbUserValues = Nothing
        Me.DescuentoProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DescuentoProveedor.ForeColor = System.Drawing.Color.Black
        Me.DescuentoProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.DescuentoProveedor.Location = New System.Drawing.Point(323, 298)
        Me.DescuentoProveedor.Name = "DescuentoProveedor"
        Me.DescuentoProveedor.Size = New System.Drawing.Size(56, 20)
        Me.DescuentoProveedor.TabIndex = 108
        Me.DescuentoProveedor.Visible = False
        '
        'TxTTotal
        '
        Me.TxTTotal.BackColor = System.Drawing.Color.White
        Me.TxTTotal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTTotal.CbBuscarEntidad = Nothing
        Me.TxTTotal.CbBuscarPosicion = 0
        Me.TxTTotal.CbDecimals = CType(2, Byte)
        Me.TxTTotal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTTotal.CbEsRequerido = False
        Me.TxTTotal.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.TxTTotal.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.TxTTotal.CbUserValues = Nothing
        Me.TxTTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTTotal.ForeColor = System.Drawing.Color.Black
        Me.TxTTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTTotal.Location = New System.Drawing.Point(87, 298)
        Me.TxTTotal.Name = "TxTTotal"
        Me.TxTTotal.Size = New System.Drawing.Size(56, 20)
        Me.TxTTotal.TabIndex = 107
        Me.TxTTotal.Visible = False
        '
        'TxTestadoFicha
        '
        Me.TxTestadoFicha.BackColor = System.Drawing.Color.White
        Me.TxTestadoFicha.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTestadoFicha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTestadoFicha.CbBuscarEntidad = Nothing
        Me.TxTestadoFicha.CbBuscarPosicion = 0
        Me.TxTestadoFicha.CbDecimals = CType(2, Byte)
        Me.TxTestadoFicha.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTestadoFicha.CbEsRequerido = False
        Me.TxTestadoFicha.CbFormat = CLPTextBox.tbFormats.TODOS
        Me.TxTestadoFicha.CbTipoTexto = CLPTextBox.TipTexto.NUMEROS
        Me.TxTestadoFicha.CbUserValues = Nothing
        Me.TxTestadoFicha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTestadoFicha.ForeColor = System.Drawing.Color.Black
        Me.TxTestadoFicha.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTestadoFicha.Location = New System.Drawing.Point(188, 15)
        Me.TxTestadoFicha.Name = "TxTestadoFicha"
        Me.TxTestadoFicha.Size = New System.Drawing.Size(100, 20)
        Me.TxTestadoFicha.TabIndex = 109
        '
        'EA_Tarifa_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREFormEjecutarAccion.frmEjecutarAccion.TipoEspacio.TabPage
        Me.ClientSize = New System.Drawing.Size(914, 665)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "EA_Tarifa_T_General"
        Me.Text = "EA_Tarifa_T_General"
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBPrecios.ResumeLayout(False)
        Me.GBPrecios.PerformLayout()
        CType(Me.BtnBuscarProvGen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBAplicarSobre.ResumeLayout(False)
        Me.GBAplicarSobre.PerformLayout()
        CType(Me.BtnSubFApli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFamApli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnTipMApli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMatApli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProvApl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
