Imports ComponentFactory.Krypton.Toolkit
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosRegularización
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosRegularización))
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl
        Me.TxtidHisMovMat = New CLPTextBox.TextBoxEx
        Me.cmbRegularizacion = New CLPComboBox.ComboBoxEx
        Me.TxtHora = New CLPDateTimePicker.DateTimePickerEx
        Me.TxtFecha = New CLPDateTimePicker.DateTimePickerEx
        Me.TxtObservaciones = New CLPTextBox.TextBoxEx
        Me.TxtDesUsuario = New CLPTextBox.TextBoxEx
        Me.TxtidUsuario = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCancelar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCommand
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(229, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.KryptonPanelToolBarFicha.TabIndex = 4324289
        '
        'TBtnCancelar
        '
        Me.TBtnCancelar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCancelar.Location = New System.Drawing.Point(95, 2)
        Me.TBtnCancelar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCancelar.Name = "TBtnCancelar"
        Me.TBtnCancelar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCancelar.Size = New System.Drawing.Size(70, 21)
        Me.TBtnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.TBtnCancelar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCancelar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Fixed
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.TBtnCancelar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.TBtnCancelar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Fixed
        Me.TBtnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCancelar.TabIndex = 6
        Me.TBtnCancelar.Tag = "Cancelar"
        Me.TBtnCancelar.Values.Text = "Cancelar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(10, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnAceptar.Size = New System.Drawing.Size(83, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Fixed
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidAlternate
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Fixed
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Tag = "Regularizar"
        Me.TBtnAceptar.Values.Text = "Regularizar"
        '
        'PanelControl
        '
        Me.PanelControl.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.PanelControl.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl.Appearance.Options.UseBackColor = True
        Me.PanelControl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl.Controls.Add(Me.TxtidHisMovMat)
        Me.PanelControl.Controls.Add(Me.cmbRegularizacion)
        Me.PanelControl.Controls.Add(Me.TxtHora)
        Me.PanelControl.Controls.Add(Me.TxtFecha)
        Me.PanelControl.Controls.Add(Me.TxtObservaciones)
        Me.PanelControl.Controls.Add(Me.TxtDesUsuario)
        Me.PanelControl.Controls.Add(Me.TxtidUsuario)
        Me.PanelControl.Controls.Add(Me.LabelEx6)
        Me.PanelControl.Controls.Add(Me.LabelEx5)
        Me.PanelControl.Controls.Add(Me.LabelEx4)
        Me.PanelControl.Controls.Add(Me.LabelEx3)
        Me.PanelControl.Controls.Add(Me.LabelEx1)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(229, 231)
        Me.PanelControl.TabIndex = 4324288
        '
        'TxtidHisMovMat
        '
        Me.TxtidHisMovMat.BackColor = System.Drawing.Color.White
        Me.TxtidHisMovMat.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtidHisMovMat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtidHisMovMat.CbBuscarEntidad = Nothing
        Me.TxtidHisMovMat.CbBuscarPosicion = CType(0, Short)
        Me.TxtidHisMovMat.CbDecimals = CType(2, Byte)
        Me.TxtidHisMovMat.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtidHisMovMat.CbEsRequerido = False
        Me.TxtidHisMovMat.CbFormat = CLPTextBox.tbFormats.NODEFINIDO
        Me.TxtidHisMovMat.CbTipoTexto = CLPTextBox.TipTexto.Numérico
        Me.TxtidHisMovMat.CbUserValues = Nothing
        Me.TxtidHisMovMat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtidHisMovMat.ForeColor = System.Drawing.Color.Black
        Me.TxtidHisMovMat.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtidHisMovMat.Location = New System.Drawing.Point(114, 107)
        Me.TxtidHisMovMat.Name = "TxtidHisMovMat"
        Me.TxtidHisMovMat.Size = New System.Drawing.Size(22, 20)
        Me.TxtidHisMovMat.TabIndex = 12
        '
        'cmbRegularizacion
        '
        Me.cmbRegularizacion.BackColor = System.Drawing.Color.White
        Me.cmbRegularizacion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbRegularizacion.CbBuscarEntidad = Nothing
        Me.cmbRegularizacion.CbBuscarPosicion = CType(0, Short)
        Me.cmbRegularizacion.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numérico
        Me.cmbRegularizacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRegularizacion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbRegularizacion.ForeColor = System.Drawing.Color.Black
        Me.cmbRegularizacion.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbRegularizacion.FormattingEnabled = True
        Me.cmbRegularizacion.Location = New System.Drawing.Point(15, 49)
        Me.cmbRegularizacion.Name = "cmbRegularizacion"
        Me.cmbRegularizacion.Size = New System.Drawing.Size(198, 21)
        Me.cmbRegularizacion.TabIndex = 11
        '
        'TxtHora
        '
        Me.TxtHora.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtHora.CustomFormat = "hh:mm"
        Me.TxtHora.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtHora.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TxtHora.Location = New System.Drawing.Point(135, 88)
        Me.TxtHora.Name = "TxtHora"
        Me.TxtHora.ShowUpDown = True
        Me.TxtHora.Size = New System.Drawing.Size(78, 20)
        Me.TxtHora.TabIndex = 10
        '
        'TxtFecha
        '
        Me.TxtFecha.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtFecha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFecha.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TxtFecha.Location = New System.Drawing.Point(15, 88)
        Me.TxtFecha.Name = "TxtFecha"
        Me.TxtFecha.Size = New System.Drawing.Size(99, 20)
        Me.TxtFecha.TabIndex = 9
        '
        'TxtObservaciones
        '
        Me.TxtObservaciones.BackColor = System.Drawing.Color.White
        Me.TxtObservaciones.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtObservaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtObservaciones.CbBuscarEntidad = Nothing
        Me.TxtObservaciones.CbBuscarPosicion = CType(0, Short)
        Me.TxtObservaciones.CbDecimals = CType(2, Byte)
        Me.TxtObservaciones.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtObservaciones.CbEsRequerido = False
        Me.TxtObservaciones.CbFormat = CLPTextBox.tbFormats.NODEFINIDO
        Me.TxtObservaciones.CbTipoTexto = CLPTextBox.TipTexto.Numérico
        Me.TxtObservaciones.CbUserValues = Nothing
        Me.TxtObservaciones.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtObservaciones.ForeColor = System.Drawing.Color.Black
        Me.TxtObservaciones.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtObservaciones.Location = New System.Drawing.Point(15, 165)
        Me.TxtObservaciones.Multiline = True
        Me.TxtObservaciones.Name = "TxtObservaciones"
        Me.TxtObservaciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtObservaciones.Size = New System.Drawing.Size(198, 51)
        Me.TxtObservaciones.TabIndex = 8
        '
        'TxtDesUsuario
        '
        Me.TxtDesUsuario.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesUsuario.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesUsuario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesUsuario.CbBuscarEntidad = Nothing
        Me.TxtDesUsuario.CbBuscarPosicion = CType(0, Short)
        Me.TxtDesUsuario.CbDecimals = CType(2, Byte)
        Me.TxtDesUsuario.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesUsuario.CbEsRequerido = False
        Me.TxtDesUsuario.CbFormat = CLPTextBox.tbFormats.NODEFINIDO
        Me.TxtDesUsuario.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumérico
        Me.TxtDesUsuario.CbUserValues = Nothing
        Me.TxtDesUsuario.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesUsuario.ForeColor = System.Drawing.Color.Red
        Me.TxtDesUsuario.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesUsuario.Location = New System.Drawing.Point(43, 126)
        Me.TxtDesUsuario.Name = "TxtDesUsuario"
        Me.TxtDesUsuario.ReadOnly = True
        Me.TxtDesUsuario.Size = New System.Drawing.Size(170, 20)
        Me.TxtDesUsuario.TabIndex = 7
        '
        'TxtidUsuario
        '
        Me.TxtidUsuario.BackColor = System.Drawing.Color.White
        Me.TxtidUsuario.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtidUsuario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtidUsuario.CbBuscarEntidad = Nothing
        Me.TxtidUsuario.CbBuscarPosicion = CType(0, Short)
        Me.TxtidUsuario.CbDecimals = CType(2, Byte)
        Me.TxtidUsuario.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtidUsuario.CbEsRequerido = False
        Me.TxtidUsuario.CbFormat = CLPTextBox.tbFormats.NODEFINIDO
        Me.TxtidUsuario.CbTipoTexto = CLPTextBox.TipTexto.Numérico
        Me.TxtidUsuario.CbUserValues = Nothing
        Me.TxtidUsuario.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtidUsuario.ForeColor = System.Drawing.Color.Black
        Me.TxtidUsuario.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtidUsuario.Location = New System.Drawing.Point(15, 126)
        Me.TxtidUsuario.Name = "TxtidUsuario"
        Me.TxtidUsuario.Size = New System.Drawing.Size(22, 20)
        Me.TxtidUsuario.TabIndex = 6
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(18, 150)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx6.TabIndex = 5
        Me.LabelEx6.Text = "Observaciones"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(138, 73)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx5.TabIndex = 4
        Me.LabelEx5.Text = "Hora"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(18, 73)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx4.TabIndex = 3
        Me.LabelEx4.Text = "Fecha"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(18, 111)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx3.TabIndex = 2
        Me.LabelEx3.Text = "Usuario"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(12, 31)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(131, 13)
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "Tipo de regularización"
        '
        'frmDatosRegularización
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 231)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.PanelControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatosRegularización"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Datos Regularización"
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Protected WithEvents TBtnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents TxtObservaciones As CLPTextBox.TextBoxEx
    Friend WithEvents TxtDesUsuario As CLPTextBox.TextBoxEx
    Friend WithEvents TxtidUsuario As CLPTextBox.TextBoxEx
    Friend WithEvents cmbRegularizacion As CLPComboBox.ComboBoxEx
    Friend WithEvents TxtHora As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents TxtFecha As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents TxtidHisMovMat As CLPTextBox.TextBoxEx
End Class
