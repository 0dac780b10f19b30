<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnidades
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUnidades))
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtUdVenta = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.TxtCantVenta = New CLPTextBox.TextBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.txtUdA = New CLPTextBox.TextBoxEx
        Me.TxtidUdA = New CLPTextBox.TextBoxEx
        Me.BtnBuscarUnidadesOrigen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnCalcular = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.txtFactor = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.BtnBuscarUnidades = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtCantB = New CLPTextBox.TextBoxEx
        Me.txtUdB = New CLPTextBox.TextBoxEx
        Me.txtidUdB = New CLPTextBox.TextBoxEx
        Me.txtCantA = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BtnBuscarUnidadesOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCalcular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(538, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RadialCenter
        Me.KryptonPanelToolBarFicha.TabIndex = 4324289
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
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterFixed
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterFixed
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
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterFixed
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterFixed
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Tag = "Aceptar"
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'PanelControl
        '
        Me.PanelControl.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl.Appearance.Options.UseBackColor = True
        Me.PanelControl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl.Controls.Add(Me.LabelEx9)
        Me.PanelControl.Controls.Add(Me.LabelEx8)
        Me.PanelControl.Controls.Add(Me.GroupBox1)
        Me.PanelControl.Controls.Add(Me.txtUdA)
        Me.PanelControl.Controls.Add(Me.TxtidUdA)
        Me.PanelControl.Controls.Add(Me.BtnBuscarUnidadesOrigen)
        Me.PanelControl.Controls.Add(Me.BtnCalcular)
        Me.PanelControl.Controls.Add(Me.LabelEx5)
        Me.PanelControl.Controls.Add(Me.txtFactor)
        Me.PanelControl.Controls.Add(Me.LabelEx3)
        Me.PanelControl.Controls.Add(Me.LabelEx4)
        Me.PanelControl.Controls.Add(Me.LabelEx2)
        Me.PanelControl.Controls.Add(Me.BtnBuscarUnidades)
        Me.PanelControl.Controls.Add(Me.txtCantB)
        Me.PanelControl.Controls.Add(Me.txtUdB)
        Me.PanelControl.Controls.Add(Me.txtidUdB)
        Me.PanelControl.Controls.Add(Me.txtCantA)
        Me.PanelControl.Controls.Add(Me.LabelEx1)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(538, 196)
        Me.PanelControl.TabIndex = 4324290
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(132, 116)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(260, 13)
        Me.LabelEx9.TabIndex = 4324269
        Me.LabelEx9.Text = "un factor en Material - Uds. de Medida Factor"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(9, 101)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(518, 13)
        Me.LabelEx8.TabIndex = 4324268
        Me.LabelEx8.Text = "Si al seleccionar las 2 unidades el factor es 0, es porque no hay definido para es" & _
            "te material "
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TxtUdVenta)
        Me.GroupBox1.Controls.Add(Me.LabelEx6)
        Me.GroupBox1.Controls.Add(Me.TxtCantVenta)
        Me.GroupBox1.Controls.Add(Me.LabelEx7)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(2, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 66)
        Me.GroupBox1.TabIndex = 4324267
        Me.GroupBox1.TabStop = False
        '
        'TxtUdVenta
        '
        Me.TxtUdVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtUdVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtUdVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtUdVenta.CbBuscarEntidad = Nothing
        Me.TxtUdVenta.CbBuscarPosicion = 0
        Me.TxtUdVenta.CbDecimals = CType(2, Byte)
        Me.TxtUdVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtUdVenta.CbEsRequerido = False
        Me.TxtUdVenta.CbFormat = CLPTextBox.tbFormats.tbNormal
        Me.TxtUdVenta.CbTipoTexto = CLPTextBox.TipTexto.AjustadoDerecha
        Me.TxtUdVenta.CbUserValues = Nothing
        Me.TxtUdVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtUdVenta.ForeColor = System.Drawing.Color.Red
        Me.TxtUdVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtUdVenta.Location = New System.Drawing.Point(266, 32)
        Me.TxtUdVenta.Name = "TxtUdVenta"
        Me.TxtUdVenta.ReadOnly = True
        Me.TxtUdVenta.Size = New System.Drawing.Size(100, 20)
        Me.TxtUdVenta.TabIndex = 4324262
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(269, 17)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx6.TabIndex = 4324261
        Me.LabelEx6.Text = "Ud. Venta"
        '
        'TxtCantVenta
        '
        Me.TxtCantVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCantVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCantVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCantVenta.CbBuscarEntidad = Nothing
        Me.TxtCantVenta.CbBuscarPosicion = 0
        Me.TxtCantVenta.CbDecimals = CType(2, Byte)
        Me.TxtCantVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCantVenta.CbEsRequerido = False
        Me.TxtCantVenta.CbFormat = CLPTextBox.tbFormats.tbNumericPoint
        Me.TxtCantVenta.CbTipoTexto = CLPTextBox.TipTexto.AjustadoDerecha
        Me.TxtCantVenta.CbUserValues = Nothing
        Me.TxtCantVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCantVenta.ForeColor = System.Drawing.Color.Red
        Me.TxtCantVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCantVenta.Location = New System.Drawing.Point(159, 32)
        Me.TxtCantVenta.Name = "TxtCantVenta"
        Me.TxtCantVenta.ReadOnly = True
        Me.TxtCantVenta.Size = New System.Drawing.Size(100, 20)
        Me.TxtCantVenta.TabIndex = 4324263
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(162, 17)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx7.TabIndex = 4324264
        Me.LabelEx7.Text = "Cant. Venta"
        '
        'txtUdA
        '
        Me.txtUdA.BackColor = System.Drawing.Color.White
        Me.txtUdA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtUdA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUdA.CbBuscarEntidad = Nothing
        Me.txtUdA.CbBuscarPosicion = 0
        Me.txtUdA.CbDecimals = CType(2, Byte)
        Me.txtUdA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtUdA.CbEsRequerido = False
        Me.txtUdA.CbFormat = CLPTextBox.tbFormats.tbNormal
        Me.txtUdA.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtUdA.CbUserValues = Nothing
        Me.txtUdA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtUdA.ForeColor = System.Drawing.Color.Black
        Me.txtUdA.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtUdA.Location = New System.Drawing.Point(161, 28)
        Me.txtUdA.Name = "txtUdA"
        Me.txtUdA.Size = New System.Drawing.Size(100, 20)
        Me.txtUdA.TabIndex = 1
        '
        'TxtidUdA
        '
        Me.TxtidUdA.BackColor = System.Drawing.Color.White
        Me.TxtidUdA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtidUdA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtidUdA.CbBuscarEntidad = Nothing
        Me.TxtidUdA.CbBuscarPosicion = 0
        Me.TxtidUdA.CbDecimals = CType(2, Byte)
        Me.TxtidUdA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtidUdA.CbEsRequerido = False
        Me.TxtidUdA.CbFormat = CLPTextBox.tbFormats.tbNormal
        Me.TxtidUdA.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TxtidUdA.CbUserValues = Nothing
        Me.TxtidUdA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtidUdA.ForeColor = System.Drawing.Color.Black
        Me.TxtidUdA.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtidUdA.Location = New System.Drawing.Point(161, 28)
        Me.TxtidUdA.Name = "TxtidUdA"
        Me.TxtidUdA.Size = New System.Drawing.Size(21, 20)
        Me.TxtidUdA.TabIndex = 4324266
        '
        'BtnBuscarUnidadesOrigen
        '
        Me.BtnBuscarUnidadesOrigen.Location = New System.Drawing.Point(129, 25)
        Me.BtnBuscarUnidadesOrigen.Name = "BtnBuscarUnidadesOrigen"
        Me.BtnBuscarUnidadesOrigen.Size = New System.Drawing.Size(26, 24)
        Me.BtnBuscarUnidadesOrigen.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscarUnidadesOrigen.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadesOrigen.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.FitFixedAspect
        Me.BtnBuscarUnidadesOrigen.TabIndex = 4324265
        Me.BtnBuscarUnidadesOrigen.Tag = "tipUnidadesMedida"
        Me.BtnBuscarUnidadesOrigen.Values.Text = ""
        '
        'BtnCalcular
        '
        Me.BtnCalcular.Location = New System.Drawing.Point(353, 48)
        Me.BtnCalcular.Name = "BtnCalcular"
        Me.BtnCalcular.Size = New System.Drawing.Size(59, 24)
        Me.BtnCalcular.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnCalcular.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCalcular.TabIndex = 4324259
        Me.BtnCalcular.Tag = "tipUnidadesMedida"
        Me.BtnCalcular.Values.Text = "Calcular"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.White
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(285, 35)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx5.TabIndex = 4324258
        Me.LabelEx5.Text = "Factor"
        '
        'txtFactor
        '
        Me.txtFactor.BackColor = System.Drawing.Color.White
        Me.txtFactor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtFactor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFactor.CbBuscarEntidad = Nothing
        Me.txtFactor.CbBuscarPosicion = 0
        Me.txtFactor.CbDecimals = CType(2, Byte)
        Me.txtFactor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtFactor.CbEsRequerido = False
        Me.txtFactor.CbFormat = CLPTextBox.tbFormats.tbNumericPoint
        Me.txtFactor.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtFactor.CbUserValues = Nothing
        Me.txtFactor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFactor.ForeColor = System.Drawing.Color.Black
        Me.txtFactor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtFactor.Location = New System.Drawing.Point(282, 50)
        Me.txtFactor.Name = "txtFactor"
        Me.txtFactor.Size = New System.Drawing.Size(64, 20)
        Me.txtFactor.TabIndex = 4324257
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.White
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(422, 35)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx3.TabIndex = 4324256
        Me.LabelEx3.Text = "Cant. Material"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.White
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(164, 58)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx4.TabIndex = 4324255
        Me.LabelEx4.Text = "Unidad"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.White
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(17, 35)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx2.TabIndex = 4324254
        Me.LabelEx2.Text = "Cant. Material"
        '
        'BtnBuscarUnidades
        '
        Me.BtnBuscarUnidades.Location = New System.Drawing.Point(129, 71)
        Me.BtnBuscarUnidades.Name = "BtnBuscarUnidades"
        Me.BtnBuscarUnidades.Size = New System.Drawing.Size(26, 24)
        Me.BtnBuscarUnidades.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscarUnidades.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidades.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.FitFixedAspect
        Me.BtnBuscarUnidades.TabIndex = 4324253
        Me.BtnBuscarUnidades.Tag = "tipUnidadesMedida"
        Me.BtnBuscarUnidades.Values.Text = ""
        '
        'txtCantB
        '
        Me.txtCantB.BackColor = System.Drawing.Color.White
        Me.txtCantB.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCantB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCantB.CbBuscarEntidad = Nothing
        Me.txtCantB.CbBuscarPosicion = 0
        Me.txtCantB.CbDecimals = CType(2, Byte)
        Me.txtCantB.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCantB.CbEsRequerido = False
        Me.txtCantB.CbFormat = CLPTextBox.tbFormats.tbNumericPoint
        Me.txtCantB.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCantB.CbUserValues = Nothing
        Me.txtCantB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantB.ForeColor = System.Drawing.Color.Black
        Me.txtCantB.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCantB.Location = New System.Drawing.Point(419, 50)
        Me.txtCantB.Name = "txtCantB"
        Me.txtCantB.Size = New System.Drawing.Size(100, 20)
        Me.txtCantB.TabIndex = 5
        '
        'txtUdB
        '
        Me.txtUdB.BackColor = System.Drawing.Color.White
        Me.txtUdB.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtUdB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUdB.CbBuscarEntidad = Nothing
        Me.txtUdB.CbBuscarPosicion = 0
        Me.txtUdB.CbDecimals = CType(2, Byte)
        Me.txtUdB.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtUdB.CbEsRequerido = False
        Me.txtUdB.CbFormat = CLPTextBox.tbFormats.tbNormal
        Me.txtUdB.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtUdB.CbUserValues = Nothing
        Me.txtUdB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtUdB.ForeColor = System.Drawing.Color.Black
        Me.txtUdB.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtUdB.Location = New System.Drawing.Point(161, 73)
        Me.txtUdB.Name = "txtUdB"
        Me.txtUdB.Size = New System.Drawing.Size(100, 20)
        Me.txtUdB.TabIndex = 4
        '
        'txtidUdB
        '
        Me.txtidUdB.BackColor = System.Drawing.Color.White
        Me.txtidUdB.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidUdB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidUdB.CbBuscarEntidad = Nothing
        Me.txtidUdB.CbBuscarPosicion = 0
        Me.txtidUdB.CbDecimals = CType(2, Byte)
        Me.txtidUdB.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidUdB.CbEsRequerido = False
        Me.txtidUdB.CbFormat = CLPTextBox.tbFormats.tbNormal
        Me.txtidUdB.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidUdB.CbUserValues = Nothing
        Me.txtidUdB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidUdB.ForeColor = System.Drawing.Color.Black
        Me.txtidUdB.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidUdB.Location = New System.Drawing.Point(161, 73)
        Me.txtidUdB.Name = "txtidUdB"
        Me.txtidUdB.Size = New System.Drawing.Size(21, 20)
        Me.txtidUdB.TabIndex = 3
        '
        'txtCantA
        '
        Me.txtCantA.BackColor = System.Drawing.Color.White
        Me.txtCantA.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCantA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCantA.CbBuscarEntidad = Nothing
        Me.txtCantA.CbBuscarPosicion = 0
        Me.txtCantA.CbDecimals = CType(2, Byte)
        Me.txtCantA.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCantA.CbEsRequerido = False
        Me.txtCantA.CbFormat = CLPTextBox.tbFormats.tbNumericPoint
        Me.txtCantA.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCantA.CbUserValues = Nothing
        Me.txtCantA.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantA.ForeColor = System.Drawing.Color.Black
        Me.txtCantA.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCantA.Location = New System.Drawing.Point(14, 50)
        Me.txtCantA.Name = "txtCantA"
        Me.txtCantA.Size = New System.Drawing.Size(100, 20)
        Me.txtCantA.TabIndex = 2
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.White
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(164, 13)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "Ud. Material"
        '
        'frmUnidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(538, 221)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUnidades"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cálculo de otras unidades"
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BtnBuscarUnidadesOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCalcular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCantB As CLPTextBox.TextBoxEx
    Friend WithEvents txtUdB As CLPTextBox.TextBoxEx
    Friend WithEvents txtidUdB As CLPTextBox.TextBoxEx
    Friend WithEvents txtCantA As CLPTextBox.TextBoxEx
    Friend WithEvents txtUdA As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents txtFactor As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarUnidades As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnCalcular As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents TxtCantVenta As CLPTextBox.TextBoxEx
    Friend WithEvents TxtUdVenta As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarUnidadesOrigen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtidUdA As CLPTextBox.TextBoxEx
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
End Class
