<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUbicacionPedido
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUbicacionPedido))
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl()
        Me.txtUbicacionPedido = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx66 = New CLPLabel.LabelEx()
        Me.TxtDesAlmacenero = New CLPTextBox.TextBoxEx()
        Me.txtIdAlamcenero = New CLPTextBox.TextBoxEx()
        Me.BtnPersonalAlmacen = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnPersonalAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl.Controls.Add(Me.LabelEx66)
        Me.PanelControl.Controls.Add(Me.TxtDesAlmacenero)
        Me.PanelControl.Controls.Add(Me.txtIdAlamcenero)
        Me.PanelControl.Controls.Add(Me.BtnPersonalAlmacen)
        Me.PanelControl.Controls.Add(Me.txtUbicacionPedido)
        Me.PanelControl.Controls.Add(Me.LabelEx1)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(292, 312)
        Me.PanelControl.TabIndex = 4324296
        '
        'txtUbicacionPedido
        '
        Me.txtUbicacionPedido.BackColor = System.Drawing.Color.White
        Me.txtUbicacionPedido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtUbicacionPedido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUbicacionPedido.CbBuscarEntidad = Nothing
        Me.txtUbicacionPedido.CbBuscarPosicion = CType(0, Byte)
        Me.txtUbicacionPedido.CbDecimals = CType(2, Byte)
        Me.txtUbicacionPedido.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtUbicacionPedido.CbEsRequerido = False
        Me.txtUbicacionPedido.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtUbicacionPedido.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Conmayusculas
        Me.txtUbicacionPedido.CbUserValues = Nothing
        Me.txtUbicacionPedido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtUbicacionPedido.ForeColor = System.Drawing.Color.Black
        Me.txtUbicacionPedido.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtUbicacionPedido.Location = New System.Drawing.Point(18, 78)
        Me.txtUbicacionPedido.MaxLength = 500
        Me.txtUbicacionPedido.Multiline = True
        Me.txtUbicacionPedido.Name = "txtUbicacionPedido"
        Me.txtUbicacionPedido.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUbicacionPedido.Size = New System.Drawing.Size(254, 214)
        Me.txtUbicacionPedido.TabIndex = 1
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(30, 60)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(184, 13)
        Me.LabelEx1.TabIndex = 0
        Me.LabelEx1.Text = "Ubicación del pedido preparado"
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(292, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.KryptonPanelToolBarFicha.TabIndex = 4324295
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.TBtnCerrar.Location = New System.Drawing.Point(73, 2)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCerrar.Size = New System.Drawing.Size(69, 21)
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 6
        Me.TBtnCerrar.Tag = "Cancelar"
        Me.TBtnCerrar.Values.Text = "Cancelar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(10, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnAceptar.Size = New System.Drawing.Size(58, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Tag = "Aceptar"
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(30, 10)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(239, 13)
        Me.LabelEx66.TabIndex = 10299
        Me.LabelEx66.Text = "Personal realizador y ubicador del pedido"
        '
        'TxtDesAlmacenero
        '
        Me.TxtDesAlmacenero.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesAlmacenero.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesAlmacenero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesAlmacenero.CbBuscarEntidad = "personal"
        Me.TxtDesAlmacenero.CbBuscarPosicion = CType(1, Byte)
        Me.TxtDesAlmacenero.CbDecimals = CType(2, Byte)
        Me.TxtDesAlmacenero.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesAlmacenero.CbEsRequerido = False
        Me.TxtDesAlmacenero.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.TxtDesAlmacenero.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.TxtDesAlmacenero.CbUserValues = Nothing
        Me.TxtDesAlmacenero.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesAlmacenero.ForeColor = System.Drawing.Color.Red
        Me.TxtDesAlmacenero.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesAlmacenero.Location = New System.Drawing.Point(52, 28)
        Me.TxtDesAlmacenero.Name = "TxtDesAlmacenero"
        Me.TxtDesAlmacenero.ReadOnly = True
        Me.TxtDesAlmacenero.Size = New System.Drawing.Size(220, 20)
        Me.TxtDesAlmacenero.TabIndex = 10298
        Me.TxtDesAlmacenero.Tag = "14"
        '
        'txtIdAlamcenero
        '
        Me.txtIdAlamcenero.BackColor = System.Drawing.Color.White
        Me.txtIdAlamcenero.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtIdAlamcenero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIdAlamcenero.CbBuscarEntidad = "personal"
        Me.txtIdAlamcenero.CbBuscarPosicion = CType(0, Byte)
        Me.txtIdAlamcenero.CbDecimals = CType(2, Byte)
        Me.txtIdAlamcenero.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtIdAlamcenero.CbEsRequerido = False
        Me.txtIdAlamcenero.CbFormat = CLPTextBox.tbFormats.Sin_formato
        Me.txtIdAlamcenero.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico_Conmayusculas
        Me.txtIdAlamcenero.CbUserValues = Nothing
        Me.txtIdAlamcenero.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtIdAlamcenero.ForeColor = System.Drawing.Color.Black
        Me.txtIdAlamcenero.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtIdAlamcenero.Location = New System.Drawing.Point(52, 28)
        Me.txtIdAlamcenero.Name = "txtIdAlamcenero"
        Me.txtIdAlamcenero.Size = New System.Drawing.Size(32, 20)
        Me.txtIdAlamcenero.TabIndex = 10297
        Me.txtIdAlamcenero.Tag = "9"
        '
        'BtnPersonalAlmacen
        '
        Me.BtnPersonalAlmacen.Location = New System.Drawing.Point(20, 27)
        Me.BtnPersonalAlmacen.Name = "BtnPersonalAlmacen"
        Me.BtnPersonalAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnPersonalAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonalAlmacen.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnPersonalAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonalAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnPersonalAlmacen.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonalAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonalAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.TabIndex = 10296
        Me.BtnPersonalAlmacen.Tag = "personal"
        Me.BtnPersonalAlmacen.Values.Text = ""
        '
        'frmUbicacionPedido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 337)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUbicacionPedido"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ubicación del Pedido"
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl.ResumeLayout(False)
        Me.PanelControl.PerformLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnPersonalAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtUbicacionPedido As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents TxtDesAlmacenero As CLPTextBox.TextBoxEx
    Friend WithEvents txtIdAlamcenero As CLPTextBox.TextBoxEx
    Friend WithEvents BtnPersonalAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
