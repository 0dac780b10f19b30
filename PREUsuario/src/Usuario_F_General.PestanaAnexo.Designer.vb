Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Usuario_F_General))
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.True
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAvisos.Values.Text = "Avisos"
        Me.TBtnAvisos.Visible = False
        Me.TDBGridBTN.FetchRowStyles = False
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(209, 168)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        Me.UiTabPage1.Controls.Add(Me.LabelEx135)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_28)
        Me.UiTabPage1.Controls.Add(Me.LabelEx132)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_27)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_25)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_26)
        Me.UiTabPage1.Controls.Add(Me.LabelEx130)
        Me.UiTabPage1.Controls.Add(Me.LabelEx131)
        Me.UiTabPage1.Controls.Add(Me.LabelEx125)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_24)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_23)
        Me.UiTabPage1.Controls.Add(Me.LabelEx124)
        Me.UiTabPage1.Controls.Add(Me.chkusuanexo_22)
        Me.UiTabPage1.Controls.Add(Me.chkusuanexo_21)
        Me.UiTabPage1.Controls.Add(Me.LabelEx123)
        Me.UiTabPage1.Controls.Add(Me.LabelEx122)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx121)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_19)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_18)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_17)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_16)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_15)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_14)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_13)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_12)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_11)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_10)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_9)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_8)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_7)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_6)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_5)
        Me.UiTabPage1.Controls.Add(Me.cmbusuanexo_4)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx65)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx54)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx53)
        Me.UiTabPage1.Controls.Add(Me.LabelEx51)
        Me.UiTabPage1.Controls.Add(Me.LabelEx18)
        Me.UiTabPage1.Controls.Add(Me.LabelEx50)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx48)
        Me.UiTabPage1.Controls.Add(Me.LabelEx35)
        Me.UiTabPage1.Controls.Add(Me.LabelEx47)
        Me.UiTabPage1.Controls.Add(Me.LabelEx45)
        Me.UiTabPage1.Controls.Add(Me.LabelEx40)
        Me.UiTabPage1.Controls.Add(Me.LabelEx28)
        Me.UiTabPage1.Controls.Add(Me.LabelEx27)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.txtusuanexo_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Key = "usuanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage1.TabIndex = 0
        Me.UiTabPage1.Tag = "225"
        Me.UiTabPage1.Text = "Anexo"
        Me.LabelEx135.AutoSize = True
        Me.LabelEx135.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx135.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx135.Location = New System.Drawing.Point(261, 232)
        Me.LabelEx135.Name = "LabelEx135"
        Me.LabelEx135.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx135.TabIndex = 127
        Me.LabelEx135.Text = "Certificados"
        Me.LabelEx135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtusuanexo_28.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_28.CbBuscarEntidad = Nothing
        Me.txtusuanexo_28.CbBuscarPosicion = 0
        Me.txtusuanexo_28.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_28.CbEsRequerido = False
        Me.txtusuanexo_28.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_28.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_28.CbUserValues = Nothing
        Me.txtusuanexo_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_28.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_28.Location = New System.Drawing.Point(262, 248)
        Me.txtusuanexo_28.Multiline = True
        Me.txtusuanexo_28.Name = "txtusuanexo_28"
        Me.txtusuanexo_28.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuanexo_28.Size = New System.Drawing.Size(245, 58)
        Me.txtusuanexo_28.TabIndex = 126
        Me.txtusuanexo_28.Tag = "28"
        Me.LabelEx132.AutoSize = True
        Me.LabelEx132.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx132.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx132.Location = New System.Drawing.Point(522, 225)
        Me.LabelEx132.Name = "LabelEx132"
        Me.LabelEx132.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx132.TabIndex = 125
        Me.LabelEx132.Text = "Fecha Inserción"
        Me.LabelEx132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtusuanexo_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_27.Checked = False
        Me.txtusuanexo_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_27.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuanexo_27.Location = New System.Drawing.Point(621, 221)
        Me.txtusuanexo_27.Name = "txtusuanexo_27"
        Me.txtusuanexo_27.ShowCheckBox = True
        Me.txtusuanexo_27.Size = New System.Drawing.Size(128, 20)
        Me.txtusuanexo_27.TabIndex = 24
        Me.txtusuanexo_27.Tag = "27"
        Me.txtusuanexo_25.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_25.CbBuscarEntidad = Nothing
        Me.txtusuanexo_25.CbBuscarPosicion = 0
        Me.txtusuanexo_25.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_25.CbEsRequerido = False
        Me.txtusuanexo_25.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_25.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_25.CbUserValues = Nothing
        Me.txtusuanexo_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_25.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_25.Location = New System.Drawing.Point(621, 244)
        Me.txtusuanexo_25.MaxLength = 200
        Me.txtusuanexo_25.Name = "txtusuanexo_25"
        Me.txtusuanexo_25.Size = New System.Drawing.Size(128, 20)
        Me.txtusuanexo_25.TabIndex = 25
        Me.txtusuanexo_25.Tag = "25"
        Me.cmbusuanexo_26.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_26.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_26.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_26.CbBuscarEntidad = "tipsectoreco"
        Me.cmbusuanexo_26.CbBuscarPosicion = 0
        Me.cmbusuanexo_26.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_26.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_26.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_26.FormattingEnabled = True
        Me.cmbusuanexo_26.Location = New System.Drawing.Point(621, 269)
        Me.cmbusuanexo_26.Name = "cmbusuanexo_26"
        Me.cmbusuanexo_26.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_26.TabIndex = 26
        Me.cmbusuanexo_26.Tag = "26"
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        Me.LabelEx130.AutoSize = True
        Me.LabelEx130.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx130.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx130.Location = New System.Drawing.Point(522, 272)
        Me.LabelEx130.Name = "LabelEx130"
        Me.LabelEx130.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx130.TabIndex = 121
        Me.LabelEx130.Text = "Sector Empresa"
        Me.LabelEx130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx131.AutoSize = True
        Me.LabelEx131.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx131.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx131.Location = New System.Drawing.Point(562, 248)
        Me.LabelEx131.Name = "LabelEx131"
        Me.LabelEx131.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx131.TabIndex = 120
        Me.LabelEx131.Text = "Empresa"
        Me.LabelEx131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx125.AutoSize = True
        Me.LabelEx125.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx125.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx125.Location = New System.Drawing.Point(9, 231)
        Me.LabelEx125.Name = "LabelEx125"
        Me.LabelEx125.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx125.TabIndex = 104
        Me.LabelEx125.Text = "Observaciones"
        Me.LabelEx125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtusuanexo_24.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_24.CbBuscarEntidad = Nothing
        Me.txtusuanexo_24.CbBuscarPosicion = 0
        Me.txtusuanexo_24.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_24.CbEsRequerido = False
        Me.txtusuanexo_24.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_24.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_24.CbUserValues = Nothing
        Me.txtusuanexo_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_24.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_24.Location = New System.Drawing.Point(11, 247)
        Me.txtusuanexo_24.Multiline = True
        Me.txtusuanexo_24.Name = "txtusuanexo_24"
        Me.txtusuanexo_24.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuanexo_24.Size = New System.Drawing.Size(245, 58)
        Me.txtusuanexo_24.TabIndex = 15
        Me.txtusuanexo_24.Tag = "24"
        Me.cmbusuanexo_23.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_23.CbBuscarEntidad = "tipcaracteristicasector"
        Me.cmbusuanexo_23.CbBuscarPosicion = 0
        Me.cmbusuanexo_23.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_23.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_23.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_23.FormattingEnabled = True
        Me.cmbusuanexo_23.Location = New System.Drawing.Point(13, 205)
        Me.cmbusuanexo_23.Name = "cmbusuanexo_23"
        Me.cmbusuanexo_23.Size = New System.Drawing.Size(486, 21)
        Me.cmbusuanexo_23.TabIndex = 14
        Me.cmbusuanexo_23.Tag = "23"
        Me.LabelEx124.AutoSize = True
        Me.LabelEx124.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx124.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx124.Location = New System.Drawing.Point(9, 189)
        Me.LabelEx124.Name = "LabelEx124"
        Me.LabelEx124.Size = New System.Drawing.Size(152, 13)
        Me.LabelEx124.TabIndex = 104
        Me.LabelEx124.Text = "Caracteristicas del Sector"
        Me.LabelEx124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkusuanexo_22.BackColor = System.Drawing.Color.Transparent
        Me.chkusuanexo_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuanexo_22.Location = New System.Drawing.Point(370, 163)
        Me.chkusuanexo_22.Name = "chkusuanexo_22"
        Me.chkusuanexo_22.Size = New System.Drawing.Size(135, 23)
        Me.chkusuanexo_22.TabIndex = 13
        Me.chkusuanexo_22.Tag = "22"
        Me.chkusuanexo_22.Text = "Inmigrante Europeo"
        Me.chkusuanexo_22.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.chkusuanexo_21.BackColor = System.Drawing.Color.Transparent
        Me.chkusuanexo_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuanexo_21.Location = New System.Drawing.Point(243, 163)
        Me.chkusuanexo_21.Name = "chkusuanexo_21"
        Me.chkusuanexo_21.Size = New System.Drawing.Size(121, 23)
        Me.chkusuanexo_21.TabIndex = 12
        Me.chkusuanexo_21.Tag = "21"
        Me.chkusuanexo_21.Text = "Población Gitana"
        Me.chkusuanexo_21.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.LabelEx123.AutoSize = True
        Me.LabelEx123.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx123.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx123.Location = New System.Drawing.Point(10, 149)
        Me.LabelEx123.Name = "LabelEx123"
        Me.LabelEx123.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx123.TabIndex = 104
        Me.LabelEx123.Text = "Tipo Paro"
        Me.LabelEx123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx122.AutoSize = True
        Me.LabelEx122.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx122.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx122.Location = New System.Drawing.Point(9, 149)
        Me.LabelEx122.Name = "LabelEx122"
        Me.LabelEx122.Size = New System.Drawing.Size(0, 13)
        Me.LabelEx122.TabIndex = 104
        Me.LabelEx122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmbusuanexo_20.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_20.CbBuscarEntidad = "tipedadparo"
        Me.cmbusuanexo_20.CbBuscarPosicion = 0
        Me.cmbusuanexo_20.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_20.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_20.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_20.FormattingEnabled = True
        Me.cmbusuanexo_20.Location = New System.Drawing.Point(13, 165)
        Me.cmbusuanexo_20.Name = "cmbusuanexo_20"
        Me.cmbusuanexo_20.Size = New System.Drawing.Size(223, 21)
        Me.cmbusuanexo_20.TabIndex = 11
        Me.cmbusuanexo_20.Tag = "20"
        Me.LabelEx121.AutoSize = True
        Me.LabelEx121.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx121.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx121.Location = New System.Drawing.Point(7, 107)
        Me.LabelEx121.Name = "LabelEx121"
        Me.LabelEx121.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx121.TabIndex = 104
        Me.LabelEx121.Text = "Catalogación Edad"
        Me.LabelEx121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmbusuanexo_19.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_19.CbBuscarEntidad = "tipcatalogacionedad"
        Me.cmbusuanexo_19.CbBuscarPosicion = 0
        Me.cmbusuanexo_19.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_19.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_19.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_19.FormattingEnabled = True
        Me.cmbusuanexo_19.Location = New System.Drawing.Point(11, 123)
        Me.cmbusuanexo_19.Name = "cmbusuanexo_19"
        Me.cmbusuanexo_19.Size = New System.Drawing.Size(223, 21)
        Me.cmbusuanexo_19.TabIndex = 7
        Me.cmbusuanexo_19.Tag = "19"
        Me.txtusuanexo_18.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_18.CbBuscarEntidad = Nothing
        Me.txtusuanexo_18.CbBuscarPosicion = 0
        Me.txtusuanexo_18.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_18.CbEsRequerido = False
        Me.txtusuanexo_18.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_18.CbUserValues = Nothing
        Me.txtusuanexo_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_18.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_18.Location = New System.Drawing.Point(394, 124)
        Me.txtusuanexo_18.MaxLength = 4
        Me.txtusuanexo_18.Name = "txtusuanexo_18"
        Me.txtusuanexo_18.Size = New System.Drawing.Size(108, 20)
        Me.txtusuanexo_18.TabIndex = 10
        Me.txtusuanexo_18.Tag = "18"
        Me.txtusuanexo_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtusuanexo_17.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_17.CbBuscarEntidad = Nothing
        Me.txtusuanexo_17.CbBuscarPosicion = 0
        Me.txtusuanexo_17.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_17.CbEsRequerido = False
        Me.txtusuanexo_17.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_17.CbUserValues = Nothing
        Me.txtusuanexo_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_17.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_17.Location = New System.Drawing.Point(317, 124)
        Me.txtusuanexo_17.MaxLength = 4
        Me.txtusuanexo_17.Name = "txtusuanexo_17"
        Me.txtusuanexo_17.Size = New System.Drawing.Size(71, 20)
        Me.txtusuanexo_17.TabIndex = 9
        Me.txtusuanexo_17.Tag = "17"
        Me.txtusuanexo_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtusuanexo_16.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_16.CbBuscarEntidad = Nothing
        Me.txtusuanexo_16.CbBuscarPosicion = 0
        Me.txtusuanexo_16.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_16.CbEsRequerido = False
        Me.txtusuanexo_16.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_16.CbUserValues = Nothing
        Me.txtusuanexo_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_16.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_16.Location = New System.Drawing.Point(240, 124)
        Me.txtusuanexo_16.MaxLength = 4
        Me.txtusuanexo_16.Name = "txtusuanexo_16"
        Me.txtusuanexo_16.Size = New System.Drawing.Size(71, 20)
        Me.txtusuanexo_16.TabIndex = 8
        Me.txtusuanexo_16.Tag = "16"
        Me.txtusuanexo_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtusuanexo_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtusuanexo_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtusuanexo_15.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_15.CbBuscarEntidad = "tipsituacionlaboral"
        Me.txtusuanexo_15.CbBuscarPosicion = 0
        Me.txtusuanexo_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.txtusuanexo_15.ContextMenuStrip = Me.CMCombo
        Me.txtusuanexo_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtusuanexo_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_15.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_15.FormattingEnabled = True
        Me.txtusuanexo_15.Location = New System.Drawing.Point(621, 196)
        Me.txtusuanexo_15.Name = "txtusuanexo_15"
        Me.txtusuanexo_15.Size = New System.Drawing.Size(128, 21)
        Me.txtusuanexo_15.TabIndex = 23
        Me.txtusuanexo_15.Tag = "15"
        Me.cmbusuanexo_14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_14.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_14.CbBuscarEntidad = "tipestatuslegal"
        Me.cmbusuanexo_14.CbBuscarPosicion = 0
        Me.cmbusuanexo_14.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_14.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_14.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_14.FormattingEnabled = True
        Me.cmbusuanexo_14.Location = New System.Drawing.Point(621, 171)
        Me.cmbusuanexo_14.Name = "cmbusuanexo_14"
        Me.cmbusuanexo_14.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_14.TabIndex = 22
        Me.cmbusuanexo_14.Tag = "14"
        Me.cmbusuanexo_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_13.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_13.CbBuscarEntidad = "tipnivelestudio"
        Me.cmbusuanexo_13.CbBuscarPosicion = 0
        Me.cmbusuanexo_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_13.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_13.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_13.FormattingEnabled = True
        Me.cmbusuanexo_13.Location = New System.Drawing.Point(621, 146)
        Me.cmbusuanexo_13.Name = "cmbusuanexo_13"
        Me.cmbusuanexo_13.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_13.TabIndex = 21
        Me.cmbusuanexo_13.Tag = "13"
        Me.cmbusuanexo_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_12.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_12.CbBuscarEntidad = "tippermiso"
        Me.cmbusuanexo_12.CbBuscarPosicion = 0
        Me.cmbusuanexo_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_12.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_12.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_12.FormattingEnabled = True
        Me.cmbusuanexo_12.Location = New System.Drawing.Point(621, 121)
        Me.cmbusuanexo_12.Name = "cmbusuanexo_12"
        Me.cmbusuanexo_12.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_12.TabIndex = 20
        Me.cmbusuanexo_12.Tag = "12"
        Me.txtusuanexo_11.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_11.CbBuscarEntidad = Nothing
        Me.txtusuanexo_11.CbBuscarPosicion = 0
        Me.txtusuanexo_11.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_11.CbEsRequerido = False
        Me.txtusuanexo_11.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuanexo_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuanexo_11.CbUserValues = Nothing
        Me.txtusuanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_11.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_11.Location = New System.Drawing.Point(115, 75)
        Me.txtusuanexo_11.MaxLength = 100
        Me.txtusuanexo_11.Name = "txtusuanexo_11"
        Me.txtusuanexo_11.Size = New System.Drawing.Size(265, 20)
        Me.txtusuanexo_11.TabIndex = 5
        Me.txtusuanexo_11.Tag = "11"
        Me.txtusuanexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_10.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuanexo_10.Location = New System.Drawing.Point(9, 76)
        Me.txtusuanexo_10.Name = "txtusuanexo_10"
        Me.txtusuanexo_10.Size = New System.Drawing.Size(101, 20)
        Me.txtusuanexo_10.TabIndex = 4
        Me.txtusuanexo_10.Tag = "10"
        Me.cmbusuanexo_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_9.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_9.CbBuscarEntidad = "tipestadocivil"
        Me.cmbusuanexo_9.CbBuscarPosicion = 0
        Me.cmbusuanexo_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuanexo_9.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_9.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_9.FormattingEnabled = True
        Me.cmbusuanexo_9.Location = New System.Drawing.Point(621, 96)
        Me.cmbusuanexo_9.Name = "cmbusuanexo_9"
        Me.cmbusuanexo_9.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_9.TabIndex = 19
    End Sub

End Class
