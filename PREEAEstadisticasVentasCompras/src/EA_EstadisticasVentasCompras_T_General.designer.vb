<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_EstadisticasVentasCompras_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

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
        Me.GBComercial = New System.Windows.Forms.GroupBox
        Me.TxtDesComercial = New CLPTextBox.TextBoxEx
        Me.RBUnComercial = New System.Windows.Forms.RadioButton
        Me.RBAllComercial = New System.Windows.Forms.RadioButton
        Me.TxtIdComercial = New CLPTextBox.TextBoxEx
        Me.GBContador = New System.Windows.Forms.GroupBox
        Me.TxtdesContador = New CLPTextBox.TextBoxEx
        Me.RBUnContador = New System.Windows.Forms.RadioButton
        Me.RBAllContador = New System.Windows.Forms.RadioButton
        Me.TxtIdContador = New CLPTextBox.TextBoxEx
        Me.FechaInicio = New CLPDateTimePicker.DateTimePickerEx
        Me.FechaFin = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.DateTimePickerEx1 = New CLPDateTimePicker.DateTimePickerEx
        Me.DateTimePickerEx2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.BtnBuscar_4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TxtDesContador_4 = New CLPTextBox.TextBoxEx
        Me.RBUnContador_4 = New System.Windows.Forms.RadioButton
        Me.RBAllContador_4 = New System.Windows.Forms.RadioButton
        Me.TxtIdContador_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.FechaFin_4 = New CLPDateTimePicker.DateTimePickerEx
        Me.DateTimePickerEx9 = New CLPDateTimePicker.DateTimePickerEx
        Me.FechaInicio_4 = New CLPDateTimePicker.DateTimePickerEx
        Me.DateTimePickerEx12 = New CLPDateTimePicker.DateTimePickerEx
        Me.CmbInforme = New CLPComboBox.ComboBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.GBProvincia = New System.Windows.Forms.GroupBox
        Me.TxtDesProvincia = New CLPTextBox.TextBoxEx
        Me.RBUnProvincia = New System.Windows.Forms.RadioButton
        Me.RBAllProvincia = New System.Windows.Forms.RadioButton
        Me.TxtIdProvincia = New CLPTextBox.TextBoxEx
        Me.BtnBuscar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBComercialContador = New System.Windows.Forms.GroupBox
        Me.GBComercialProvincia = New System.Windows.Forms.GroupBox
        Me.GBComercial_2 = New System.Windows.Forms.GroupBox
        Me.TxtDesComercial_2 = New CLPTextBox.TextBoxEx
        Me.RBUnComercial_2 = New System.Windows.Forms.RadioButton
        Me.RBAllComercial_2 = New System.Windows.Forms.RadioButton
        Me.TxtIdComercial_2 = New CLPTextBox.TextBoxEx
        Me.GBFiltroProveedor = New System.Windows.Forms.GroupBox
        Me.GBCliente = New System.Windows.Forms.GroupBox
        Me.TxtDesCliente = New CLPTextBox.TextBoxEx
        Me.RBUnCliente = New System.Windows.Forms.RadioButton
        Me.RBAllClientes = New System.Windows.Forms.RadioButton
        Me.TxtIdCliente = New CLPTextBox.TextBoxEx
        Me.GBProveedor = New System.Windows.Forms.GroupBox
        Me.TxtDesProveedor = New CLPTextBox.TextBoxEx
        Me.RBUnProveedor = New System.Windows.Forms.RadioButton
        Me.RBAllProveedor = New System.Windows.Forms.RadioButton
        Me.TxtIdProveedor = New CLPTextBox.TextBoxEx
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBComercial.SuspendLayout()
        Me.GBContador.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        CType(Me.BtnBuscar_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GBProvincia.SuspendLayout()
        CType(Me.BtnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBComercialContador.SuspendLayout()
        Me.GBComercialProvincia.SuspendLayout()
        Me.GBComercial_2.SuspendLayout()
        Me.GBFiltroProveedor.SuspendLayout()
        Me.GBCliente.SuspendLayout()
        Me.GBProveedor.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.NoTransparency
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Diagonal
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
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage5)
        Me.JTab.Size = New System.Drawing.Size(933, 223)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage5})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Backward
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Diagonal
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage5, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.GBFiltroProveedor)
        Me.UiTabPage1.Controls.Add(Me.GBComercialProvincia)
        Me.UiTabPage1.Controls.Add(Me.GBComercialContador)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscar)
        Me.UiTabPage1.Controls.Add(Me.LabelEx21)
        Me.UiTabPage1.Controls.Add(Me.CmbInforme)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.FechaFin)
        Me.UiTabPage1.Controls.Add(Me.DateTimePickerEx2)
        Me.UiTabPage1.Controls.Add(Me.FechaInicio)
        Me.UiTabPage1.Controls.Add(Me.DateTimePickerEx1)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage1.Text = "Ventas"
        Me.UiTabPage1.Controls.SetChildIndex(Me.DateTimePickerEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.FechaInicio, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.DateTimePickerEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.FechaFin, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.CmbInforme, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx21, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBComercialContador, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBComercialProvincia, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBFiltroProveedor, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(849, 12)
        Me.GroupBox1.Size = New System.Drawing.Size(71, 25)
        Me.GroupBox1.Visible = False
        '
        'GBComercial
        '
        Me.GBComercial.BackColor = System.Drawing.Color.Lavender
        Me.GBComercial.Controls.Add(Me.TxtDesComercial)
        Me.GBComercial.Controls.Add(Me.RBUnComercial)
        Me.GBComercial.Controls.Add(Me.RBAllComercial)
        Me.GBComercial.Controls.Add(Me.TxtIdComercial)
        Me.GBComercial.Location = New System.Drawing.Point(15, 19)
        Me.GBComercial.Name = "GBComercial"
        Me.GBComercial.Size = New System.Drawing.Size(188, 99)
        Me.GBComercial.TabIndex = 106
        Me.GBComercial.TabStop = False
        Me.GBComercial.Text = "Comercial"
        '
        'TxtDesComercial
        '
        Me.TxtDesComercial.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesComercial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesComercial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesComercial.CbBuscarEntidad = Nothing
        Me.TxtDesComercial.CbBuscarPosicion = 0
        Me.TxtDesComercial.CbDecimals = CType(2, Byte)
        Me.TxtDesComercial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesComercial.CbEsRequerido = False
        Me.TxtDesComercial.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtDesComercial.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtDesComercial.CbUserValues = Nothing
        Me.TxtDesComercial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesComercial.ForeColor = System.Drawing.Color.Red
        Me.TxtDesComercial.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesComercial.Location = New System.Drawing.Point(5, 70)
        Me.TxtDesComercial.Name = "TxtDesComercial"
        Me.TxtDesComercial.ReadOnly = True
        Me.TxtDesComercial.Size = New System.Drawing.Size(178, 20)
        Me.TxtDesComercial.TabIndex = 6
        '
        'RBUnComercial
        '
        Me.RBUnComercial.AutoSize = True
        Me.RBUnComercial.Location = New System.Drawing.Point(28, 46)
        Me.RBUnComercial.Name = "RBUnComercial"
        Me.RBUnComercial.Size = New System.Drawing.Size(129, 17)
        Me.RBUnComercial.TabIndex = 4
        Me.RBUnComercial.Text = "Seleccionar comercial"
        Me.RBUnComercial.UseVisualStyleBackColor = True
        '
        'RBAllComercial
        '
        Me.RBAllComercial.AutoSize = True
        Me.RBAllComercial.Checked = True
        Me.RBAllComercial.Location = New System.Drawing.Point(28, 19)
        Me.RBAllComercial.Name = "RBAllComercial"
        Me.RBAllComercial.Size = New System.Drawing.Size(130, 17)
        Me.RBAllComercial.TabIndex = 3
        Me.RBAllComercial.TabStop = True
        Me.RBAllComercial.Text = "Todos los comerciales"
        Me.RBAllComercial.UseVisualStyleBackColor = True
        '
        'TxtIdComercial
        '
        Me.TxtIdComercial.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdComercial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdComercial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdComercial.CbBuscarEntidad = Nothing
        Me.TxtIdComercial.CbBuscarPosicion = 0
        Me.TxtIdComercial.CbDecimals = CType(2, Byte)
        Me.TxtIdComercial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdComercial.CbEsRequerido = False
        Me.TxtIdComercial.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdComercial.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdComercial.CbUserValues = Nothing
        Me.TxtIdComercial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdComercial.ForeColor = System.Drawing.Color.Red
        Me.TxtIdComercial.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdComercial.Location = New System.Drawing.Point(6, 70)
        Me.TxtIdComercial.Name = "TxtIdComercial"
        Me.TxtIdComercial.ReadOnly = True
        Me.TxtIdComercial.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdComercial.TabIndex = 7
        '
        'GBContador
        '
        Me.GBContador.BackColor = System.Drawing.Color.Lavender
        Me.GBContador.Controls.Add(Me.TxtdesContador)
        Me.GBContador.Controls.Add(Me.RBUnContador)
        Me.GBContador.Controls.Add(Me.RBAllContador)
        Me.GBContador.Controls.Add(Me.TxtIdContador)
        Me.GBContador.Location = New System.Drawing.Point(209, 19)
        Me.GBContador.Name = "GBContador"
        Me.GBContador.Size = New System.Drawing.Size(188, 99)
        Me.GBContador.TabIndex = 107
        Me.GBContador.TabStop = False
        Me.GBContador.Text = "Contador"
        '
        'TxtdesContador
        '
        Me.TxtdesContador.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtdesContador.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtdesContador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtdesContador.CbBuscarEntidad = Nothing
        Me.TxtdesContador.CbBuscarPosicion = 0
        Me.TxtdesContador.CbDecimals = CType(2, Byte)
        Me.TxtdesContador.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtdesContador.CbEsRequerido = False
        Me.TxtdesContador.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtdesContador.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtdesContador.CbUserValues = Nothing
        Me.TxtdesContador.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtdesContador.ForeColor = System.Drawing.Color.Red
        Me.TxtdesContador.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtdesContador.Location = New System.Drawing.Point(5, 70)
        Me.TxtdesContador.Name = "TxtdesContador"
        Me.TxtdesContador.ReadOnly = True
        Me.TxtdesContador.Size = New System.Drawing.Size(178, 20)
        Me.TxtdesContador.TabIndex = 6
        '
        'RBUnContador
        '
        Me.RBUnContador.AutoSize = True
        Me.RBUnContador.Location = New System.Drawing.Point(32, 47)
        Me.RBUnContador.Name = "RBUnContador"
        Me.RBUnContador.Size = New System.Drawing.Size(126, 17)
        Me.RBUnContador.TabIndex = 4
        Me.RBUnContador.Text = "Seleccionar contador"
        Me.RBUnContador.UseVisualStyleBackColor = True
        '
        'RBAllContador
        '
        Me.RBAllContador.AutoSize = True
        Me.RBAllContador.Checked = True
        Me.RBAllContador.Location = New System.Drawing.Point(32, 24)
        Me.RBAllContador.Name = "RBAllContador"
        Me.RBAllContador.Size = New System.Drawing.Size(127, 17)
        Me.RBAllContador.TabIndex = 3
        Me.RBAllContador.TabStop = True
        Me.RBAllContador.Text = "Todos los contadores"
        Me.RBAllContador.UseVisualStyleBackColor = True
        '
        'TxtIdContador
        '
        Me.TxtIdContador.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdContador.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdContador.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdContador.CbBuscarEntidad = Nothing
        Me.TxtIdContador.CbBuscarPosicion = 0
        Me.TxtIdContador.CbDecimals = CType(2, Byte)
        Me.TxtIdContador.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdContador.CbEsRequerido = False
        Me.TxtIdContador.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdContador.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdContador.CbUserValues = Nothing
        Me.TxtIdContador.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdContador.ForeColor = System.Drawing.Color.Red
        Me.TxtIdContador.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdContador.Location = New System.Drawing.Point(10, 70)
        Me.TxtIdContador.Name = "TxtIdContador"
        Me.TxtIdContador.ReadOnly = True
        Me.TxtIdContador.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdContador.TabIndex = 7
        '
        'FechaInicio
        '
        Me.FechaInicio.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaInicio.Enabled = False
        Me.FechaInicio.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaInicio.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaInicio.Location = New System.Drawing.Point(10, 56)
        Me.FechaInicio.Name = "FechaInicio"
        Me.FechaInicio.Size = New System.Drawing.Size(99, 20)
        Me.FechaInicio.TabIndex = 108
        '
        'FechaFin
        '
        Me.FechaFin.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaFin.Enabled = False
        Me.FechaFin.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaFin.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaFin.Location = New System.Drawing.Point(10, 92)
        Me.FechaFin.Name = "FechaFin"
        Me.FechaFin.Size = New System.Drawing.Size(99, 20)
        Me.FechaFin.TabIndex = 109
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Enabled = False
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(7, 40)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx1.TabIndex = 110
        Me.LabelEx1.Text = "F. Inicio"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Enabled = False
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(7, 79)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx2.TabIndex = 111
        Me.LabelEx2.Text = "F. Fin"
        '
        'DateTimePickerEx1
        '
        Me.DateTimePickerEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx1.Enabled = False
        Me.DateTimePickerEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx1.Location = New System.Drawing.Point(10, 56)
        Me.DateTimePickerEx1.Name = "DateTimePickerEx1"
        Me.DateTimePickerEx1.Size = New System.Drawing.Size(99, 20)
        Me.DateTimePickerEx1.TabIndex = 108
        '
        'DateTimePickerEx2
        '
        Me.DateTimePickerEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx2.Enabled = False
        Me.DateTimePickerEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx2.Location = New System.Drawing.Point(10, 92)
        Me.DateTimePickerEx2.Name = "DateTimePickerEx2"
        Me.DateTimePickerEx2.Size = New System.Drawing.Size(99, 20)
        Me.DateTimePickerEx2.TabIndex = 109
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Enabled = False
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(7, 40)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx3.TabIndex = 110
        Me.LabelEx3.Text = "F. Inicio"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Enabled = False
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(7, 79)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx4.TabIndex = 111
        Me.LabelEx4.Text = "F. Fin"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.BtnBuscar_4)
        Me.UiTabPage5.Controls.Add(Me.GroupBox8)
        Me.UiTabPage5.Controls.Add(Me.LabelEx17)
        Me.UiTabPage5.Controls.Add(Me.LabelEx18)
        Me.UiTabPage5.Controls.Add(Me.LabelEx19)
        Me.UiTabPage5.Controls.Add(Me.LabelEx20)
        Me.UiTabPage5.Controls.Add(Me.FechaFin_4)
        Me.UiTabPage5.Controls.Add(Me.DateTimePickerEx9)
        Me.UiTabPage5.Controls.Add(Me.FechaInicio_4)
        Me.UiTabPage5.Controls.Add(Me.DateTimePickerEx12)
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage5.TabIndex = 1
        Me.UiTabPage5.Text = "Compras"
        '
        'BtnBuscar_4
        '
        Me.BtnBuscar_4.Location = New System.Drawing.Point(450, 62)
        Me.BtnBuscar_4.Name = "BtnBuscar_4"
        Me.BtnBuscar_4.Size = New System.Drawing.Size(65, 24)
        Me.BtnBuscar_4.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar_4.TabIndex = 161
        Me.BtnBuscar_4.Values.Text = "Buscar"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox8.Controls.Add(Me.TxtDesContador_4)
        Me.GroupBox8.Controls.Add(Me.RBUnContador_4)
        Me.GroupBox8.Controls.Add(Me.RBAllContador_4)
        Me.GroupBox8.Controls.Add(Me.TxtIdContador_4)
        Me.GroupBox8.Location = New System.Drawing.Point(116, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(327, 74)
        Me.GroupBox8.TabIndex = 160
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Contador"
        '
        'TxtDesContador_4
        '
        Me.TxtDesContador_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesContador_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesContador_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesContador_4.CbBuscarEntidad = Nothing
        Me.TxtDesContador_4.CbBuscarPosicion = 0
        Me.TxtDesContador_4.CbDecimals = CType(2, Byte)
        Me.TxtDesContador_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesContador_4.CbEsRequerido = False
        Me.TxtDesContador_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtDesContador_4.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtDesContador_4.CbUserValues = Nothing
        Me.TxtDesContador_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesContador_4.ForeColor = System.Drawing.Color.Red
        Me.TxtDesContador_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesContador_4.Location = New System.Drawing.Point(143, 46)
        Me.TxtDesContador_4.Name = "TxtDesContador_4"
        Me.TxtDesContador_4.ReadOnly = True
        Me.TxtDesContador_4.Size = New System.Drawing.Size(178, 20)
        Me.TxtDesContador_4.TabIndex = 6
        '
        'RBUnContador_4
        '
        Me.RBUnContador_4.AutoSize = True
        Me.RBUnContador_4.Location = New System.Drawing.Point(9, 46)
        Me.RBUnContador_4.Name = "RBUnContador_4"
        Me.RBUnContador_4.Size = New System.Drawing.Size(126, 17)
        Me.RBUnContador_4.TabIndex = 4
        Me.RBUnContador_4.Text = "Seleccionar contador"
        Me.RBUnContador_4.UseVisualStyleBackColor = True
        '
        'RBAllContador_4
        '
        Me.RBAllContador_4.AutoSize = True
        Me.RBAllContador_4.Checked = True
        Me.RBAllContador_4.Location = New System.Drawing.Point(9, 19)
        Me.RBAllContador_4.Name = "RBAllContador_4"
        Me.RBAllContador_4.Size = New System.Drawing.Size(127, 17)
        Me.RBAllContador_4.TabIndex = 3
        Me.RBAllContador_4.TabStop = True
        Me.RBAllContador_4.Text = "Todos los contadores"
        Me.RBAllContador_4.UseVisualStyleBackColor = True
        '
        'TxtIdContador_4
        '
        Me.TxtIdContador_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdContador_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdContador_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdContador_4.CbBuscarEntidad = Nothing
        Me.TxtIdContador_4.CbBuscarPosicion = 0
        Me.TxtIdContador_4.CbDecimals = CType(2, Byte)
        Me.TxtIdContador_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdContador_4.CbEsRequerido = False
        Me.TxtIdContador_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdContador_4.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdContador_4.CbUserValues = Nothing
        Me.TxtIdContador_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdContador_4.ForeColor = System.Drawing.Color.Red
        Me.TxtIdContador_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdContador_4.Location = New System.Drawing.Point(143, 46)
        Me.TxtIdContador_4.Name = "TxtIdContador_4"
        Me.TxtIdContador_4.ReadOnly = True
        Me.TxtIdContador_4.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdContador_4.TabIndex = 7
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(7, 48)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx17.TabIndex = 158
        Me.LabelEx17.Text = "F. Fin"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(7, 48)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx18.TabIndex = 159
        Me.LabelEx18.Text = "F. Fin"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(7, 9)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx19.TabIndex = 156
        Me.LabelEx19.Text = "F. Inicio"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(7, 9)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx20.TabIndex = 157
        Me.LabelEx20.Text = "F. Inicio"
        '
        'FechaFin_4
        '
        Me.FechaFin_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaFin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaFin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaFin_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaFin_4.Location = New System.Drawing.Point(10, 61)
        Me.FechaFin_4.Name = "FechaFin_4"
        Me.FechaFin_4.Size = New System.Drawing.Size(99, 20)
        Me.FechaFin_4.TabIndex = 155
        '
        'DateTimePickerEx9
        '
        Me.DateTimePickerEx9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx9.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx9.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx9.Location = New System.Drawing.Point(10, 61)
        Me.DateTimePickerEx9.Name = "DateTimePickerEx9"
        Me.DateTimePickerEx9.Size = New System.Drawing.Size(99, 20)
        Me.DateTimePickerEx9.TabIndex = 154
        '
        'FechaInicio_4
        '
        Me.FechaInicio_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaInicio_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaInicio_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaInicio_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaInicio_4.Location = New System.Drawing.Point(10, 25)
        Me.FechaInicio_4.Name = "FechaInicio_4"
        Me.FechaInicio_4.Size = New System.Drawing.Size(99, 20)
        Me.FechaInicio_4.TabIndex = 152
        '
        'DateTimePickerEx12
        '
        Me.DateTimePickerEx12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx12.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx12.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx12.Location = New System.Drawing.Point(10, 25)
        Me.DateTimePickerEx12.Name = "DateTimePickerEx12"
        Me.DateTimePickerEx12.Size = New System.Drawing.Size(99, 20)
        Me.DateTimePickerEx12.TabIndex = 153
        '
        'CmbInforme
        '
        Me.CmbInforme.BackColor = System.Drawing.Color.White
        Me.CmbInforme.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CmbInforme.CbBuscarEntidad = Nothing
        Me.CmbInforme.CbBuscarPosicion = 0
        Me.CmbInforme.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.CmbInforme.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbInforme.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CmbInforme.ForeColor = System.Drawing.Color.Black
        Me.CmbInforme.ForeColorDisabled = System.Drawing.Color.Red
        Me.CmbInforme.FormattingEnabled = True
        Me.CmbInforme.Items.AddRange(New Object() {"Cliente - Comercial", "Tipo de Cliente", "Cliente -  Fábrica", "Fábrica", "Cliente - Fábrica - Provincia", "Material - Proveedor"})
        Me.CmbInforme.Location = New System.Drawing.Point(115, 6)
        Me.CmbInforme.Name = "CmbInforme"
        Me.CmbInforme.Size = New System.Drawing.Size(288, 21)
        Me.CmbInforme.TabIndex = 118
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(7, 9)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx21.TabIndex = 119
        Me.LabelEx21.Text = "Tipo Información"
        '
        'GBProvincia
        '
        Me.GBProvincia.BackColor = System.Drawing.Color.Lavender
        Me.GBProvincia.Controls.Add(Me.TxtDesProvincia)
        Me.GBProvincia.Controls.Add(Me.RBUnProvincia)
        Me.GBProvincia.Controls.Add(Me.RBAllProvincia)
        Me.GBProvincia.Controls.Add(Me.TxtIdProvincia)
        Me.GBProvincia.Location = New System.Drawing.Point(209, 19)
        Me.GBProvincia.Name = "GBProvincia"
        Me.GBProvincia.Size = New System.Drawing.Size(188, 99)
        Me.GBProvincia.TabIndex = 108
        Me.GBProvincia.TabStop = False
        Me.GBProvincia.Text = "Provincia"
        '
        'TxtDesProvincia
        '
        Me.TxtDesProvincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesProvincia.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesProvincia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesProvincia.CbBuscarEntidad = Nothing
        Me.TxtDesProvincia.CbBuscarPosicion = 0
        Me.TxtDesProvincia.CbDecimals = CType(2, Byte)
        Me.TxtDesProvincia.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesProvincia.CbEsRequerido = False
        Me.TxtDesProvincia.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtDesProvincia.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtDesProvincia.CbUserValues = Nothing
        Me.TxtDesProvincia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesProvincia.ForeColor = System.Drawing.Color.Red
        Me.TxtDesProvincia.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesProvincia.Location = New System.Drawing.Point(5, 70)
        Me.TxtDesProvincia.Name = "TxtDesProvincia"
        Me.TxtDesProvincia.ReadOnly = True
        Me.TxtDesProvincia.Size = New System.Drawing.Size(178, 20)
        Me.TxtDesProvincia.TabIndex = 6
        '
        'RBUnProvincia
        '
        Me.RBUnProvincia.AutoSize = True
        Me.RBUnProvincia.Location = New System.Drawing.Point(30, 47)
        Me.RBUnProvincia.Name = "RBUnProvincia"
        Me.RBUnProvincia.Size = New System.Drawing.Size(126, 17)
        Me.RBUnProvincia.TabIndex = 4
        Me.RBUnProvincia.Text = "Seleccionar provincia"
        Me.RBUnProvincia.UseVisualStyleBackColor = True
        '
        'RBAllProvincia
        '
        Me.RBAllProvincia.AutoSize = True
        Me.RBAllProvincia.Checked = True
        Me.RBAllProvincia.Location = New System.Drawing.Point(30, 24)
        Me.RBAllProvincia.Name = "RBAllProvincia"
        Me.RBAllProvincia.Size = New System.Drawing.Size(127, 17)
        Me.RBAllProvincia.TabIndex = 3
        Me.RBAllProvincia.TabStop = True
        Me.RBAllProvincia.Text = "Todas las provincias"
        Me.RBAllProvincia.UseVisualStyleBackColor = True
        '
        'TxtIdProvincia
        '
        Me.TxtIdProvincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdProvincia.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdProvincia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdProvincia.CbBuscarEntidad = Nothing
        Me.TxtIdProvincia.CbBuscarPosicion = 0
        Me.TxtIdProvincia.CbDecimals = CType(2, Byte)
        Me.TxtIdProvincia.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdProvincia.CbEsRequerido = False
        Me.TxtIdProvincia.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdProvincia.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdProvincia.CbUserValues = Nothing
        Me.TxtIdProvincia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdProvincia.ForeColor = System.Drawing.Color.Red
        Me.TxtIdProvincia.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdProvincia.Location = New System.Drawing.Point(5, 70)
        Me.TxtIdProvincia.Name = "TxtIdProvincia"
        Me.TxtIdProvincia.ReadOnly = True
        Me.TxtIdProvincia.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdProvincia.TabIndex = 7
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Enabled = False
        Me.BtnBuscar.Location = New System.Drawing.Point(465, 9)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(65, 24)
        Me.BtnBuscar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.TabIndex = 120
        Me.BtnBuscar.Values.Text = "Buscar"
        '
        'GBComercialContador
        '
        Me.GBComercialContador.BackColor = System.Drawing.Color.Transparent
        Me.GBComercialContador.Controls.Add(Me.GBComercial)
        Me.GBComercialContador.Controls.Add(Me.GBContador)
        Me.GBComercialContador.Location = New System.Drawing.Point(115, 31)
        Me.GBComercialContador.Name = "GBComercialContador"
        Me.GBComercialContador.Size = New System.Drawing.Size(421, 122)
        Me.GBComercialContador.TabIndex = 121
        Me.GBComercialContador.TabStop = False
        Me.GBComercialContador.Text = "Filtro Comercial-Contador"
        Me.GBComercialContador.Visible = False
        '
        'GBComercialProvincia
        '
        Me.GBComercialProvincia.BackColor = System.Drawing.Color.Transparent
        Me.GBComercialProvincia.Controls.Add(Me.GBComercial_2)
        Me.GBComercialProvincia.Controls.Add(Me.GBProvincia)
        Me.GBComercialProvincia.Location = New System.Drawing.Point(115, 33)
        Me.GBComercialProvincia.Name = "GBComercialProvincia"
        Me.GBComercialProvincia.Size = New System.Drawing.Size(421, 122)
        Me.GBComercialProvincia.TabIndex = 122
        Me.GBComercialProvincia.TabStop = False
        Me.GBComercialProvincia.Text = "Filtro Comercial-Provincia"
        Me.GBComercialProvincia.Visible = False
        '
        'GBComercial_2
        '
        Me.GBComercial_2.BackColor = System.Drawing.Color.Lavender
        Me.GBComercial_2.Controls.Add(Me.TxtDesComercial_2)
        Me.GBComercial_2.Controls.Add(Me.RBUnComercial_2)
        Me.GBComercial_2.Controls.Add(Me.RBAllComercial_2)
        Me.GBComercial_2.Controls.Add(Me.TxtIdComercial_2)
        Me.GBComercial_2.Location = New System.Drawing.Point(15, 19)
        Me.GBComercial_2.Name = "GBComercial_2"
        Me.GBComercial_2.Size = New System.Drawing.Size(188, 99)
        Me.GBComercial_2.TabIndex = 107
        Me.GBComercial_2.TabStop = False
        Me.GBComercial_2.Text = "Comercial"
        '
        'TxtDesComercial_2
        '
        Me.TxtDesComercial_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesComercial_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesComercial_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesComercial_2.CbBuscarEntidad = Nothing
        Me.TxtDesComercial_2.CbBuscarPosicion = 0
        Me.TxtDesComercial_2.CbDecimals = CType(2, Byte)
        Me.TxtDesComercial_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesComercial_2.CbEsRequerido = False
        Me.TxtDesComercial_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtDesComercial_2.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtDesComercial_2.CbUserValues = Nothing
        Me.TxtDesComercial_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesComercial_2.ForeColor = System.Drawing.Color.Red
        Me.TxtDesComercial_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesComercial_2.Location = New System.Drawing.Point(5, 70)
        Me.TxtDesComercial_2.Name = "TxtDesComercial_2"
        Me.TxtDesComercial_2.ReadOnly = True
        Me.TxtDesComercial_2.Size = New System.Drawing.Size(178, 20)
        Me.TxtDesComercial_2.TabIndex = 6
        '
        'RBUnComercial_2
        '
        Me.RBUnComercial_2.AutoSize = True
        Me.RBUnComercial_2.Location = New System.Drawing.Point(28, 46)
        Me.RBUnComercial_2.Name = "RBUnComercial_2"
        Me.RBUnComercial_2.Size = New System.Drawing.Size(129, 17)
        Me.RBUnComercial_2.TabIndex = 4
        Me.RBUnComercial_2.Text = "Seleccionar comercial"
        Me.RBUnComercial_2.UseVisualStyleBackColor = True
        '
        'RBAllComercial_2
        '
        Me.RBAllComercial_2.AutoSize = True
        Me.RBAllComercial_2.Checked = True
        Me.RBAllComercial_2.Location = New System.Drawing.Point(28, 19)
        Me.RBAllComercial_2.Name = "RBAllComercial_2"
        Me.RBAllComercial_2.Size = New System.Drawing.Size(130, 17)
        Me.RBAllComercial_2.TabIndex = 3
        Me.RBAllComercial_2.TabStop = True
        Me.RBAllComercial_2.Text = "Todos los comerciales"
        Me.RBAllComercial_2.UseVisualStyleBackColor = True
        '
        'TxtIdComercial_2
        '
        Me.TxtIdComercial_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdComercial_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdComercial_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdComercial_2.CbBuscarEntidad = Nothing
        Me.TxtIdComercial_2.CbBuscarPosicion = 0
        Me.TxtIdComercial_2.CbDecimals = CType(2, Byte)
        Me.TxtIdComercial_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdComercial_2.CbEsRequerido = False
        Me.TxtIdComercial_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdComercial_2.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdComercial_2.CbUserValues = Nothing
        Me.TxtIdComercial_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdComercial_2.ForeColor = System.Drawing.Color.Red
        Me.TxtIdComercial_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdComercial_2.Location = New System.Drawing.Point(6, 70)
        Me.TxtIdComercial_2.Name = "TxtIdComercial_2"
        Me.TxtIdComercial_2.ReadOnly = True
        Me.TxtIdComercial_2.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdComercial_2.TabIndex = 7
        '
        'GBFiltroProveedor
        '
        Me.GBFiltroProveedor.BackColor = System.Drawing.Color.Transparent
        Me.GBFiltroProveedor.Controls.Add(Me.GBCliente)
        Me.GBFiltroProveedor.Controls.Add(Me.GBProveedor)
        Me.GBFiltroProveedor.Location = New System.Drawing.Point(115, 35)
        Me.GBFiltroProveedor.Name = "GBFiltroProveedor"
        Me.GBFiltroProveedor.Size = New System.Drawing.Size(421, 122)
        Me.GBFiltroProveedor.TabIndex = 123
        Me.GBFiltroProveedor.TabStop = False
        Me.GBFiltroProveedor.Text = "Filtro Proveedor"
        Me.GBFiltroProveedor.Visible = False
        '
        'GBCliente
        '
        Me.GBCliente.BackColor = System.Drawing.Color.Lavender
        Me.GBCliente.Controls.Add(Me.TxtDesCliente)
        Me.GBCliente.Controls.Add(Me.RBUnCliente)
        Me.GBCliente.Controls.Add(Me.RBAllClientes)
        Me.GBCliente.Controls.Add(Me.TxtIdCliente)
        Me.GBCliente.Location = New System.Drawing.Point(216, 19)
        Me.GBCliente.Name = "GBCliente"
        Me.GBCliente.Size = New System.Drawing.Size(188, 99)
        Me.GBCliente.TabIndex = 109
        Me.GBCliente.TabStop = False
        Me.GBCliente.Text = "Cliente"
        '
        'TxtDesCliente
        '
        Me.TxtDesCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesCliente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesCliente.CbBuscarEntidad = Nothing
        Me.TxtDesCliente.CbBuscarPosicion = 0
        Me.TxtDesCliente.CbDecimals = CType(2, Byte)
        Me.TxtDesCliente.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesCliente.CbEsRequerido = False
        Me.TxtDesCliente.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtDesCliente.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtDesCliente.CbUserValues = Nothing
        Me.TxtDesCliente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesCliente.ForeColor = System.Drawing.Color.Red
        Me.TxtDesCliente.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesCliente.Location = New System.Drawing.Point(5, 70)
        Me.TxtDesCliente.Name = "TxtDesCliente"
        Me.TxtDesCliente.ReadOnly = True
        Me.TxtDesCliente.Size = New System.Drawing.Size(178, 20)
        Me.TxtDesCliente.TabIndex = 6
        '
        'RBUnCliente
        '
        Me.RBUnCliente.AutoSize = True
        Me.RBUnCliente.Location = New System.Drawing.Point(28, 46)
        Me.RBUnCliente.Name = "RBUnCliente"
        Me.RBUnCliente.Size = New System.Drawing.Size(115, 17)
        Me.RBUnCliente.TabIndex = 4
        Me.RBUnCliente.Text = "Seleccionar cliente"
        Me.RBUnCliente.UseVisualStyleBackColor = True
        '
        'RBAllClientes
        '
        Me.RBAllClientes.AutoSize = True
        Me.RBAllClientes.Checked = True
        Me.RBAllClientes.Location = New System.Drawing.Point(28, 19)
        Me.RBAllClientes.Name = "RBAllClientes"
        Me.RBAllClientes.Size = New System.Drawing.Size(110, 17)
        Me.RBAllClientes.TabIndex = 3
        Me.RBAllClientes.TabStop = True
        Me.RBAllClientes.Text = "Todos los clientes"
        Me.RBAllClientes.UseVisualStyleBackColor = True
        '
        'TxtIdCliente
        '
        Me.TxtIdCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdCliente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdCliente.CbBuscarEntidad = Nothing
        Me.TxtIdCliente.CbBuscarPosicion = 0
        Me.TxtIdCliente.CbDecimals = CType(2, Byte)
        Me.TxtIdCliente.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdCliente.CbEsRequerido = False
        Me.TxtIdCliente.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdCliente.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdCliente.CbUserValues = Nothing
        Me.TxtIdCliente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdCliente.ForeColor = System.Drawing.Color.Red
        Me.TxtIdCliente.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdCliente.Location = New System.Drawing.Point(6, 70)
        Me.TxtIdCliente.Name = "TxtIdCliente"
        Me.TxtIdCliente.ReadOnly = True
        Me.TxtIdCliente.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdCliente.TabIndex = 7
        '
        'GBProveedor
        '
        Me.GBProveedor.BackColor = System.Drawing.Color.Lavender
        Me.GBProveedor.Controls.Add(Me.TxtDesProveedor)
        Me.GBProveedor.Controls.Add(Me.RBUnProveedor)
        Me.GBProveedor.Controls.Add(Me.RBAllProveedor)
        Me.GBProveedor.Controls.Add(Me.TxtIdProveedor)
        Me.GBProveedor.Location = New System.Drawing.Point(13, 19)
        Me.GBProveedor.Name = "GBProveedor"
        Me.GBProveedor.Size = New System.Drawing.Size(188, 99)
        Me.GBProveedor.TabIndex = 108
        Me.GBProveedor.TabStop = False
        Me.GBProveedor.Text = "Proveedor"
        '
        'TxtDesProveedor
        '
        Me.TxtDesProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesProveedor.CbBuscarEntidad = Nothing
        Me.TxtDesProveedor.CbBuscarPosicion = 0
        Me.TxtDesProveedor.CbDecimals = CType(2, Byte)
        Me.TxtDesProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesProveedor.CbEsRequerido = False
        Me.TxtDesProveedor.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtDesProveedor.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtDesProveedor.CbUserValues = Nothing
        Me.TxtDesProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesProveedor.ForeColor = System.Drawing.Color.Red
        Me.TxtDesProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesProveedor.Location = New System.Drawing.Point(5, 70)
        Me.TxtDesProveedor.Name = "TxtDesProveedor"
        Me.TxtDesProveedor.ReadOnly = True
        Me.TxtDesProveedor.Size = New System.Drawing.Size(178, 20)
        Me.TxtDesProveedor.TabIndex = 6
        '
        'RBUnProveedor
        '
        Me.RBUnProveedor.AutoSize = True
        Me.RBUnProveedor.Location = New System.Drawing.Point(28, 46)
        Me.RBUnProveedor.Name = "RBUnProveedor"
        Me.RBUnProveedor.Size = New System.Drawing.Size(132, 17)
        Me.RBUnProveedor.TabIndex = 4
        Me.RBUnProveedor.Text = "Seleccionar proveedor"
        Me.RBUnProveedor.UseVisualStyleBackColor = True
        '
        'RBAllProveedor
        '
        Me.RBAllProveedor.AutoSize = True
        Me.RBAllProveedor.Checked = True
        Me.RBAllProveedor.Location = New System.Drawing.Point(28, 19)
        Me.RBAllProveedor.Name = "RBAllProveedor"
        Me.RBAllProveedor.Size = New System.Drawing.Size(133, 17)
        Me.RBAllProveedor.TabIndex = 3
        Me.RBAllProveedor.TabStop = True
        Me.RBAllProveedor.Text = "Todos los proveedores"
        Me.RBAllProveedor.UseVisualStyleBackColor = True
        '
        'TxtIdProveedor
        '
        Me.TxtIdProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdProveedor.CbBuscarEntidad = Nothing
        Me.TxtIdProveedor.CbBuscarPosicion = 0
        Me.TxtIdProveedor.CbDecimals = CType(2, Byte)
        Me.TxtIdProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdProveedor.CbEsRequerido = False
        Me.TxtIdProveedor.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtIdProveedor.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.TxtIdProveedor.CbUserValues = Nothing
        Me.TxtIdProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdProveedor.ForeColor = System.Drawing.Color.Red
        Me.TxtIdProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdProveedor.Location = New System.Drawing.Point(6, 70)
        Me.TxtIdProveedor.Name = "TxtIdProveedor"
        Me.TxtIdProveedor.ReadOnly = True
        Me.TxtIdProveedor.Size = New System.Drawing.Size(50, 20)
        Me.TxtIdProveedor.TabIndex = 7
        '
        'EA_EstadisticasVentasCompras_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Abajo
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_EstadisticasVentasCompras_T_General"
        Me.Text = "EA_EstadisticasVentasCompras_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBComercial.ResumeLayout(False)
        Me.GBComercial.PerformLayout()
        Me.GBContador.ResumeLayout(False)
        Me.GBContador.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        CType(Me.BtnBuscar_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GBProvincia.ResumeLayout(False)
        Me.GBProvincia.PerformLayout()
        CType(Me.BtnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBComercialContador.ResumeLayout(False)
        Me.GBComercialProvincia.ResumeLayout(False)
        Me.GBComercial_2.ResumeLayout(False)
        Me.GBComercial_2.PerformLayout()
        Me.GBFiltroProveedor.ResumeLayout(False)
        Me.GBCliente.ResumeLayout(False)
        Me.GBCliente.PerformLayout()
        Me.GBProveedor.ResumeLayout(False)
        Me.GBProveedor.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBContador As System.Windows.Forms.GroupBox
    Friend WithEvents TxtdesContador As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnContador As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllContador As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdContador As CLPTextBox.TextBoxEx
    Friend WithEvents GBComercial As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDesComercial As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnComercial As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllComercial As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdComercial As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents FechaFin As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents FechaInicio As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents DateTimePickerEx2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents DateTimePickerEx1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents BtnBuscar_4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDesContador_4 As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnContador_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllContador_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdContador_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents FechaFin_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents DateTimePickerEx9 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents FechaInicio_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents DateTimePickerEx12 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents CmbInforme As CLPComboBox.ComboBoxEx
    Friend WithEvents GBProvincia As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDesProvincia As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnProvincia As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllProvincia As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdProvincia As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBComercialContador As System.Windows.Forms.GroupBox
    Friend WithEvents GBComercialProvincia As System.Windows.Forms.GroupBox
    Friend WithEvents GBComercial_2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDesComercial_2 As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnComercial_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllComercial_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdComercial_2 As CLPTextBox.TextBoxEx
    Friend WithEvents GBFiltroProveedor As System.Windows.Forms.GroupBox
    Friend WithEvents GBProveedor As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDesProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnProveedor As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllProveedor As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdProveedor As CLPTextBox.TextBoxEx
    Friend WithEvents GBCliente As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDesCliente As CLPTextBox.TextBoxEx
    Friend WithEvents RBUnCliente As System.Windows.Forms.RadioButton
    Friend WithEvents RBAllClientes As System.Windows.Forms.RadioButton
    Friend WithEvents TxtIdCliente As CLPTextBox.TextBoxEx


End Class
