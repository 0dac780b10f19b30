<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComercialComision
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComercialComision))
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.txtImporteLinea = New CLPTextBox.TextBoxEx
        Me.txtidPerComisionFaVenta = New CLPTextBox.TextBoxEx
        Me.txtidFaVentaLinea = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txtdesPersonal = New CLPTextBox.TextBoxEx
        Me.TxtidPersonal = New CLPTextBox.TextBoxEx
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.txtComisionPor = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.txtComisionEur = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl.Controls.Add(Me.LabelEx7)
        Me.PanelControl.Controls.Add(Me.LabelEx6)
        Me.PanelControl.Controls.Add(Me.txtImporteLinea)
        Me.PanelControl.Controls.Add(Me.txtidPerComisionFaVenta)
        Me.PanelControl.Controls.Add(Me.txtidFaVentaLinea)
        Me.PanelControl.Controls.Add(Me.LabelEx4)
        Me.PanelControl.Controls.Add(Me.LabelEx2)
        Me.PanelControl.Controls.Add(Me.txtdesPersonal)
        Me.PanelControl.Controls.Add(Me.TxtidPersonal)
        Me.PanelControl.Controls.Add(Me.BtnBuscarPersonal)
        Me.PanelControl.Controls.Add(Me.LabelEx5)
        Me.PanelControl.Controls.Add(Me.txtComisionPor)
        Me.PanelControl.Controls.Add(Me.LabelEx3)
        Me.PanelControl.Controls.Add(Me.txtComisionEur)
        Me.PanelControl.Controls.Add(Me.LabelEx1)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(377, 113)
        Me.PanelControl.TabIndex = 4324292
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(141, 73)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx7.TabIndex = 4324273
        Me.LabelEx7.Text = "€"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(48, 53)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx6.TabIndex = 4324272
        Me.LabelEx6.Text = "Importe Linea"
        '
        'txtImporteLinea
        '
        Me.txtImporteLinea.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtImporteLinea.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtImporteLinea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtImporteLinea.CbBuscarEntidad = Nothing
        Me.txtImporteLinea.CbBuscarPosicion = 0
        Me.txtImporteLinea.CbDecimals = CType(2, Byte)
        Me.txtImporteLinea.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtImporteLinea.CbEsRequerido = False
        Me.txtImporteLinea.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtImporteLinea.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtImporteLinea.CbUserValues = Nothing
        Me.txtImporteLinea.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtImporteLinea.ForeColor = System.Drawing.Color.Red
        Me.txtImporteLinea.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtImporteLinea.Location = New System.Drawing.Point(44, 69)
        Me.txtImporteLinea.Name = "txtImporteLinea"
        Me.txtImporteLinea.ReadOnly = True
        Me.txtImporteLinea.Size = New System.Drawing.Size(96, 20)
        Me.txtImporteLinea.TabIndex = 4324271
        '
        'txtidPerComisionFaVenta
        '
        Me.txtidPerComisionFaVenta.BackColor = System.Drawing.Color.White
        Me.txtidPerComisionFaVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidPerComisionFaVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidPerComisionFaVenta.CbBuscarEntidad = Nothing
        Me.txtidPerComisionFaVenta.CbBuscarPosicion = 0
        Me.txtidPerComisionFaVenta.CbDecimals = CType(2, Byte)
        Me.txtidPerComisionFaVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidPerComisionFaVenta.CbEsRequerido = False
        Me.txtidPerComisionFaVenta.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtidPerComisionFaVenta.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtidPerComisionFaVenta.CbUserValues = Nothing
        Me.txtidPerComisionFaVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidPerComisionFaVenta.ForeColor = System.Drawing.Color.Black
        Me.txtidPerComisionFaVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidPerComisionFaVenta.Location = New System.Drawing.Point(45, 69)
        Me.txtidPerComisionFaVenta.Name = "txtidPerComisionFaVenta"
        Me.txtidPerComisionFaVenta.Size = New System.Drawing.Size(20, 20)
        Me.txtidPerComisionFaVenta.TabIndex = 4324270
        '
        'txtidFaVentaLinea
        '
        Me.txtidFaVentaLinea.BackColor = System.Drawing.Color.White
        Me.txtidFaVentaLinea.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidFaVentaLinea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidFaVentaLinea.CbBuscarEntidad = Nothing
        Me.txtidFaVentaLinea.CbBuscarPosicion = 0
        Me.txtidFaVentaLinea.CbDecimals = CType(2, Byte)
        Me.txtidFaVentaLinea.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidFaVentaLinea.CbEsRequerido = False
        Me.txtidFaVentaLinea.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtidFaVentaLinea.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtidFaVentaLinea.CbUserValues = Nothing
        Me.txtidFaVentaLinea.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidFaVentaLinea.ForeColor = System.Drawing.Color.Black
        Me.txtidFaVentaLinea.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidFaVentaLinea.Location = New System.Drawing.Point(67, 69)
        Me.txtidFaVentaLinea.Name = "txtidFaVentaLinea"
        Me.txtidFaVentaLinea.Size = New System.Drawing.Size(20, 20)
        Me.txtidFaVentaLinea.TabIndex = 4324269
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(354, 72)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx4.TabIndex = 4324268
        Me.LabelEx4.Text = "€"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(232, 73)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx2.TabIndex = 4324267
        Me.LabelEx2.Text = "%"
        '
        'txtdesPersonal
        '
        Me.txtdesPersonal.BackColor = System.Drawing.Color.White
        Me.txtdesPersonal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtdesPersonal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdesPersonal.CbBuscarEntidad = Nothing
        Me.txtdesPersonal.CbBuscarPosicion = 0
        Me.txtdesPersonal.CbDecimals = CType(2, Byte)
        Me.txtdesPersonal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtdesPersonal.CbEsRequerido = False
        Me.txtdesPersonal.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtdesPersonal.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtdesPersonal.CbUserValues = Nothing
        Me.txtdesPersonal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtdesPersonal.ForeColor = System.Drawing.Color.Black
        Me.txtdesPersonal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtdesPersonal.Location = New System.Drawing.Point(44, 28)
        Me.txtdesPersonal.Name = "txtdesPersonal"
        Me.txtdesPersonal.Size = New System.Drawing.Size(309, 20)
        Me.txtdesPersonal.TabIndex = 1
        '
        'TxtidPersonal
        '
        Me.TxtidPersonal.BackColor = System.Drawing.Color.White
        Me.TxtidPersonal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtidPersonal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtidPersonal.CbBuscarEntidad = Nothing
        Me.TxtidPersonal.CbBuscarPosicion = 0
        Me.TxtidPersonal.CbDecimals = CType(2, Byte)
        Me.TxtidPersonal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtidPersonal.CbEsRequerido = False
        Me.TxtidPersonal.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtidPersonal.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.TxtidPersonal.CbUserValues = Nothing
        Me.TxtidPersonal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtidPersonal.ForeColor = System.Drawing.Color.Black
        Me.TxtidPersonal.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtidPersonal.Location = New System.Drawing.Point(44, 28)
        Me.TxtidPersonal.Name = "TxtidPersonal"
        Me.TxtidPersonal.Size = New System.Drawing.Size(21, 20)
        Me.TxtidPersonal.TabIndex = 4324266
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(12, 27)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 4324265
        Me.BtnBuscarPersonal.Tag = "tipUnidadesMedida"
        Me.BtnBuscarPersonal.Values.Text = ""
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(169, 54)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx5.TabIndex = 4324258
        Me.LabelEx5.Text = "Comisión"
        '
        'txtComisionPor
        '
        Me.txtComisionPor.BackColor = System.Drawing.Color.White
        Me.txtComisionPor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtComisionPor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComisionPor.CbBuscarEntidad = Nothing
        Me.txtComisionPor.CbBuscarPosicion = 0
        Me.txtComisionPor.CbDecimals = CType(2, Byte)
        Me.txtComisionPor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtComisionPor.CbEsRequerido = False
        Me.txtComisionPor.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtComisionPor.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtComisionPor.CbUserValues = Nothing
        Me.txtComisionPor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtComisionPor.ForeColor = System.Drawing.Color.Black
        Me.txtComisionPor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtComisionPor.Location = New System.Drawing.Point(166, 69)
        Me.txtComisionPor.Name = "txtComisionPor"
        Me.txtComisionPor.Size = New System.Drawing.Size(64, 20)
        Me.txtComisionPor.TabIndex = 4324257
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(261, 54)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx3.TabIndex = 4324256
        Me.LabelEx3.Text = "Comisión"
        '
        'txtComisionEur
        '
        Me.txtComisionEur.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtComisionEur.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtComisionEur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtComisionEur.CbBuscarEntidad = Nothing
        Me.txtComisionEur.CbBuscarPosicion = 0
        Me.txtComisionEur.CbDecimals = CType(2, Byte)
        Me.txtComisionEur.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtComisionEur.CbEsRequerido = False
        Me.txtComisionEur.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtComisionEur.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtComisionEur.CbUserValues = Nothing
        Me.txtComisionEur.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtComisionEur.ForeColor = System.Drawing.Color.Red
        Me.txtComisionEur.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtComisionEur.Location = New System.Drawing.Point(258, 69)
        Me.txtComisionEur.Name = "txtComisionEur"
        Me.txtComisionEur.ReadOnly = True
        Me.txtComisionEur.Size = New System.Drawing.Size(95, 20)
        Me.txtComisionEur.TabIndex = 5
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(47, 13)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "Comercial"
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonCustom1
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(377, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Rounding5
        Me.KryptonPanelToolBarFicha.TabIndex = 4324291
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.TBtnCerrar.Location = New System.Drawing.Point(78, 2)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCerrar.Size = New System.Drawing.Size(58, 21)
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
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Tag = "Cerrar"
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(10, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnAceptar.Size = New System.Drawing.Size(65, 21)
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
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Tag = "Aceptar"
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'frmComercialComision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 138)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmComercialComision"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comisión Comercial"
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtdesPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents TxtidPersonal As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents txtComisionPor As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents txtComisionEur As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtidPerComisionFaVenta As CLPTextBox.TextBoxEx
    Friend WithEvents txtidFaVentaLinea As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents txtImporteLinea As CLPTextBox.TextBoxEx
End Class
