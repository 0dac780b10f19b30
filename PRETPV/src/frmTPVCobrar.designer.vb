Partial Class frmTPVCobrar
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTPVCobrar))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GBCliente = New System.Windows.Forms.GroupBox
        Me.BtnContinuar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txt_dni = New CLPTextBox.TextBoxEx
        Me.txt_nomape = New CLPTextBox.TextBoxEx
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtTarjeta = New CLPTextBox.TextBoxEx
        Me.txtCheque = New CLPTextBox.TextBoxEx
        Me.txtEfectivo = New CLPTextBox.TextBoxEx
        Me.txt_desVendedor = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txt_idVendedor = New CLPTextBox.TextBoxEx
        Me.lblVale = New System.Windows.Forms.Label
        Me.txtNumVale = New CLPTextBox.TextBoxEx
        Me.BtnBuscarVale = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtDevolucion = New CLPTextBox.TextBoxEx
        Me.txtVale = New CLPTextBox.TextBoxEx
        Me.txtCredito = New CLPTextBox.TextBoxEx
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkRegalo = New CLPCheckBox.CheckBoxEx
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnFacturar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCambio = New CLPTextBox.TextBoxEx
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTotal = New CLPTextBox.TextBoxEx
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.GBCliente.SuspendLayout()
        CType(Me.BtnContinuar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarVale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFacturar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(415, 350)
        Me.SplitContainer1.SplitterDistance = 261
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.PanelControl3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.PanelControl2)
        Me.SplitContainer2.Size = New System.Drawing.Size(415, 261)
        Me.SplitContainer2.SplitterDistance = 289
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl3.Controls.Add(Me.GBCliente)
        Me.PanelControl3.Controls.Add(Me.txtTarjeta)
        Me.PanelControl3.Controls.Add(Me.txtCheque)
        Me.PanelControl3.Controls.Add(Me.txtEfectivo)
        Me.PanelControl3.Controls.Add(Me.txt_desVendedor)
        Me.PanelControl3.Controls.Add(Me.LabelEx1)
        Me.PanelControl3.Controls.Add(Me.txt_idVendedor)
        Me.PanelControl3.Controls.Add(Me.lblVale)
        Me.PanelControl3.Controls.Add(Me.txtNumVale)
        Me.PanelControl3.Controls.Add(Me.BtnBuscarVale)
        Me.PanelControl3.Controls.Add(Me.txtDevolucion)
        Me.PanelControl3.Controls.Add(Me.txtVale)
        Me.PanelControl3.Controls.Add(Me.txtCredito)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.ShapeContainer1)
        Me.PanelControl3.Controls.Add(Me.PictureBox6)
        Me.PanelControl3.Controls.Add(Me.PictureBox5)
        Me.PanelControl3.Controls.Add(Me.PictureBox4)
        Me.PanelControl3.Controls.Add(Me.PictureBox3)
        Me.PanelControl3.Controls.Add(Me.PictureBox2)
        Me.PanelControl3.Controls.Add(Me.PictureBox1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(289, 261)
        Me.PanelControl3.TabIndex = 18
        '
        'GBCliente
        '
        Me.GBCliente.Controls.Add(Me.BtnContinuar)
        Me.GBCliente.Controls.Add(Me.LabelEx3)
        Me.GBCliente.Controls.Add(Me.LabelEx2)
        Me.GBCliente.Controls.Add(Me.txt_dni)
        Me.GBCliente.Controls.Add(Me.txt_nomape)
        Me.GBCliente.Location = New System.Drawing.Point(3, 44)
        Me.GBCliente.Name = "GBCliente"
        Me.GBCliente.Size = New System.Drawing.Size(286, 217)
        Me.GBCliente.TabIndex = 9
        Me.GBCliente.TabStop = False
        Me.GBCliente.Text = "Datos del cliente"
        Me.GBCliente.Visible = False
        '
        'BtnContinuar
        '
        Me.BtnContinuar.Location = New System.Drawing.Point(105, 166)
        Me.BtnContinuar.Name = "BtnContinuar"
        Me.BtnContinuar.Size = New System.Drawing.Size(98, 40)
        Me.BtnContinuar.TabIndex = 7
        Me.BtnContinuar.Values.Text = "Continuar"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(8, 60)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx3.TabIndex = 3
        Me.LabelEx3.Text = "DNI"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(8, 21)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(114, 13)
        Me.LabelEx2.TabIndex = 2
        Me.LabelEx2.Text = "Nombre y apellidos"
        '
        'txt_dni
        '
        Me.txt_dni.BackColor = System.Drawing.Color.White
        Me.txt_dni.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_dni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_dni.CbBuscarEntidad = Nothing
        Me.txt_dni.CbBuscarPosicion = 0
        Me.txt_dni.CbDecimals = CType(2, Byte)
        Me.txt_dni.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_dni.CbEsRequerido = False
        Me.txt_dni.CbFormat = CLPTextBox.tbFormats.NoFormato
        Me.txt_dni.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumericoMayusculas
        Me.txt_dni.CbUserValues = Nothing
        Me.txt_dni.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_dni.ForeColor = System.Drawing.Color.Black
        Me.txt_dni.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_dni.Location = New System.Drawing.Point(7, 75)
        Me.txt_dni.Name = "txt_dni"
        Me.txt_dni.Size = New System.Drawing.Size(100, 20)
        Me.txt_dni.TabIndex = 1
        '
        'txt_nomape
        '
        Me.txt_nomape.BackColor = System.Drawing.Color.White
        Me.txt_nomape.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_nomape.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_nomape.CbBuscarEntidad = Nothing
        Me.txt_nomape.CbBuscarPosicion = 0
        Me.txt_nomape.CbDecimals = CType(2, Byte)
        Me.txt_nomape.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_nomape.CbEsRequerido = False
        Me.txt_nomape.CbFormat = CLPTextBox.tbFormats.NoFormato
        Me.txt_nomape.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumericoMayusculas
        Me.txt_nomape.CbUserValues = Nothing
        Me.txt_nomape.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_nomape.ForeColor = System.Drawing.Color.Black
        Me.txt_nomape.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_nomape.Location = New System.Drawing.Point(7, 37)
        Me.txt_nomape.Name = "txt_nomape"
        Me.txt_nomape.Size = New System.Drawing.Size(265, 20)
        Me.txt_nomape.TabIndex = 0
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(139, 198)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 27)
        Me.PictureBox6.TabIndex = 4324270
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(139, 168)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 27)
        Me.PictureBox5.TabIndex = 4324269
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(137, 134)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(28, 31)
        Me.PictureBox4.TabIndex = 4324268
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(139, 107)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(137, 74)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 31)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(140, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 27)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'txtTarjeta
        '
        Me.txtTarjeta.BackColor = System.Drawing.Color.White
        Me.txtTarjeta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTarjeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTarjeta.CbBuscarEntidad = Nothing
        Me.txtTarjeta.CbBuscarPosicion = 0
        Me.txtTarjeta.CbDecimals = CType(2, Byte)
        Me.txtTarjeta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTarjeta.CbEsRequerido = False
        Me.txtTarjeta.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtTarjeta.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtTarjeta.CbUserValues = Nothing
        Me.txtTarjeta.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.txtTarjeta.ForeColor = System.Drawing.Color.Black
        Me.txtTarjeta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTarjeta.Location = New System.Drawing.Point(166, 134)
        Me.txtTarjeta.MaxLength = 50
        Me.txtTarjeta.Multiline = True
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.Size = New System.Drawing.Size(123, 31)
        Me.txtTarjeta.TabIndex = 2
        Me.txtTarjeta.Tag = "3"
        Me.txtTarjeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCheque
        '
        Me.txtCheque.BackColor = System.Drawing.Color.White
        Me.txtCheque.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCheque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCheque.CbBuscarEntidad = Nothing
        Me.txtCheque.CbBuscarPosicion = 0
        Me.txtCheque.CbDecimals = CType(2, Byte)
        Me.txtCheque.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCheque.CbEsRequerido = False
        Me.txtCheque.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtCheque.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtCheque.CbUserValues = Nothing
        Me.txtCheque.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.txtCheque.ForeColor = System.Drawing.Color.Black
        Me.txtCheque.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCheque.Location = New System.Drawing.Point(166, 74)
        Me.txtCheque.MaxLength = 50
        Me.txtCheque.Multiline = True
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.Size = New System.Drawing.Size(123, 31)
        Me.txtCheque.TabIndex = 10
        Me.txtCheque.Tag = "1"
        Me.txtCheque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEfectivo
        '
        Me.txtEfectivo.BackColor = System.Drawing.Color.White
        Me.txtEfectivo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEfectivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEfectivo.CbBuscarEntidad = Nothing
        Me.txtEfectivo.CbBuscarPosicion = 0
        Me.txtEfectivo.CbDecimals = CType(2, Byte)
        Me.txtEfectivo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtEfectivo.CbEsRequerido = False
        Me.txtEfectivo.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtEfectivo.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtEfectivo.CbUserValues = Nothing
        Me.txtEfectivo.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.txtEfectivo.ForeColor = System.Drawing.Color.Black
        Me.txtEfectivo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEfectivo.Location = New System.Drawing.Point(166, 104)
        Me.txtEfectivo.MaxLength = 50
        Me.txtEfectivo.Multiline = True
        Me.txtEfectivo.Name = "txtEfectivo"
        Me.txtEfectivo.Size = New System.Drawing.Size(123, 32)
        Me.txtEfectivo.TabIndex = 1
        Me.txtEfectivo.Tag = "2"
        Me.txtEfectivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_desVendedor
        '
        Me.txt_desVendedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_desVendedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_desVendedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_desVendedor.CbBuscarEntidad = Nothing
        Me.txt_desVendedor.CbBuscarPosicion = 0
        Me.txt_desVendedor.CbDecimals = CType(2, Byte)
        Me.txt_desVendedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_desVendedor.CbEsRequerido = False
        Me.txt_desVendedor.CbFormat = CLPTextBox.tbFormats.NoFormato
        Me.txt_desVendedor.CbTipoTexto = CLPTextBox.TipTexto.SoloTexto
        Me.txt_desVendedor.CbUserValues = Nothing
        Me.txt_desVendedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_desVendedor.ForeColor = System.Drawing.Color.Red
        Me.txt_desVendedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_desVendedor.Location = New System.Drawing.Point(8, 18)
        Me.txt_desVendedor.Name = "txt_desVendedor"
        Me.txt_desVendedor.ReadOnly = True
        Me.txt_desVendedor.Size = New System.Drawing.Size(282, 20)
        Me.txt_desVendedor.TabIndex = 4324265
        Me.txt_desVendedor.Tag = "-1"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(11, 3)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx1.TabIndex = 4324267
        Me.LabelEx1.Text = "Vendedor"
        '
        'txt_idVendedor
        '
        Me.txt_idVendedor.BackColor = System.Drawing.Color.White
        Me.txt_idVendedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_idVendedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_idVendedor.CbBuscarEntidad = Nothing
        Me.txt_idVendedor.CbBuscarPosicion = 0
        Me.txt_idVendedor.CbDecimals = CType(2, Byte)
        Me.txt_idVendedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_idVendedor.CbEsRequerido = False
        Me.txt_idVendedor.CbFormat = CLPTextBox.tbFormats.NoFormato
        Me.txt_idVendedor.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txt_idVendedor.CbUserValues = Nothing
        Me.txt_idVendedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_idVendedor.ForeColor = System.Drawing.Color.Black
        Me.txt_idVendedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_idVendedor.Location = New System.Drawing.Point(15, 18)
        Me.txt_idVendedor.Name = "txt_idVendedor"
        Me.txt_idVendedor.Size = New System.Drawing.Size(24, 20)
        Me.txt_idVendedor.TabIndex = 4324266
        Me.txt_idVendedor.Tag = "-1"
        '
        'lblVale
        '
        Me.lblVale.AutoSize = True
        Me.lblVale.BackColor = System.Drawing.Color.Transparent
        Me.lblVale.Enabled = False
        Me.lblVale.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVale.Location = New System.Drawing.Point(76, 234)
        Me.lblVale.Name = "lblVale"
        Me.lblVale.Size = New System.Drawing.Size(56, 14)
        Me.lblVale.TabIndex = 4324264
        Me.lblVale.Text = "Nº VALE"
        '
        'txtNumVale
        '
        Me.txtNumVale.BackColor = System.Drawing.Color.White
        Me.txtNumVale.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNumVale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumVale.CbBuscarEntidad = Nothing
        Me.txtNumVale.CbBuscarPosicion = 0
        Me.txtNumVale.CbDecimals = CType(2, Byte)
        Me.txtNumVale.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNumVale.CbEsRequerido = False
        Me.txtNumVale.CbFormat = CLPTextBox.tbFormats.NoFormato
        Me.txtNumVale.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtNumVale.CbUserValues = Nothing
        Me.txtNumVale.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumVale.ForeColor = System.Drawing.Color.Black
        Me.txtNumVale.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNumVale.Location = New System.Drawing.Point(166, 225)
        Me.txtNumVale.Name = "txtNumVale"
        Me.txtNumVale.Size = New System.Drawing.Size(123, 32)
        Me.txtNumVale.TabIndex = 4324263
        Me.txtNumVale.Tag = "-1"
        Me.txtNumVale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnBuscarVale
        '
        Me.BtnBuscarVale.Location = New System.Drawing.Point(134, 231)
        Me.BtnBuscarVale.Name = "BtnBuscarVale"
        Me.BtnBuscarVale.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarVale.StateDisabled.Back.Image = Global.PRETPV.My.Resources.Resources.view15
        Me.BtnBuscarVale.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarVale.StateNormal.Back.Image = Global.PRETPV.My.Resources.Resources.view15
        Me.BtnBuscarVale.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarVale.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarVale.StatePressed.Back.Image = Global.PRETPV.My.Resources.Resources.view15
        Me.BtnBuscarVale.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarVale.StateTracking.Back.Image = Global.PRETPV.My.Resources.Resources.view15
        Me.BtnBuscarVale.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarVale.TabIndex = 5
        Me.BtnBuscarVale.Tag = "CfgContador"
        Me.BtnBuscarVale.Values.Text = ""
        '
        'txtDevolucion
        '
        Me.txtDevolucion.BackColor = System.Drawing.Color.White
        Me.txtDevolucion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtDevolucion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDevolucion.CbBuscarEntidad = Nothing
        Me.txtDevolucion.CbBuscarPosicion = 0
        Me.txtDevolucion.CbDecimals = CType(2, Byte)
        Me.txtDevolucion.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtDevolucion.CbEsRequerido = False
        Me.txtDevolucion.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtDevolucion.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtDevolucion.CbUserValues = Nothing
        Me.txtDevolucion.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDevolucion.ForeColor = System.Drawing.Color.Black
        Me.txtDevolucion.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtDevolucion.Location = New System.Drawing.Point(166, 194)
        Me.txtDevolucion.Name = "txtDevolucion"
        Me.txtDevolucion.Size = New System.Drawing.Size(123, 32)
        Me.txtDevolucion.TabIndex = 4
        Me.txtDevolucion.Tag = "5"
        Me.txtDevolucion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVale
        '
        Me.txtVale.BackColor = System.Drawing.Color.White
        Me.txtVale.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtVale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVale.CbBuscarEntidad = Nothing
        Me.txtVale.CbBuscarPosicion = 0
        Me.txtVale.CbDecimals = CType(2, Byte)
        Me.txtVale.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtVale.CbEsRequerido = False
        Me.txtVale.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtVale.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtVale.CbUserValues = Nothing
        Me.txtVale.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVale.ForeColor = System.Drawing.Color.Black
        Me.txtVale.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtVale.Location = New System.Drawing.Point(166, 163)
        Me.txtVale.Name = "txtVale"
        Me.txtVale.Size = New System.Drawing.Size(123, 32)
        Me.txtVale.TabIndex = 3
        Me.txtVale.Tag = "4"
        Me.txtVale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCredito
        '
        Me.txtCredito.BackColor = System.Drawing.Color.White
        Me.txtCredito.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCredito.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCredito.CbBuscarEntidad = Nothing
        Me.txtCredito.CbBuscarPosicion = 0
        Me.txtCredito.CbDecimals = CType(2, Byte)
        Me.txtCredito.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCredito.CbEsRequerido = False
        Me.txtCredito.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtCredito.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtCredito.CbUserValues = Nothing
        Me.txtCredito.Enabled = False
        Me.txtCredito.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCredito.ForeColor = System.Drawing.Color.Black
        Me.txtCredito.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCredito.Location = New System.Drawing.Point(166, 44)
        Me.txtCredito.Name = "txtCredito"
        Me.txtCredito.Size = New System.Drawing.Size(123, 32)
        Me.txtCredito.TabIndex = 2
        Me.txtCredito.Tag = "0"
        Me.txtCredito.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 14)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "VALE DEVOLUCIÓN"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CREDITO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "CHEQUE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "EFECTIVO"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "TARJETA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 14)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "VALE"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(283, 255)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Enabled = False
        Me.RectangleShape6.Location = New System.Drawing.Point(7, 191)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(156, 31)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Enabled = False
        Me.RectangleShape5.Location = New System.Drawing.Point(7, 161)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(156, 30)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Enabled = False
        Me.RectangleShape4.Location = New System.Drawing.Point(7, 131)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(156, 30)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.Location = New System.Drawing.Point(7, 101)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(156, 30)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(7, 71)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(156, 30)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(7, 41)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(156, 30)
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl2.Controls.Add(Me.ChkRegalo)
        Me.PanelControl2.Controls.Add(Me.btnCancelar)
        Me.PanelControl2.Controls.Add(Me.btnFacturar)
        Me.PanelControl2.Controls.Add(Me.btnAceptar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(125, 261)
        Me.PanelControl2.TabIndex = 17
        '
        'ChkRegalo
        '
        Me.ChkRegalo.BackColor = System.Drawing.Color.Transparent
        Me.ChkRegalo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkRegalo.Location = New System.Drawing.Point(15, 78)
        Me.ChkRegalo.Name = "ChkRegalo"
        Me.ChkRegalo.Size = New System.Drawing.Size(99, 23)
        Me.ChkRegalo.TabIndex = 9
        Me.ChkRegalo.Text = "Ticket Regalo"
        Me.ChkRegalo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(15, 151)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(98, 40)
        Me.btnCancelar.TabIndex = 7
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnFacturar
        '
        Me.btnFacturar.Location = New System.Drawing.Point(15, 21)
        Me.btnFacturar.Name = "btnFacturar"
        Me.btnFacturar.Size = New System.Drawing.Size(98, 40)
        Me.btnFacturar.TabIndex = 8
        Me.btnFacturar.Values.Text = "Factuar y Cobrar"
        Me.btnFacturar.Visible = False
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(15, 105)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(98, 40)
        Me.btnAceptar.TabIndex = 6
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl1.Controls.Add(Me.Label8)
        Me.PanelControl1.Controls.Add(Me.txtCambio)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.txtTotal)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(415, 88)
        Me.PanelControl1.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(88, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 14)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "CAMBIO"
        '
        'txtCambio
        '
        Me.txtCambio.BackColor = System.Drawing.Color.White
        Me.txtCambio.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCambio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCambio.CbBuscarEntidad = Nothing
        Me.txtCambio.CbBuscarPosicion = 0
        Me.txtCambio.CbDecimals = CType(2, Byte)
        Me.txtCambio.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCambio.CbEsRequerido = False
        Me.txtCambio.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtCambio.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtCambio.CbUserValues = Nothing
        Me.txtCambio.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCambio.ForeColor = System.Drawing.Color.Black
        Me.txtCambio.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCambio.Location = New System.Drawing.Point(160, 45)
        Me.txtCambio.Name = "txtCambio"
        Me.txtCambio.Size = New System.Drawing.Size(158, 32)
        Me.txtCambio.TabIndex = 4
        Me.txtCambio.Text = "0,0"
        Me.txtCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(99, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 14)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "TOTAL"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.White
        Me.txtTotal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.CbBuscarEntidad = Nothing
        Me.txtTotal.CbBuscarPosicion = 0
        Me.txtTotal.CbDecimals = CType(2, Byte)
        Me.txtTotal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotal.CbEsRequerido = False
        Me.txtTotal.CbFormat = CLPTextBox.tbFormats.ImporteEuro
        Me.txtTotal.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtTotal.CbUserValues = Nothing
        Me.txtTotal.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.ForeColor = System.Drawing.Color.Black
        Me.txtTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(160, 7)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(158, 32)
        Me.txtTotal.TabIndex = 4
        Me.txtTotal.Text = "0,0"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmTPVCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(415, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTPVCobrar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cobrar / Emitir Vale"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.GBCliente.ResumeLayout(False)
        Me.GBCliente.PerformLayout()
        CType(Me.BtnContinuar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarVale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFacturar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
