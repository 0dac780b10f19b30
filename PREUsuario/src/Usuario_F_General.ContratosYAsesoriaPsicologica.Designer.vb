Partial Public Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Usuario_F_General))
        '
        'txtusuaccion_1
        '
        Me.txtusuaccion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuaccion_1.Location = New System.Drawing.Point(179, 22)
        Me.txtusuaccion_1.Name = "txtusuaccion_1"
        Me.txtusuaccion_1.ReadOnly = True
        Me.txtusuaccion_1.Size = New System.Drawing.Size(23, 20)
        Me.txtusuaccion_1.TabIndex = 212
        Me.txtusuaccion_1.Tag = "1"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(232, 24)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx64.TabIndex = 209
        Me.LabelEx64.Text = "Acción"
        '
        'BtnUsuario
        '
        Me.BtnUsuario.Location = New System.Drawing.Point(151, 37)
        Me.BtnUsuario.Name = "BtnUsuario"
        Me.BtnUsuario.Size = New System.Drawing.Size(26, 21)
        Me.BtnUsuario.StateDisabled.Back.Image = CType(resources.GetObject("BtnUsuario.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnUsuario.StateNormal.Back.Image = CType(resources.GetObject("BtnUsuario.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnUsuario.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnUsuario.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnUsuario.StateNormal.Border.Image = CType(resources.GetObject("BtnUsuario.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnUsuario.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnUsuario.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnUsuario.StatePressed.Back.Image = CType(resources.GetObject("BtnUsuario.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnUsuario.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnUsuario.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnUsuario.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnUsuario.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnUsuario.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateTracking.Back.Image = CType(resources.GetObject("BtnUsuario.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnUsuario.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnUsuario.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnUsuario.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnUsuario.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnUsuario.TabIndex = 123132115
        Me.BtnUsuario.Tag = "usuario"
        Me.ToolTip1.SetToolTip(Me.BtnUsuario, "Buscar Usuarios")
        Me.BtnUsuario.Values.Text = ""
        '
        'UiTabPage16
        '
        Me.UiTabPage16.Controls.Add(Me.chkusucontrato_7)
        Me.UiTabPage16.Controls.Add(Me.txtusucontrato_4)
        Me.UiTabPage16.Controls.Add(Me.LabelEx14)
        Me.UiTabPage16.Controls.Add(Me.cmbusucontrato_6)
        Me.UiTabPage16.Controls.Add(Me.cmbusucontrato_5)
        Me.UiTabPage16.Controls.Add(Me.LabelEx16)
        Me.UiTabPage16.Controls.Add(Me.LabelEx20)
        Me.UiTabPage16.Controls.Add(Me.txtusucontrato_3)
        Me.UiTabPage16.Controls.Add(Me.LabelEx3)
        Me.UiTabPage16.Controls.Add(Me.txtusucontrato_2)
        Me.UiTabPage16.Controls.Add(Me.LabelEx12)
        Me.UiTabPage16.Controls.Add(Me.LabelEx1)
        Me.UiTabPage16.Controls.Add(Me.ShapeContainer6)
        Me.UiTabPage16.Controls.Add(Me.txtusucontrato_1)
        Me.UiTabPage16.Controls.Add(Me.txtusucontrato_0)
        Me.UiTabPage16.Key = "usucontrato"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(970, 457)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "375"
        Me.UiTabPage16.Text = "Contratos"
        '
        'chkusucontrato_7
        '
        Me.chkusucontrato_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusucontrato_7.Location = New System.Drawing.Point(541, 24)
        Me.chkusucontrato_7.Name = "chkusucontrato_7"
        Me.chkusucontrato_7.Size = New System.Drawing.Size(76, 23)
        Me.chkusucontrato_7.TabIndex = 5
        Me.chkusucontrato_7.Tag = "7"
        Me.chkusucontrato_7.Text = "PYME"
        Me.chkusucontrato_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtusucontrato_4
        '
        Me.txtusucontrato_4.BackColor = System.Drawing.Color.White
        Me.txtusucontrato_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontrato_4.CbBuscarEntidad = Nothing
        Me.txtusucontrato_4.CbBuscarPosicion = 0
        Me.txtusucontrato_4.CbDecimals = CType(2, Byte)
        Me.txtusucontrato_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontrato_4.CbEsRequerido = False
        Me.txtusucontrato_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusucontrato_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusucontrato_4.CbUserValues = Nothing
        Me.txtusucontrato_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontrato_4.ForeColor = System.Drawing.Color.Black
        Me.txtusucontrato_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontrato_4.Location = New System.Drawing.Point(11, 118)
        Me.txtusucontrato_4.Name = "txtusucontrato_4"
        Me.txtusucontrato_4.Size = New System.Drawing.Size(600, 20)
        Me.txtusucontrato_4.TabIndex = 4
        Me.txtusucontrato_4.Tag = "4"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(11, 102)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(109, 13)
        Me.LabelEx14.TabIndex = 245264
        Me.LabelEx14.Text = "Objeto de Trabajo"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusucontrato_6
        '
        Me.cmbusucontrato_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusucontrato_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusucontrato_6.BackColor = System.Drawing.Color.White
        Me.cmbusucontrato_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusucontrato_6.CbBuscarEntidad = "tipjornada"
        Me.cmbusucontrato_6.CbBuscarPosicion = 0
        Me.cmbusucontrato_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusucontrato_6.ContextMenuStrip = Me.CMCombo
        Me.cmbusucontrato_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusucontrato_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusucontrato_6.ForeColor = System.Drawing.Color.Black
        Me.cmbusucontrato_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusucontrato_6.FormattingEnabled = True
        Me.cmbusucontrato_6.Location = New System.Drawing.Point(199, 77)
        Me.cmbusucontrato_6.Name = "cmbusucontrato_6"
        Me.cmbusucontrato_6.Size = New System.Drawing.Size(182, 21)
        Me.cmbusucontrato_6.TabIndex = 3
        Me.cmbusucontrato_6.Tag = "6"
        '
        'cmbusucontrato_5
        '
        Me.cmbusucontrato_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusucontrato_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusucontrato_5.BackColor = System.Drawing.Color.White
        Me.cmbusucontrato_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusucontrato_5.CbBuscarEntidad = "tipcontrato"
        Me.cmbusucontrato_5.CbBuscarPosicion = 0
        Me.cmbusucontrato_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusucontrato_5.ContextMenuStrip = Me.CMCombo
        Me.cmbusucontrato_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusucontrato_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusucontrato_5.ForeColor = System.Drawing.Color.Black
        Me.cmbusucontrato_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusucontrato_5.FormattingEnabled = True
        Me.cmbusucontrato_5.Location = New System.Drawing.Point(11, 77)
        Me.cmbusucontrato_5.Name = "cmbusucontrato_5"
        Me.cmbusucontrato_5.Size = New System.Drawing.Size(182, 21)
        Me.cmbusucontrato_5.TabIndex = 2
        Me.cmbusucontrato_5.Tag = "5"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(196, 60)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx16.TabIndex = 245263
        Me.LabelEx16.Text = "Jornada"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(8, 60)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx20.TabIndex = 245262
        Me.LabelEx20.Text = "Contrato"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusucontrato_3
        '
        Me.txtusucontrato_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_3.Checked = False
        Me.txtusucontrato_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontrato_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontrato_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusucontrato_3.Location = New System.Drawing.Point(189, 30)
        Me.txtusucontrato_3.Name = "txtusucontrato_3"
        Me.txtusucontrato_3.ShowCheckBox = True
        Me.txtusucontrato_3.Size = New System.Drawing.Size(116, 20)
        Me.txtusucontrato_3.TabIndex = 1
        Me.txtusucontrato_3.Tag = "3"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(150, 34)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(38, 13)
        Me.LabelEx3.TabIndex = 218
        Me.LabelEx3.Text = "Baja :"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusucontrato_2
        '
        Me.txtusucontrato_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontrato_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontrato_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusucontrato_2.Location = New System.Drawing.Point(50, 30)
        Me.txtusucontrato_2.Name = "txtusucontrato_2"
        Me.txtusucontrato_2.Size = New System.Drawing.Size(94, 20)
        Me.txtusucontrato_2.TabIndex = 0
        Me.txtusucontrato_2.Tag = "2"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(13, 10)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx12.TabIndex = 218
        Me.LabelEx12.Text = "Fecha"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(12, 34)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx1.TabIndex = 218
        Me.LabelEx1.Text = "Alta :"
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape7})
        Me.ShapeContainer6.Size = New System.Drawing.Size(970, 457)
        Me.ShapeContainer6.TabIndex = 219
        Me.ShapeContainer6.TabStop = False
        '
        'RectangleShape8
        '
        Me.RectangleShape8.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape8.Location = New System.Drawing.Point(538, 21)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(81, 27)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Location = New System.Drawing.Point(8, 17)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(300, 39)
        '
        'txtusucontrato_1
        '
        Me.txtusucontrato_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontrato_1.CbBuscarEntidad = Nothing
        Me.txtusucontrato_1.CbBuscarPosicion = 0
        Me.txtusucontrato_1.CbDecimals = CType(2, Byte)
        Me.txtusucontrato_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontrato_1.CbEsRequerido = False
        Me.txtusucontrato_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusucontrato_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusucontrato_1.CbUserValues = Nothing
        Me.txtusucontrato_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontrato_1.ForeColor = System.Drawing.Color.Red
        Me.txtusucontrato_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontrato_1.Location = New System.Drawing.Point(348, 118)
        Me.txtusucontrato_1.Name = "txtusucontrato_1"
        Me.txtusucontrato_1.ReadOnly = True
        Me.txtusucontrato_1.Size = New System.Drawing.Size(23, 20)
        Me.txtusucontrato_1.TabIndex = 216
        Me.txtusucontrato_1.Tag = "1"
        '
        'txtusucontrato_0
        '
        Me.txtusucontrato_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontrato_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontrato_0.CbBuscarEntidad = Nothing
        Me.txtusucontrato_0.CbBuscarPosicion = 0
        Me.txtusucontrato_0.CbDecimals = CType(2, Byte)
        Me.txtusucontrato_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontrato_0.CbEsRequerido = False
        Me.txtusucontrato_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusucontrato_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusucontrato_0.CbUserValues = Nothing
        Me.txtusucontrato_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontrato_0.ForeColor = System.Drawing.Color.Red
        Me.txtusucontrato_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontrato_0.Location = New System.Drawing.Point(319, 118)
        Me.txtusucontrato_0.Name = "txtusucontrato_0"
        Me.txtusucontrato_0.ReadOnly = True
        Me.txtusucontrato_0.Size = New System.Drawing.Size(23, 20)
        Me.txtusucontrato_0.TabIndex = 216
        Me.txtusucontrato_0.Tag = "0"
        '
        'UiTabPage17
        '
        Me.UiTabPage17.Controls.Add(Me.cmbusuasesoriapsicologica_9)
        Me.UiTabPage17.Controls.Add(Me.LabelEx62)
        Me.UiTabPage17.Controls.Add(Me.cmbusuasesoriapsicologica_7)
        Me.UiTabPage17.Controls.Add(Me.cmbusuasesoriapsicologica_5)
        Me.UiTabPage17.Controls.Add(Me.cmbusuasesoriapsicologica_3)
        Me.UiTabPage17.Controls.Add(Me.LabelEx43)
        Me.UiTabPage17.Controls.Add(Me.LabelEx29)
        Me.UiTabPage17.Controls.Add(Me.cmbusuasesoriapsicologica_8)
        Me.UiTabPage17.Controls.Add(Me.chkusuasesoriapsicologica_4)
        Me.UiTabPage17.Controls.Add(Me.LabelEx26)
        Me.UiTabPage17.Controls.Add(Me.txtusuasesoriapsicologica_6)
        Me.UiTabPage17.Controls.Add(Me.LabelEx22)
        Me.UiTabPage17.Controls.Add(Me.LabelEx21)
        Me.UiTabPage17.Controls.Add(Me.txtusuasesoriapsicologica_2)
        Me.UiTabPage17.Controls.Add(Me.LabelEx17)
        Me.UiTabPage17.Controls.Add(Me.txtusuasesoriapsicologica_1)
        Me.UiTabPage17.Controls.Add(Me.txtusuasesoriapsicologica_0)
        Me.UiTabPage17.Controls.Add(Me.ShapeContainer7)
        Me.UiTabPage17.Key = "usuasesoriapsicologica"
        Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage17.Name = "UiTabPage17"
        Me.UiTabPage17.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage17.TabIndex = 22
        Me.UiTabPage17.Tag = "270"
        Me.UiTabPage17.Text = "Apoyo Psicológica"
        '
        'cmbusuasesoriapsicologica_9
        '
        Me.cmbusuasesoriapsicologica_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriapsicologica_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriapsicologica_9.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriapsicologica_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriapsicologica_9.CbBuscarEntidad = "tipseguimiento"
        Me.cmbusuasesoriapsicologica_9.CbBuscarPosicion = 0
        Me.cmbusuasesoriapsicologica_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuasesoriapsicologica_9.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriapsicologica_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriapsicologica_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriapsicologica_9.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriapsicologica_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriapsicologica_9.FormattingEnabled = True
        Me.cmbusuasesoriapsicologica_9.Location = New System.Drawing.Point(332, 82)
        Me.cmbusuasesoriapsicologica_9.Name = "cmbusuasesoriapsicologica_9"
        Me.cmbusuasesoriapsicologica_9.Size = New System.Drawing.Size(185, 21)
        Me.cmbusuasesoriapsicologica_9.TabIndex = 5
        Me.cmbusuasesoriapsicologica_9.Tag = "9"
        '
        'LabelEx62
        '
        Me.LabelEx62.AutoSize = True
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(332, 67)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx62.TabIndex = 245266
        Me.LabelEx62.Text = "Seguimiento"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuasesoriapsicologica_7
        '
        Me.cmbusuasesoriapsicologica_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriapsicologica_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriapsicologica_7.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriapsicologica_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriapsicologica_7.CbBuscarEntidad = "tipderivadopor"
        Me.cmbusuasesoriapsicologica_7.CbBuscarPosicion = 0
        Me.cmbusuasesoriapsicologica_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuasesoriapsicologica_7.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriapsicologica_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriapsicologica_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriapsicologica_7.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriapsicologica_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriapsicologica_7.FormattingEnabled = True
        Me.cmbusuasesoriapsicologica_7.Location = New System.Drawing.Point(192, 82)
        Me.cmbusuasesoriapsicologica_7.Name = "cmbusuasesoriapsicologica_7"
        Me.cmbusuasesoriapsicologica_7.Size = New System.Drawing.Size(136, 21)
        Me.cmbusuasesoriapsicologica_7.TabIndex = 4
        Me.cmbusuasesoriapsicologica_7.Tag = "7"
        '
        'cmbusuasesoriapsicologica_5
        '
        Me.cmbusuasesoriapsicologica_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriapsicologica_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriapsicologica_5.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriapsicologica_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriapsicologica_5.CbBuscarEntidad = "tipatencionpersonalizada"
        Me.cmbusuasesoriapsicologica_5.CbBuscarPosicion = 0
        Me.cmbusuasesoriapsicologica_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuasesoriapsicologica_5.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriapsicologica_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriapsicologica_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriapsicologica_5.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriapsicologica_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriapsicologica_5.FormattingEnabled = True
        Me.cmbusuasesoriapsicologica_5.Location = New System.Drawing.Point(15, 83)
        Me.cmbusuasesoriapsicologica_5.Name = "cmbusuasesoriapsicologica_5"
        Me.cmbusuasesoriapsicologica_5.Size = New System.Drawing.Size(172, 21)
        Me.cmbusuasesoriapsicologica_5.TabIndex = 3
        Me.cmbusuasesoriapsicologica_5.Tag = "5"
        '
        'cmbusuasesoriapsicologica_3
        '
        Me.cmbusuasesoriapsicologica_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriapsicologica_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriapsicologica_3.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriapsicologica_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriapsicologica_3.CbBuscarEntidad = "tipsesion"
        Me.cmbusuasesoriapsicologica_3.CbBuscarPosicion = 0
        Me.cmbusuasesoriapsicologica_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuasesoriapsicologica_3.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriapsicologica_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriapsicologica_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriapsicologica_3.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriapsicologica_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriapsicologica_3.FormattingEnabled = True
        Me.cmbusuasesoriapsicologica_3.Location = New System.Drawing.Point(13, 44)
        Me.cmbusuasesoriapsicologica_3.Name = "cmbusuasesoriapsicologica_3"
        Me.cmbusuasesoriapsicologica_3.Size = New System.Drawing.Size(121, 21)
        Me.cmbusuasesoriapsicologica_3.TabIndex = 1
        Me.cmbusuasesoriapsicologica_3.Tag = "3"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(136, 27)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx43.TabIndex = 245266
        Me.LabelEx43.Text = "Derivación a:"
        Me.LabelEx43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(13, 27)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx29.TabIndex = 245266
        Me.LabelEx29.Text = "Tipo de Sesión"
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuasesoriapsicologica_8
        '
        Me.cmbusuasesoriapsicologica_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriapsicologica_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriapsicologica_8.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriapsicologica_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriapsicologica_8.CbBuscarEntidad = "tipderivacion"
        Me.cmbusuasesoriapsicologica_8.CbBuscarPosicion = 0
        Me.cmbusuasesoriapsicologica_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuasesoriapsicologica_8.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriapsicologica_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriapsicologica_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriapsicologica_8.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriapsicologica_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriapsicologica_8.FormattingEnabled = True
        Me.cmbusuasesoriapsicologica_8.Location = New System.Drawing.Point(138, 44)
        Me.cmbusuasesoriapsicologica_8.Name = "cmbusuasesoriapsicologica_8"
        Me.cmbusuasesoriapsicologica_8.Size = New System.Drawing.Size(189, 21)
        Me.cmbusuasesoriapsicologica_8.TabIndex = 2
        Me.cmbusuasesoriapsicologica_8.Tag = "8"
        '
        'chkusuasesoriapsicologica_4
        '
        Me.chkusuasesoriapsicologica_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuasesoriapsicologica_4.Location = New System.Drawing.Point(522, 11)
        Me.chkusuasesoriapsicologica_4.Name = "chkusuasesoriapsicologica_4"
        Me.chkusuasesoriapsicologica_4.Size = New System.Drawing.Size(76, 23)
        Me.chkusuasesoriapsicologica_4.TabIndex = 7
        Me.chkusuasesoriapsicologica_4.Tag = "4"
        Me.chkusuasesoriapsicologica_4.Text = "Acude"
        Me.chkusuasesoriapsicologica_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(192, 67)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx26.TabIndex = 245266
        Me.LabelEx26.Text = "Derivado Por "
        Me.LabelEx26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuasesoriapsicologica_6
        '
        Me.txtusuasesoriapsicologica_6.BackColor = System.Drawing.Color.White
        Me.txtusuasesoriapsicologica_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriapsicologica_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriapsicologica_6.CbBuscarEntidad = Nothing
        Me.txtusuasesoriapsicologica_6.CbBuscarPosicion = 0
        Me.txtusuasesoriapsicologica_6.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriapsicologica_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriapsicologica_6.CbEsRequerido = False
        Me.txtusuasesoriapsicologica_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriapsicologica_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuasesoriapsicologica_6.CbUserValues = Nothing
        Me.txtusuasesoriapsicologica_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriapsicologica_6.ForeColor = System.Drawing.Color.Black
        Me.txtusuasesoriapsicologica_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriapsicologica_6.Location = New System.Drawing.Point(13, 124)
        Me.txtusuasesoriapsicologica_6.Multiline = True
        Me.txtusuasesoriapsicologica_6.Name = "txtusuasesoriapsicologica_6"
        Me.txtusuasesoriapsicologica_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuasesoriapsicologica_6.Size = New System.Drawing.Size(589, 111)
        Me.txtusuasesoriapsicologica_6.TabIndex = 6
        Me.txtusuasesoriapsicologica_6.Tag = "6"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(13, 108)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx22.TabIndex = 245266
        Me.LabelEx22.Text = "Observaciones"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(15, 68)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(139, 13)
        Me.LabelEx21.TabIndex = 245266
        Me.LabelEx21.Text = "Atención Personalizada"
        Me.LabelEx21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuasesoriapsicologica_2
        '
        Me.txtusuasesoriapsicologica_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriapsicologica_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriapsicologica_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriapsicologica_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuasesoriapsicologica_2.Location = New System.Drawing.Point(119, 5)
        Me.txtusuasesoriapsicologica_2.Name = "txtusuasesoriapsicologica_2"
        Me.txtusuasesoriapsicologica_2.Size = New System.Drawing.Size(94, 20)
        Me.txtusuasesoriapsicologica_2.TabIndex = 0
        Me.txtusuasesoriapsicologica_2.Tag = "2"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(3, 8)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx17.TabIndex = 10194
        Me.LabelEx17.Text = "Fecha de Atención : "
        Me.LabelEx17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuasesoriapsicologica_1
        '
        Me.txtusuasesoriapsicologica_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriapsicologica_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriapsicologica_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriapsicologica_1.CbBuscarEntidad = "MatCli"
        Me.txtusuasesoriapsicologica_1.CbBuscarPosicion = 0
        Me.txtusuasesoriapsicologica_1.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriapsicologica_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriapsicologica_1.CbEsRequerido = False
        Me.txtusuasesoriapsicologica_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriapsicologica_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuasesoriapsicologica_1.CbUserValues = Nothing
        Me.txtusuasesoriapsicologica_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriapsicologica_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuasesoriapsicologica_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriapsicologica_1.Location = New System.Drawing.Point(407, 124)
        Me.txtusuasesoriapsicologica_1.Name = "txtusuasesoriapsicologica_1"
        Me.txtusuasesoriapsicologica_1.ReadOnly = True
        Me.txtusuasesoriapsicologica_1.Size = New System.Drawing.Size(24, 20)
        Me.txtusuasesoriapsicologica_1.TabIndex = 10190
        Me.txtusuasesoriapsicologica_1.Tag = "1"
        '
        'txtusuasesoriapsicologica_0
        '
        Me.txtusuasesoriapsicologica_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriapsicologica_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriapsicologica_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriapsicologica_0.CbBuscarEntidad = Nothing
        Me.txtusuasesoriapsicologica_0.CbBuscarPosicion = 0
        Me.txtusuasesoriapsicologica_0.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriapsicologica_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriapsicologica_0.CbEsRequerido = False
        Me.txtusuasesoriapsicologica_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriapsicologica_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuasesoriapsicologica_0.CbUserValues = Nothing
        Me.txtusuasesoriapsicologica_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriapsicologica_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuasesoriapsicologica_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriapsicologica_0.Location = New System.Drawing.Point(377, 124)
        Me.txtusuasesoriapsicologica_0.Name = "txtusuasesoriapsicologica_0"
        Me.txtusuasesoriapsicologica_0.ReadOnly = True
        Me.txtusuasesoriapsicologica_0.Size = New System.Drawing.Size(24, 20)
        Me.txtusuasesoriapsicologica_0.TabIndex = 10187
        Me.txtusuasesoriapsicologica_0.Tag = "0"
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape9})
        Me.ShapeContainer7.Size = New System.Drawing.Size(1022, 455)
        Me.ShapeContainer7.TabIndex = 245268
        Me.ShapeContainer7.TabStop = False
        '
        'RectangleShape9
        '
        Me.RectangleShape9.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape9.Location = New System.Drawing.Point(517, 9)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(84, 26)
        '
        'UiTabPage18
        '
        Me.UiTabPage18.Controls.Add(Me.txtusuasesoriajuridica_15)
        Me.UiTabPage18.Controls.Add(Me.txtusuasesoriajuridica_14)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_12)
        Me.UiTabPage18.Controls.Add(Me.LabelEx69)
        Me.UiTabPage18.Controls.Add(Me.LabelEx49)
        Me.UiTabPage18.Controls.Add(Me.LabelEx119)
        Me.UiTabPage18.Controls.Add(Me.LabelEx77)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_16)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_13)
        Me.UiTabPage18.Controls.Add(Me.LabelEx79)
        Me.UiTabPage18.Controls.Add(Me.txtusuasesoriajuridica_2)
        Me.UiTabPage18.Controls.Add(Me.txtusuasesoriajuridica_1)
    End Sub

End Class
