<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddTarea
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddTarea))
        Me.txt_Tarea_0 = New CLPTextBox.TextBoxEx
        Me.txt_Tarea_1 = New CLPTextBox.TextBoxEx
        Me.Btn_noNewTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_okNewTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.Btn_noNewTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_okNewTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_Tarea_0
        '
        Me.txt_Tarea_0.BackColor = System.Drawing.Color.White
        Me.txt_Tarea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_Tarea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Tarea_0.CbBuscarEntidad = Nothing
        Me.txt_Tarea_0.CbBuscarPosicion = 0
        Me.txt_Tarea_0.CbDecimals = CType(2, Byte)
        Me.txt_Tarea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_Tarea_0.CbEsRequerido = False
        Me.txt_Tarea_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txt_Tarea_0.CbTipoTexto = CLPTextBox.TipTexto.SoloLetrasNumeros
        Me.txt_Tarea_0.CbUserValues = Nothing
        Me.txt_Tarea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_Tarea_0.ForeColor = System.Drawing.Color.Black
        Me.txt_Tarea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_Tarea_0.Location = New System.Drawing.Point(12, 48)
        Me.txt_Tarea_0.Name = "txt_Tarea_0"
        Me.txt_Tarea_0.Size = New System.Drawing.Size(31, 20)
        Me.txt_Tarea_0.TabIndex = 0
        '
        'txt_Tarea_1
        '
        Me.txt_Tarea_1.BackColor = System.Drawing.Color.White
        Me.txt_Tarea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_Tarea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Tarea_1.CbBuscarEntidad = Nothing
        Me.txt_Tarea_1.CbBuscarPosicion = 0
        Me.txt_Tarea_1.CbDecimals = CType(2, Byte)
        Me.txt_Tarea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_Tarea_1.CbEsRequerido = False
        Me.txt_Tarea_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txt_Tarea_1.CbTipoTexto = CLPTextBox.TipTexto.SoloLetrasNumeros
        Me.txt_Tarea_1.CbUserValues = Nothing
        Me.txt_Tarea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_Tarea_1.ForeColor = System.Drawing.Color.Black
        Me.txt_Tarea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_Tarea_1.Location = New System.Drawing.Point(12, 48)
        Me.txt_Tarea_1.Name = "txt_Tarea_1"
        Me.txt_Tarea_1.Size = New System.Drawing.Size(352, 20)
        Me.txt_Tarea_1.TabIndex = 1
        '
        'Btn_noNewTarea
        '
        Me.Btn_noNewTarea.Location = New System.Drawing.Point(195, 114)
        Me.Btn_noNewTarea.Name = "Btn_noNewTarea"
        Me.Btn_noNewTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_noNewTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_noNewTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_noNewTarea.TabIndex = 4324328
        Me.Btn_noNewTarea.Tag = "CfgContador"
        Me.Btn_noNewTarea.Values.Text = "Cancelar"
        Me.Btn_noNewTarea.Visible = False
        '
        'Btn_okNewTarea
        '
        Me.Btn_okNewTarea.Location = New System.Drawing.Point(126, 114)
        Me.Btn_okNewTarea.Name = "Btn_okNewTarea"
        Me.Btn_okNewTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_okNewTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_okNewTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.Btn_okNewTarea.TabIndex = 4324327
        Me.Btn_okNewTarea.Tag = "CfgContador"
        Me.Btn_okNewTarea.Values.Text = "Aceptar"
        Me.Btn_okNewTarea.Visible = False
        '
        'BtnBuscarTipTarea
        '
        Me.BtnBuscarTipTarea.Location = New System.Drawing.Point(9, 88)
        Me.BtnBuscarTipTarea.Name = "BtnBuscarTipTarea"
        Me.BtnBuscarTipTarea.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarTipTarea.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarTipTarea.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTipTarea.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarTipTarea.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarTipTarea.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarTipTarea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarTipTarea.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTipTarea.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTipTarea.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarTipTarea.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTipTarea.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTipTarea.TabIndex = 4324331
        Me.BtnBuscarTipTarea.Tag = "tiptarea"
        Me.BtnBuscarTipTarea.Values.Text = ""
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = "tiptarea"
        Me.text_2.CbBuscarPosicion = 1
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.SoloLetras
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(41, 88)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(323, 20)
        Me.text_2.TabIndex = 4324330
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = "tiptarea"
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.SoloLetras
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Red
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(41, 88)
        Me.text_1.Name = "text_1"
        Me.text_1.ReadOnly = True
        Me.text_1.Size = New System.Drawing.Size(47, 20)
        Me.text_1.TabIndex = 4324329
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(12, 32)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx1.TabIndex = 4324332
        Me.LabelEx1.Text = "Tarea"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(12, 72)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx2.TabIndex = 4324333
        Me.LabelEx2.Text = "Tipo de Tarea"
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCancelar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(376, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 4324416
        '
        'TBtnCancelar
        '
        Me.TBtnCancelar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCancelar.Location = New System.Drawing.Point(71, 2)
        Me.TBtnCancelar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCancelar.Name = "TBtnCancelar"
        Me.TBtnCancelar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCancelar.Size = New System.Drawing.Size(70, 21)
        Me.TBtnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateCommon.Back.Image = My.Resources.Resources.delete2
        Me.TBtnCancelar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCancelar.TabIndex = 6
        Me.TBtnCancelar.Tag = "ENTRADA CAJA"
        Me.TBtnCancelar.Values.Text = "Cancelar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(7, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnAceptar.Size = New System.Drawing.Size(62, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = My.Resources.Resources.Copia_de_check2
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnAceptar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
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
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Tag = "ENTRADA CAJA"
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'AddTarea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(376, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.BtnBuscarTipTarea)
        Me.Controls.Add(Me.text_2)
        Me.Controls.Add(Me.text_1)
        Me.Controls.Add(Me.Btn_noNewTarea)
        Me.Controls.Add(Me.Btn_okNewTarea)
        Me.Controls.Add(Me.txt_Tarea_1)
        Me.Controls.Add(Me.txt_Tarea_0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddTarea"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nueva tarea"
        CType(Me.Btn_noNewTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_okNewTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Tarea_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txt_Tarea_1 As CLPTextBox.TextBoxEx
    Friend WithEvents Btn_noNewTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_okNewTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
