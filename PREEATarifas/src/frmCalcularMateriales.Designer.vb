<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalcularMateriales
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalcularMateriales))
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.GBPrecioFinal = New System.Windows.Forms.GroupBox
        Me.TxtPrecioFinal = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.CHKPrecioFinal = New CLPCheckBox.CheckBoxEx
        Me.GBDto = New System.Windows.Forms.GroupBox
        Me.TxtDto = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.ChkDto = New CLPCheckBox.CheckBoxEx
        Me.ChkADPrecio = New CLPCheckBox.CheckBoxEx
        Me.GBADPrecio = New System.Windows.Forms.GroupBox
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.RBPorciento = New System.Windows.Forms.RadioButton
        Me.RBEuro = New System.Windows.Forms.RadioButton
        Me.GBPorciento = New System.Windows.Forms.GroupBox
        Me.TxtPorciento = New CLPTextBox.TextBoxEx
        Me.GBEuro = New System.Windows.Forms.GroupBox
        Me.txtEuro = New CLPTextBox.TextBoxEx
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TbtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        Me.GBPrecioFinal.SuspendLayout()
        Me.GBDto.SuspendLayout()
        Me.GBADPrecio.SuspendLayout()
        Me.GBPorciento.SuspendLayout()
        Me.GBEuro.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TbtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl
        '
        Me.PanelControl.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl.Appearance.Options.UseBackColor = True
        Me.PanelControl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl.Controls.Add(Me.LabelEx7)
        Me.PanelControl.Controls.Add(Me.LabelEx6)
        Me.PanelControl.Controls.Add(Me.GBPrecioFinal)
        Me.PanelControl.Controls.Add(Me.CHKPrecioFinal)
        Me.PanelControl.Controls.Add(Me.GBDto)
        Me.PanelControl.Controls.Add(Me.ChkDto)
        Me.PanelControl.Controls.Add(Me.ChkADPrecio)
        Me.PanelControl.Controls.Add(Me.GBADPrecio)
        Me.PanelControl.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.PanelControl.Controls.Add(Me.LabelEx1)
        Me.PanelControl.Controls.Add(Me.LabelEx2)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(417, 290)
        Me.PanelControl.TabIndex = 31
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(213, 218)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(186, 13)
        Me.LabelEx7.TabIndex = 4324295
        Me.LabelEx7.Text = "despues haga click en aceptar.  "
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(15, 218)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(195, 13)
        Me.LabelEx6.TabIndex = 4324294
        Me.LabelEx6.Text = "despues haga click en aceptar.     "
        '
        'GBPrecioFinal
        '
        Me.GBPrecioFinal.Controls.Add(Me.TxtPrecioFinal)
        Me.GBPrecioFinal.Controls.Add(Me.LabelEx5)
        Me.GBPrecioFinal.Enabled = False
        Me.GBPrecioFinal.Location = New System.Drawing.Point(18, 228)
        Me.GBPrecioFinal.Name = "GBPrecioFinal"
        Me.GBPrecioFinal.Size = New System.Drawing.Size(182, 43)
        Me.GBPrecioFinal.TabIndex = 4324293
        Me.GBPrecioFinal.TabStop = False
        '
        'TxtPrecioFinal
        '
        Me.TxtPrecioFinal.BackColor = System.Drawing.Color.White
        Me.TxtPrecioFinal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtPrecioFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPrecioFinal.CbBuscarEntidad = Nothing
        Me.TxtPrecioFinal.CbBuscarPosicion = 0
        Me.TxtPrecioFinal.CbDecimals = CType(2, Byte)
        Me.TxtPrecioFinal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtPrecioFinal.CbEsRequerido = False
        Me.TxtPrecioFinal.CbFormat = CLPTextBox.tbFormats.Importe
        Me.TxtPrecioFinal.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.TxtPrecioFinal.CbUserValues = Nothing
        Me.TxtPrecioFinal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPrecioFinal.ForeColor = System.Drawing.Color.Black
        Me.TxtPrecioFinal.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtPrecioFinal.Location = New System.Drawing.Point(54, 15)
        Me.TxtPrecioFinal.Name = "TxtPrecioFinal"
        Me.TxtPrecioFinal.Size = New System.Drawing.Size(64, 20)
        Me.TxtPrecioFinal.TabIndex = 4324292
        Me.TxtPrecioFinal.Tag = ""
        Me.TxtPrecioFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(121, 19)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx5.TabIndex = 4324290
        Me.LabelEx5.Text = "€"
        '
        'CHKPrecioFinal
        '
        Me.CHKPrecioFinal.BackColor = System.Drawing.Color.Transparent
        Me.CHKPrecioFinal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CHKPrecioFinal.Location = New System.Drawing.Point(18, 196)
        Me.CHKPrecioFinal.Name = "CHKPrecioFinal"
        Me.CHKPrecioFinal.Size = New System.Drawing.Size(190, 27)
        Me.CHKPrecioFinal.TabIndex = 4324290
        Me.CHKPrecioFinal.Tag = "2"
        Me.CHKPrecioFinal.Text = "Puede asignar el precio final, "
        Me.CHKPrecioFinal.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'GBDto
        '
        Me.GBDto.Controls.Add(Me.TxtDto)
        Me.GBDto.Controls.Add(Me.LabelEx4)
        Me.GBDto.Enabled = False
        Me.GBDto.Location = New System.Drawing.Point(213, 228)
        Me.GBDto.Name = "GBDto"
        Me.GBDto.Size = New System.Drawing.Size(182, 43)
        Me.GBDto.TabIndex = 4324289
        Me.GBDto.TabStop = False
        '
        'TxtDto
        '
        Me.TxtDto.BackColor = System.Drawing.Color.White
        Me.TxtDto.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDto.CbBuscarEntidad = Nothing
        Me.TxtDto.CbBuscarPosicion = 0
        Me.TxtDto.CbDecimals = CType(2, Byte)
        Me.TxtDto.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDto.CbEsRequerido = False
        Me.TxtDto.CbFormat = CLPTextBox.tbFormats.Importe
        Me.TxtDto.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.TxtDto.CbUserValues = Nothing
        Me.TxtDto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDto.ForeColor = System.Drawing.Color.Black
        Me.TxtDto.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDto.Location = New System.Drawing.Point(55, 14)
        Me.TxtDto.Name = "TxtDto"
        Me.TxtDto.Size = New System.Drawing.Size(64, 20)
        Me.TxtDto.TabIndex = 4324292
        Me.TxtDto.Tag = ""
        Me.TxtDto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(123, 18)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx4.TabIndex = 4324290
        Me.LabelEx4.Text = "%"
        '
        'ChkDto
        '
        Me.ChkDto.BackColor = System.Drawing.Color.Transparent
        Me.ChkDto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkDto.Location = New System.Drawing.Point(215, 196)
        Me.ChkDto.Name = "ChkDto"
        Me.ChkDto.Size = New System.Drawing.Size(188, 27)
        Me.ChkDto.TabIndex = 4324288
        Me.ChkDto.Tag = "2"
        Me.ChkDto.Text = "Puede aplicar un descuento, "
        Me.ChkDto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkADPrecio
        '
        Me.ChkADPrecio.BackColor = System.Drawing.Color.Transparent
        Me.ChkADPrecio.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkADPrecio.Location = New System.Drawing.Point(15, 79)
        Me.ChkADPrecio.Name = "ChkADPrecio"
        Me.ChkADPrecio.Size = New System.Drawing.Size(380, 27)
        Me.ChkADPrecio.TabIndex = 4324286
        Me.ChkADPrecio.Tag = "2"
        Me.ChkADPrecio.Text = "Puede aumentar - disminuir el precio puede hacerlo en € o en %, despues haga clic" & _
            "k en aceptar."
        Me.ChkADPrecio.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'GBADPrecio
        '
        Me.GBADPrecio.Controls.Add(Me.LabelEx3)
        Me.GBADPrecio.Controls.Add(Me.RBPorciento)
        Me.GBADPrecio.Controls.Add(Me.RBEuro)
        Me.GBADPrecio.Controls.Add(Me.GBPorciento)
        Me.GBADPrecio.Controls.Add(Me.GBEuro)
        Me.GBADPrecio.Enabled = False
        Me.GBADPrecio.Location = New System.Drawing.Point(20, 100)
        Me.GBADPrecio.Name = "GBADPrecio"
        Me.GBADPrecio.Size = New System.Drawing.Size(375, 87)
        Me.GBADPrecio.TabIndex = 4324287
        Me.GBADPrecio.TabStop = False
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(43, 67)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(285, 13)
        Me.LabelEx3.TabIndex = 4324288
        Me.LabelEx3.Text = "Si desea disminuir ponga la cantidad en negativo."
        '
        'RBPorciento
        '
        Me.RBPorciento.AutoSize = True
        Me.RBPorciento.Location = New System.Drawing.Point(209, 19)
        Me.RBPorciento.Name = "RBPorciento"
        Me.RBPorciento.Size = New System.Drawing.Size(14, 13)
        Me.RBPorciento.TabIndex = 1
        Me.RBPorciento.UseVisualStyleBackColor = True
        '
        'RBEuro
        '
        Me.RBEuro.AutoSize = True
        Me.RBEuro.Checked = True
        Me.RBEuro.Location = New System.Drawing.Point(32, 19)
        Me.RBEuro.Name = "RBEuro"
        Me.RBEuro.Size = New System.Drawing.Size(14, 13)
        Me.RBEuro.TabIndex = 0
        Me.RBEuro.TabStop = True
        Me.RBEuro.UseVisualStyleBackColor = True
        '
        'GBPorciento
        '
        Me.GBPorciento.Controls.Add(Me.TxtPorciento)
        Me.GBPorciento.Location = New System.Drawing.Point(198, 19)
        Me.GBPorciento.Name = "GBPorciento"
        Me.GBPorciento.Size = New System.Drawing.Size(154, 45)
        Me.GBPorciento.TabIndex = 3
        Me.GBPorciento.TabStop = False
        Me.GBPorciento.Text = "      %"
        '
        'TxtPorciento
        '
        Me.TxtPorciento.BackColor = System.Drawing.Color.White
        Me.TxtPorciento.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtPorciento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtPorciento.CbBuscarEntidad = Nothing
        Me.TxtPorciento.CbBuscarPosicion = 0
        Me.TxtPorciento.CbDecimals = CType(2, Byte)
        Me.TxtPorciento.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtPorciento.CbEsRequerido = False
        Me.TxtPorciento.CbFormat = CLPTextBox.tbFormats.PorImporte
        Me.TxtPorciento.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.TxtPorciento.CbUserValues = Nothing
        Me.TxtPorciento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPorciento.ForeColor = System.Drawing.Color.Black
        Me.TxtPorciento.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtPorciento.Location = New System.Drawing.Point(60, 15)
        Me.TxtPorciento.Name = "TxtPorciento"
        Me.TxtPorciento.Size = New System.Drawing.Size(64, 20)
        Me.TxtPorciento.TabIndex = 4324292
        Me.TxtPorciento.Tag = ""
        Me.TxtPorciento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBEuro
        '
        Me.GBEuro.Controls.Add(Me.txtEuro)
        Me.GBEuro.Location = New System.Drawing.Point(21, 19)
        Me.GBEuro.Name = "GBEuro"
        Me.GBEuro.Size = New System.Drawing.Size(154, 45)
        Me.GBEuro.TabIndex = 2
        Me.GBEuro.TabStop = False
        Me.GBEuro.Text = "      €"
        '
        'txtEuro
        '
        Me.txtEuro.BackColor = System.Drawing.Color.White
        Me.txtEuro.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEuro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEuro.CbBuscarEntidad = Nothing
        Me.txtEuro.CbBuscarPosicion = 0
        Me.txtEuro.CbDecimals = CType(2, Byte)
        Me.txtEuro.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtEuro.CbEsRequerido = False
        Me.txtEuro.CbFormat = CLPTextBox.tbFormats.PorImporte
        Me.txtEuro.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtEuro.CbUserValues = Nothing
        Me.txtEuro.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtEuro.ForeColor = System.Drawing.Color.Black
        Me.txtEuro.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEuro.Location = New System.Drawing.Point(61, 15)
        Me.txtEuro.Name = "txtEuro"
        Me.txtEuro.Size = New System.Drawing.Size(64, 20)
        Me.txtEuro.TabIndex = 4324291
        Me.txtEuro.Tag = ""
        Me.txtEuro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TbtnAceptar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCancelar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom3
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(411, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedShallow
        Me.KryptonPanelToolBarFicha.TabIndex = 4324285
        '
        'TbtnAceptar
        '
        Me.TbtnAceptar.Location = New System.Drawing.Point(9, 1)
        Me.TbtnAceptar.Name = "TbtnAceptar"
        Me.TbtnAceptar.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAceptar.OverrideDefault.Back.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAceptar.OverrideFocus.Back.Color1 = System.Drawing.Color.Azure
        Me.TbtnAceptar.OverrideFocus.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.TbtnAceptar.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.TbtnAceptar.OverrideFocus.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAceptar.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAceptar.Size = New System.Drawing.Size(65, 23)
        Me.TbtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TbtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TbtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchFill
        Me.TbtnAceptar.StateCommon.Border.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAceptar.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAceptar.StateCommon.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAceptar.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAceptar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TbtnAceptar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TbtnAceptar.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAceptar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TbtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.TbtnAceptar.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.TbtnAceptar.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.TbtnAceptar.StateTracking.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAceptar.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAceptar.TabIndex = 1
        Me.TbtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnCancelar
        '
        Me.TBtnCancelar.Location = New System.Drawing.Point(85, 1)
        Me.TBtnCancelar.Name = "TBtnCancelar"
        Me.TBtnCancelar.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.OverrideDefault.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.OverrideFocus.Back.Color1 = System.Drawing.Color.Azure
        Me.TBtnCancelar.OverrideFocus.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.TBtnCancelar.OverrideFocus.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.TBtnCancelar.OverrideFocus.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TBtnCancelar.Size = New System.Drawing.Size(73, 23)
        Me.TBtnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCancelar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchFill
        Me.TBtnCancelar.StateCommon.Border.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.TBtnCancelar.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.TBtnCancelar.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateTracking.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TBtnCancelar.TabIndex = 0
        Me.TBtnCancelar.Values.Text = "Cancelar"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(18, 54)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(337, 13)
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "(Materal -> Anexo -> Precio Venta), haga click en aceptar."
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(18, 41)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(323, 13)
        Me.LabelEx2.TabIndex = 1
        Me.LabelEx2.Text = "Para añadir todos los materiales con su precio de venta "
        '
        'frmCalcularMateriales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalcularMateriales"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Operaciones Materiales"
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        Me.GBPrecioFinal.ResumeLayout(False)
        Me.GBPrecioFinal.PerformLayout()
        Me.GBDto.ResumeLayout(False)
        Me.GBDto.PerformLayout()
        Me.GBADPrecio.ResumeLayout(False)
        Me.GBADPrecio.PerformLayout()
        Me.GBPorciento.ResumeLayout(False)
        Me.GBPorciento.PerformLayout()
        Me.GBEuro.ResumeLayout(False)
        Me.GBEuro.PerformLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TbtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GBDto As System.Windows.Forms.GroupBox
    Friend WithEvents TxtDto As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents ChkDto As CLPCheckBox.CheckBoxEx
    Friend WithEvents ChkADPrecio As CLPCheckBox.CheckBoxEx
    Friend WithEvents GBADPrecio As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents RBPorciento As System.Windows.Forms.RadioButton
    Friend WithEvents RBEuro As System.Windows.Forms.RadioButton
    Friend WithEvents GBPorciento As System.Windows.Forms.GroupBox
    Friend WithEvents TxtPorciento As CLPTextBox.TextBoxEx
    Friend WithEvents GBEuro As System.Windows.Forms.GroupBox
    Friend WithEvents txtEuro As CLPTextBox.TextBoxEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TbtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents CHKPrecioFinal As CLPCheckBox.CheckBoxEx
    Friend WithEvents GBPrecioFinal As System.Windows.Forms.GroupBox
    Friend WithEvents TxtPrecioFinal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
End Class
