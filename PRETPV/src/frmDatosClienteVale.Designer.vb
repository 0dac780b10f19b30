<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatosClienteVale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatosClienteVale))
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txt_dni = New CLPTextBox.TextBoxEx
        Me.txt_nomape = New CLPTextBox.TextBoxEx
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TextBoxEx1 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.TextBoxEx2 = New CLPTextBox.TextBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.TextBoxEx3 = New CLPTextBox.TextBoxEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.TextBoxEx10 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.TextBoxEx11 = New CLPTextBox.TextBoxEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.TextBoxEx12 = New CLPTextBox.TextBoxEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.BtnContinuar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.BtnContinuar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(14, 72)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx3.TabIndex = 3
        Me.LabelEx3.Text = "DNI"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(14, 33)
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
        Me.txt_dni.CbFormat = CLPTextBox.tbFormats.None
        Me.txt_dni.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumericoMayusculas
        Me.txt_dni.CbUserValues = Nothing
        Me.txt_dni.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_dni.ForeColor = System.Drawing.Color.Black
        Me.txt_dni.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_dni.Location = New System.Drawing.Point(11, 87)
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
        Me.txt_nomape.CbFormat = CLPTextBox.tbFormats.None
        Me.txt_nomape.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumericoMayusculas
        Me.txt_nomape.CbUserValues = Nothing
        Me.txt_nomape.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_nomape.ForeColor = System.Drawing.Color.Black
        Me.txt_nomape.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_nomape.Location = New System.Drawing.Point(11, 49)
        Me.txt_nomape.Name = "txt_nomape"
        Me.txt_nomape.Size = New System.Drawing.Size(280, 20)
        Me.txt_nomape.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.Lavender
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.PanelControl1.Controls.Add(Me.TextBoxEx1)
        Me.PanelControl1.Controls.Add(Me.LabelEx3)
        Me.PanelControl1.Controls.Add(Me.LabelEx13)
        Me.PanelControl1.Controls.Add(Me.LabelEx2)
        Me.PanelControl1.Controls.Add(Me.txt_dni)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx2)
        Me.PanelControl1.Controls.Add(Me.txt_nomape)
        Me.PanelControl1.Controls.Add(Me.LabelEx14)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx3)
        Me.PanelControl1.Controls.Add(Me.LabelEx20)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx10)
        Me.PanelControl1.Controls.Add(Me.LabelEx21)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx11)
        Me.PanelControl1.Controls.Add(Me.LabelEx22)
        Me.PanelControl1.Controls.Add(Me.TextBoxEx12)
        Me.PanelControl1.Controls.Add(Me.LabelEx23)
        Me.PanelControl1.Controls.Add(Me.KryptonPanel2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(304, 124)
        Me.PanelControl1.TabIndex = 4324302
        '
        'TextBoxEx1
        '
        Me.TextBoxEx1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx1.CbBuscarEntidad = Nothing
        Me.TextBoxEx1.CbBuscarPosicion = 0
        Me.TextBoxEx1.CbDecimals = CType(2, Byte)
        Me.TextBoxEx1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx1.CbEsRequerido = False
        Me.TextBoxEx1.CbFormat = CLPTextBox.tbFormats.None
        Me.TextBoxEx1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx1.CbUserValues = Nothing
        Me.TextBoxEx1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx1.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx1.Location = New System.Drawing.Point(261, 532)
        Me.TextBoxEx1.Name = "TextBoxEx1"
        Me.TextBoxEx1.ReadOnly = True
        Me.TextBoxEx1.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx1.TabIndex = 4324306
        Me.TextBoxEx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(197, 538)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx13.TabIndex = 4324305
        Me.LabelEx13.Text = "VALE DEV."
        '
        'TextBoxEx2
        '
        Me.TextBoxEx2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx2.CbBuscarEntidad = Nothing
        Me.TextBoxEx2.CbBuscarPosicion = 0
        Me.TextBoxEx2.CbDecimals = CType(2, Byte)
        Me.TextBoxEx2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx2.CbEsRequerido = False
        Me.TextBoxEx2.CbFormat = CLPTextBox.tbFormats.None
        Me.TextBoxEx2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx2.CbUserValues = Nothing
        Me.TextBoxEx2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx2.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx2.Location = New System.Drawing.Point(261, 500)
        Me.TextBoxEx2.Name = "TextBoxEx2"
        Me.TextBoxEx2.ReadOnly = True
        Me.TextBoxEx2.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx2.TabIndex = 4324304
        Me.TextBoxEx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(197, 506)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx14.TabIndex = 4324303
        Me.LabelEx14.Text = "VALE"
        '
        'TextBoxEx3
        '
        Me.TextBoxEx3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx3.CbBuscarEntidad = Nothing
        Me.TextBoxEx3.CbBuscarPosicion = 0
        Me.TextBoxEx3.CbDecimals = CType(2, Byte)
        Me.TextBoxEx3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx3.CbEsRequerido = False
        Me.TextBoxEx3.CbFormat = CLPTextBox.tbFormats.None
        Me.TextBoxEx3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx3.CbUserValues = Nothing
        Me.TextBoxEx3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx3.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx3.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx3.Location = New System.Drawing.Point(72, 532)
        Me.TextBoxEx3.Name = "TextBoxEx3"
        Me.TextBoxEx3.ReadOnly = True
        Me.TextBoxEx3.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx3.TabIndex = 4324302
        Me.TextBoxEx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(10, 538)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx20.TabIndex = 4324301
        Me.LabelEx20.Text = "TARJETA"
        '
        'TextBoxEx10
        '
        Me.TextBoxEx10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx10.CbBuscarEntidad = Nothing
        Me.TextBoxEx10.CbBuscarPosicion = 0
        Me.TextBoxEx10.CbDecimals = CType(2, Byte)
        Me.TextBoxEx10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx10.CbEsRequerido = False
        Me.TextBoxEx10.CbFormat = CLPTextBox.tbFormats.None
        Me.TextBoxEx10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx10.CbUserValues = Nothing
        Me.TextBoxEx10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx10.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx10.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx10.Location = New System.Drawing.Point(72, 500)
        Me.TextBoxEx10.Name = "TextBoxEx10"
        Me.TextBoxEx10.ReadOnly = True
        Me.TextBoxEx10.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx10.TabIndex = 4324300
        Me.TextBoxEx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(10, 506)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx21.TabIndex = 4324299
        Me.LabelEx21.Text = "EFECTIVO"
        '
        'TextBoxEx11
        '
        Me.TextBoxEx11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx11.CbBuscarEntidad = Nothing
        Me.TextBoxEx11.CbBuscarPosicion = 0
        Me.TextBoxEx11.CbDecimals = CType(2, Byte)
        Me.TextBoxEx11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx11.CbEsRequerido = False
        Me.TextBoxEx11.CbFormat = CLPTextBox.tbFormats.None
        Me.TextBoxEx11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx11.CbUserValues = Nothing
        Me.TextBoxEx11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx11.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx11.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx11.Location = New System.Drawing.Point(458, 532)
        Me.TextBoxEx11.Name = "TextBoxEx11"
        Me.TextBoxEx11.ReadOnly = True
        Me.TextBoxEx11.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx11.TabIndex = 4324298
        Me.TextBoxEx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(403, 538)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx22.TabIndex = 4324297
        Me.LabelEx22.Text = "CAMBIO"
        '
        'TextBoxEx12
        '
        Me.TextBoxEx12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx12.CbBuscarEntidad = Nothing
        Me.TextBoxEx12.CbBuscarPosicion = 0
        Me.TextBoxEx12.CbDecimals = CType(2, Byte)
        Me.TextBoxEx12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx12.CbEsRequerido = False
        Me.TextBoxEx12.CbFormat = CLPTextBox.tbFormats.None
        Me.TextBoxEx12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.TextBoxEx12.CbUserValues = Nothing
        Me.TextBoxEx12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEx12.ForeColor = System.Drawing.Color.Red
        Me.TextBoxEx12.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx12.Location = New System.Drawing.Point(458, 500)
        Me.TextBoxEx12.Name = "TextBoxEx12"
        Me.TextBoxEx12.ReadOnly = True
        Me.TextBoxEx12.Size = New System.Drawing.Size(118, 26)
        Me.TextBoxEx12.TabIndex = 4324296
        Me.TextBoxEx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(412, 506)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx23.TabIndex = 4324295
        Me.LabelEx23.Text = "TOTAL"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.BtnContinuar)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel2.Size = New System.Drawing.Size(298, 25)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanel2.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanel2.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanel2.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SplitPanel2007
        Me.KryptonPanel2.TabIndex = 4324283
        '
        'BtnContinuar
        '
        Me.BtnContinuar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnContinuar.Location = New System.Drawing.Point(7, 2)
        Me.BtnContinuar.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnContinuar.Name = "BtnContinuar"
        Me.BtnContinuar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnContinuar.Size = New System.Drawing.Size(87, 21)
        Me.BtnContinuar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnContinuar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnContinuar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnContinuar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnContinuar.StateCommon.Back.Image = CType(resources.GetObject("BtnContinuar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnContinuar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnContinuar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnContinuar.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnContinuar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnContinuar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnContinuar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnContinuar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnContinuar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnContinuar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnContinuar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnContinuar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnContinuar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnContinuar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnContinuar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnContinuar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnContinuar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnContinuar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnContinuar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnContinuar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnContinuar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnContinuar.TabIndex = 5
        Me.BtnContinuar.Tag = "Cerrar"
        Me.BtnContinuar.Values.Text = "CONTINUAR"
        '
        'frmDatosClienteVale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 124)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatosClienteVale"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduzca los datos del cliente"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.BtnContinuar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents txt_dni As CLPTextBox.TextBoxEx
    Friend WithEvents txt_nomape As CLPTextBox.TextBoxEx
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextBoxEx1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx3 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx11 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents TextBoxEx12 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Protected WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents BtnContinuar As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
