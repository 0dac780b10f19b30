<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCobrar
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCobrar))
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCobrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.TxtCliente = New CLPTextBox.TextBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.TxtImpTotalFactura = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.DTPFechaReal = New System.Windows.Forms.DateTimePicker
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.TxtImporteNuevo = New CLPTextBox.TextBoxEx
        Me.TxtImporteACobrar = New CLPTextBox.TextBoxEx
        Me.TxtImporteCobro = New CLPTextBox.TextBoxEx
        Me.TxtNFactura = New CLPTextBox.TextBoxEx
        Me.DTPFechaNuevoVencimiento = New System.Windows.Forms.DateTimePicker
        Me.DTPFechaFactura = New System.Windows.Forms.DateTimePicker
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.cmbFormaPago = New CLPComboBox.ComboBoxEx
        Me.CmbEstado = New CLPComboBox.ComboBoxEx
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCobrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCancelar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCobrar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(417, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateDisabled.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedRectangleVerticalLinearX0
        Me.KryptonPanelToolBarFicha.StateNormal.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.KryptonPanelToolBarFicha.TabIndex = 4324286
        '
        'TBtnCancelar
        '
        Me.TBtnCancelar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCancelar.Location = New System.Drawing.Point(77, 1)
        Me.TBtnCancelar.Name = "TBtnCancelar"
        Me.TBtnCancelar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCancelar.Size = New System.Drawing.Size(72, 23)
        Me.TBtnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Back.Image = CType(resources.GetObject("KryptonButton1.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnCancelar.StateCommon.Border.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TBtnCancelar.StateCommon.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBtnCancelar.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCancelar.StateCommon.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Inherit
        Me.TBtnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.TBtnCancelar.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.TBtnCancelar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.TBtnCancelar.TabIndex = 1
        Me.TBtnCancelar.Values.Text = "Cancelar"
        '
        'TBtnCobrar
        '
        Me.TBtnCobrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCobrar.Location = New System.Drawing.Point(9, 1)
        Me.TBtnCobrar.Name = "TBtnCobrar"
        Me.TBtnCobrar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCobrar.Size = New System.Drawing.Size(60, 23)
        Me.TBtnCobrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCobrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCobrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCobrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCobrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCobrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.TBtnCobrar.StateCommon.Border.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCobrar.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCobrar.StateCommon.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCobrar.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TBtnCobrar.StateCommon.Border.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.TBtnCobrar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCobrar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCobrar.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCobrar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBtnCobrar.StateCommon.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.TBtnCobrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCobrar.StateCommon.Content.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.Inherit
        Me.TBtnCobrar.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.TBtnCobrar.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.TBtnCobrar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Inherit
        Me.TBtnCobrar.TabIndex = 0
        Me.TBtnCobrar.Values.Text = "Cobrar"
        '
        'PanelControl
        '
        Me.PanelControl.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl.Appearance.Options.UseBackColor = True
        Me.PanelControl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl.Controls.Add(Me.CmbEstado)
        Me.PanelControl.Controls.Add(Me.cmbFormaPago)
        Me.PanelControl.Controls.Add(Me.LabelEx15)
        Me.PanelControl.Controls.Add(Me.TxtCliente)
        Me.PanelControl.Controls.Add(Me.LabelEx14)
        Me.PanelControl.Controls.Add(Me.TxtImpTotalFactura)
        Me.PanelControl.Controls.Add(Me.LabelEx13)
        Me.PanelControl.Controls.Add(Me.LabelEx12)
        Me.PanelControl.Controls.Add(Me.LabelEx11)
        Me.PanelControl.Controls.Add(Me.LabelEx10)
        Me.PanelControl.Controls.Add(Me.DTPFechaReal)
        Me.PanelControl.Controls.Add(Me.LabelEx9)
        Me.PanelControl.Controls.Add(Me.LabelEx8)
        Me.PanelControl.Controls.Add(Me.LabelEx7)
        Me.PanelControl.Controls.Add(Me.LabelEx6)
        Me.PanelControl.Controls.Add(Me.LabelEx5)
        Me.PanelControl.Controls.Add(Me.LabelEx4)
        Me.PanelControl.Controls.Add(Me.LabelEx3)
        Me.PanelControl.Controls.Add(Me.TxtImporteNuevo)
        Me.PanelControl.Controls.Add(Me.TxtImporteACobrar)
        Me.PanelControl.Controls.Add(Me.TxtImporteCobro)
        Me.PanelControl.Controls.Add(Me.TxtNFactura)
        Me.PanelControl.Controls.Add(Me.DTPFechaNuevoVencimiento)
        Me.PanelControl.Controls.Add(Me.DTPFechaFactura)
        Me.PanelControl.Controls.Add(Me.LabelEx1)
        Me.PanelControl.Controls.Add(Me.LabelEx2)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(417, 320)
        Me.PanelControl.TabIndex = 4324285
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(55, 97)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx15.TabIndex = 29
        Me.LabelEx15.Text = "Cliente"
        '
        'TxtCliente
        '
        Me.TxtCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCliente.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCliente.CbBuscarEntidad = Nothing
        Me.TxtCliente.CbBuscarPosicion = CLPTextBox.posicionX.Inicio
        Me.TxtCliente.CbDecimals = CType(2, Byte)
        Me.TxtCliente.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCliente.CbEsRequerido = False
        Me.TxtCliente.CbFormat = CLPTextBox.tbFormats.Tipo_Texto
        Me.TxtCliente.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.TxtCliente.CbUserValues = Nothing
        Me.TxtCliente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCliente.ForeColor = System.Drawing.Color.Red
        Me.TxtCliente.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCliente.Location = New System.Drawing.Point(52, 113)
        Me.TxtCliente.Name = "TxtCliente"
        Me.TxtCliente.ReadOnly = True
        Me.TxtCliente.Size = New System.Drawing.Size(315, 20)
        Me.TxtCliente.TabIndex = 28
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(284, 58)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx14.TabIndex = 27
        Me.LabelEx14.Text = "Imp. Factura"
        '
        'TxtImpTotalFactura
        '
        Me.TxtImpTotalFactura.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImpTotalFactura.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImpTotalFactura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtImpTotalFactura.CbBuscarEntidad = Nothing
        Me.TxtImpTotalFactura.CbBuscarPosicion = CLPTextBox.posicionX.Inicio
        Me.TxtImpTotalFactura.CbDecimals = CType(2, Byte)
        Me.TxtImpTotalFactura.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtImpTotalFactura.CbEsRequerido = False
        Me.TxtImpTotalFactura.CbFormat = CLPTextBox.tbFormats.Double
        Me.TxtImpTotalFactura.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.TxtImpTotalFactura.CbUserValues = Nothing
        Me.TxtImpTotalFactura.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtImpTotalFactura.ForeColor = System.Drawing.Color.Red
        Me.TxtImpTotalFactura.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtImpTotalFactura.Location = New System.Drawing.Point(281, 74)
        Me.TxtImpTotalFactura.Name = "TxtImpTotalFactura"
        Me.TxtImpTotalFactura.ReadOnly = True
        Me.TxtImpTotalFactura.Size = New System.Drawing.Size(86, 20)
        Me.TxtImpTotalFactura.TabIndex = 26
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(147, 260)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx13.TabIndex = 25
        Me.LabelEx13.Text = "Estado"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(147, 161)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx12.TabIndex = 24
        Me.LabelEx12.Text = "Importe"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(147, 223)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx11.TabIndex = 23
        Me.LabelEx11.Text = "Forma Pago"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(239, 161)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx10.TabIndex = 22
        Me.LabelEx10.Text = "Fecha Real"
        '
        'DTPFechaReal
        '
        Me.DTPFechaReal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPFechaReal.Location = New System.Drawing.Point(236, 176)
        Me.DTPFechaReal.Name = "DTPFechaReal"
        Me.DTPFechaReal.Size = New System.Drawing.Size(86, 20)
        Me.DTPFechaReal.TabIndex = 21
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(55, 261)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx9.TabIndex = 20
        Me.LabelEx9.Text = "Fecha V."
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(55, 223)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx8.TabIndex = 19
        Me.LabelEx8.Text = "Importe"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(31, 205)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx7.TabIndex = 18
        Me.LabelEx7.Text = "Cobro nuevo:"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(31, 141)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx6.TabIndex = 17
        Me.LabelEx6.Text = "Importe a cobrar:"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(55, 160)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx5.TabIndex = 16
        Me.LabelEx5.Text = "Imp. Cobro"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(192, 58)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx4.TabIndex = 15
        Me.LabelEx4.Text = "Fecha"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(55, 58)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx3.TabIndex = 14
        Me.LabelEx3.Text = "Nº Factura"
        '
        'TxtImporteNuevo
        '
        Me.TxtImporteNuevo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImporteNuevo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImporteNuevo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtImporteNuevo.CbBuscarEntidad = Nothing
        Me.TxtImporteNuevo.CbBuscarPosicion = CLPTextBox.posicionX.Inicio
        Me.TxtImporteNuevo.CbDecimals = CType(2, Byte)
        Me.TxtImporteNuevo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtImporteNuevo.CbEsRequerido = False
        Me.TxtImporteNuevo.CbFormat = CLPTextBox.tbFormats.Double
        Me.TxtImporteNuevo.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.TxtImporteNuevo.CbUserValues = Nothing
        Me.TxtImporteNuevo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtImporteNuevo.ForeColor = System.Drawing.Color.Red
        Me.TxtImporteNuevo.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtImporteNuevo.Location = New System.Drawing.Point(52, 238)
        Me.TxtImporteNuevo.Name = "TxtImporteNuevo"
        Me.TxtImporteNuevo.ReadOnly = True
        Me.TxtImporteNuevo.Size = New System.Drawing.Size(86, 20)
        Me.TxtImporteNuevo.TabIndex = 13
        Me.TxtImporteNuevo.Text = "0"
        Me.TxtImporteNuevo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtImporteACobrar
        '
        Me.TxtImporteACobrar.BackColor = System.Drawing.Color.White
        Me.TxtImporteACobrar.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImporteACobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtImporteACobrar.CbBuscarEntidad = Nothing
        Me.TxtImporteACobrar.CbBuscarPosicion = CLPTextBox.posicionX.Inicio
        Me.TxtImporteACobrar.CbDecimals = CType(2, Byte)
        Me.TxtImporteACobrar.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtImporteACobrar.CbEsRequerido = False
        Me.TxtImporteACobrar.CbFormat = CLPTextBox.tbFormats.Double
        Me.TxtImporteACobrar.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.TxtImporteACobrar.CbUserValues = Nothing
        Me.TxtImporteACobrar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtImporteACobrar.ForeColor = System.Drawing.Color.Black
        Me.TxtImporteACobrar.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtImporteACobrar.Location = New System.Drawing.Point(144, 176)
        Me.TxtImporteACobrar.Name = "TxtImporteACobrar"
        Me.TxtImporteACobrar.Size = New System.Drawing.Size(86, 20)
        Me.TxtImporteACobrar.TabIndex = 12
        Me.TxtImporteACobrar.Text = "0"
        Me.TxtImporteACobrar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtImporteCobro
        '
        Me.TxtImporteCobro.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImporteCobro.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtImporteCobro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtImporteCobro.CbBuscarEntidad = Nothing
        Me.TxtImporteCobro.CbBuscarPosicion = CLPTextBox.posicionX.Inicio
        Me.TxtImporteCobro.CbDecimals = CType(2, Byte)
        Me.TxtImporteCobro.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtImporteCobro.CbEsRequerido = False
        Me.TxtImporteCobro.CbFormat = CLPTextBox.tbFormats.Double
        Me.TxtImporteCobro.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.TxtImporteCobro.CbUserValues = Nothing
        Me.TxtImporteCobro.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtImporteCobro.ForeColor = System.Drawing.Color.Red
        Me.TxtImporteCobro.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtImporteCobro.Location = New System.Drawing.Point(52, 176)
        Me.TxtImporteCobro.Name = "TxtImporteCobro"
        Me.TxtImporteCobro.ReadOnly = True
        Me.TxtImporteCobro.Size = New System.Drawing.Size(86, 20)
        Me.TxtImporteCobro.TabIndex = 11
        '
        'TxtNFactura
        '
        Me.TxtNFactura.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtNFactura.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtNFactura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtNFactura.CbBuscarEntidad = Nothing
        Me.TxtNFactura.CbBuscarPosicion = CLPTextBox.posicionX.Inicio
        Me.TxtNFactura.CbDecimals = CType(2, Byte)
        Me.TxtNFactura.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtNFactura.CbEsRequerido = False
        Me.TxtNFactura.CbFormat = CLPTextBox.tbFormats.Tipo_Texto
        Me.TxtNFactura.CbTipoTexto = CLPTextBox.TipTexto.CadenaTexto
        Me.TxtNFactura.CbUserValues = Nothing
        Me.TxtNFactura.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNFactura.ForeColor = System.Drawing.Color.Red
        Me.TxtNFactura.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtNFactura.Location = New System.Drawing.Point(52, 74)
        Me.TxtNFactura.Name = "TxtNFactura"
        Me.TxtNFactura.ReadOnly = True
        Me.TxtNFactura.Size = New System.Drawing.Size(131, 20)
        Me.TxtNFactura.TabIndex = 10
        '
        'DTPFechaNuevoVencimiento
        '
        Me.DTPFechaNuevoVencimiento.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPFechaNuevoVencimiento.Location = New System.Drawing.Point(52, 276)
        Me.DTPFechaNuevoVencimiento.Name = "DTPFechaNuevoVencimiento"
        Me.DTPFechaNuevoVencimiento.Size = New System.Drawing.Size(86, 20)
        Me.DTPFechaNuevoVencimiento.TabIndex = 8
        '
        'DTPFechaFactura
        '
        Me.DTPFechaFactura.Enabled = False
        Me.DTPFechaFactura.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPFechaFactura.Location = New System.Drawing.Point(189, 74)
        Me.DTPFechaFactura.Name = "DTPFechaFactura"
        Me.DTPFechaFactura.Size = New System.Drawing.Size(86, 20)
        Me.DTPFechaFactura.TabIndex = 2
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(31, 39)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "Información del cobro:"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Lavender
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(10, 368)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(309, 13)
        Me.LabelEx2.TabIndex = 1
        Me.LabelEx2.Text = "Revise los errores mencionados e intentelo de nuevo."
        '
        'cmbFormaPago
        '
        Me.cmbFormaPago.BackColor = System.Drawing.Color.White
        Me.cmbFormaPago.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbFormaPago.CbBuscarEntidad = Nothing
        Me.cmbFormaPago.CbBuscarPosicion = CLPComboBox.ComboBoxEx.posicionX.Inicio
        Me.cmbFormaPago.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbFormaPago.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFormaPago.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbFormaPago.ForeColor = System.Drawing.Color.Black
        Me.cmbFormaPago.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbFormaPago.FormattingEnabled = True
        Me.cmbFormaPago.Location = New System.Drawing.Point(144, 237)
        Me.cmbFormaPago.Name = "cmbFormaPago"
        Me.cmbFormaPago.Size = New System.Drawing.Size(223, 21)
        Me.cmbFormaPago.TabIndex = 30
        '
        'CmbEstado
        '
        Me.CmbEstado.BackColor = System.Drawing.Color.White
        Me.CmbEstado.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CmbEstado.CbBuscarEntidad = Nothing
        Me.CmbEstado.CbBuscarPosicion = CLPComboBox.ComboBoxEx.posicionX.Inicio
        Me.CmbEstado.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.CmbEstado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbEstado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CmbEstado.ForeColor = System.Drawing.Color.Black
        Me.CmbEstado.ForeColorDisabled = System.Drawing.Color.Red
        Me.CmbEstado.FormattingEnabled = True
        Me.CmbEstado.Location = New System.Drawing.Point(144, 275)
        Me.CmbEstado.Name = "CmbEstado"
        Me.CmbEstado.Size = New System.Drawing.Size(223, 21)
        Me.CmbEstado.TabIndex = 31
        '
        'FrmCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.PanelControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCobrar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ".:: Cobrar ::."
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCobrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCobrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents DTPFechaFactura As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTPFechaNuevoVencimiento As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents TxtImporteNuevo As CLPTextBox.TextBoxEx
    Friend WithEvents TxtImporteACobrar As CLPTextBox.TextBoxEx
    Friend WithEvents TxtImporteCobro As CLPTextBox.TextBoxEx
    Friend WithEvents TxtNFactura As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents DTPFechaReal As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Protected WithEvents TBtnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents TxtCliente As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents TxtImpTotalFactura As CLPTextBox.TextBoxEx
    Friend WithEvents CmbEstado As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbFormaPago As CLPComboBox.ComboBoxEx
End Class
