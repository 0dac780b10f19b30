Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 220)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'bntBarFicha
        '
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.Transparent
        Me.bntBarFicha.GroupsBackgroundFormatStyle.ForeColorAlphaMode = Janus.Windows.ButtonBar.AlphaMode.Transparent
        Me.bntBarFicha.HoverGroupFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverGroupFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.HoverItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.SelectedItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.bntBarFicha.SelectedItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.bntBarFicha.SelectedItemFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.True
        Me.bntBarFicha.SelectedItemFormatStyle.FontItalic = Janus.Windows.ButtonBar.TriState.True
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 220)
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = Janus.Windows.ButtonBar.VisualStyle.OfficeXP
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = Janus.Windows.ButtonBar.VisualStyle.OfficeXP
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = Janus.Windows.ButtonBar.VisualStyle.OfficeXP
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = Janus.Windows.ButtonBar.VisualStyle.OfficeXP
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnAvisos
        '
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAvisos.Values.Text = "Avisos"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(154, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoMenuItem.Image = My.Resources.Resources.add2
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_21)
        Me.UiTabPage1.Controls.Add(Me.chkmatanexo_23)
        Me.UiTabPage1.Controls.Add(Me.chkmatanexo_22)
        Me.UiTabPage1.Controls.Add(Me.BtnSubFamilia)
        Me.UiTabPage1.Controls.Add(Me.BtnMrpFamilia)
        Me.UiTabPage1.Controls.Add(Me.BtnMtrTipo)
        Me.UiTabPage1.Controls.Add(Me.subfamilia_1)
        Me.UiTabPage1.Controls.Add(Me.mtrfamilia_1)
        Me.UiTabPage1.Controls.Add(Me.mtrtipo_1)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_3)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_18)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx86)
        Me.UiTabPage1.Controls.Add(Me.LabelEx85)
        Me.UiTabPage1.Controls.Add(Me.LabelEx84)
        Me.UiTabPage1.Controls.Add(Me.LabelEx83)
        Me.UiTabPage1.Controls.Add(Me.LabelEx82)
        Me.UiTabPage1.Controls.Add(Me.LabelEx81)
        Me.UiTabPage1.Controls.Add(Me.LabelEx79)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_15)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_13)
        Me.UiTabPage1.Controls.Add(Me.LabelEx78)
        Me.UiTabPage1.Controls.Add(Me.LabelEx76)
        Me.UiTabPage1.Controls.Add(Me.LabelEx75)
        Me.UiTabPage1.Controls.Add(Me.LabelEx74)
        Me.UiTabPage1.Controls.Add(Me.LabelEx72)
        Me.UiTabPage1.Controls.Add(Me.LabelEx71)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_20)
        Me.UiTabPage1.Controls.Add(Me.LabelIva)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_16)
        Me.UiTabPage1.Controls.Add(Me.cmbmatanexo_4)
        Me.UiTabPage1.Controls.Add(Me.cmbmatanexo_6)
        Me.UiTabPage1.Controls.Add(Me.cmbmatanexo_5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx45)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_19)
        Me.UiTabPage1.Controls.Add(Me.LabelEx25)
        Me.UiTabPage1.Controls.Add(Me.LabelEx80)
        Me.UiTabPage1.Controls.Add(Me.proveedor3_1)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.LabelEx18)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_17)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx16)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx17)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx13)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_7)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_1)
        Me.UiTabPage1.Controls.Add(Me.cmbmatanexo_11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.txtmatanexo_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx90)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Key = "matanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "125"
        Me.UiTabPage1.Text = "Anexo"
        '
        'txtmatanexo_21
        '
        Me.txtmatanexo_21.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_21.CausesValidation = False
        Me.txtmatanexo_21.CbBuscarEntidad = Nothing
        Me.txtmatanexo_21.CbBuscarPosicion = 0
        Me.txtmatanexo_21.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_21.CbEsRequerido = False
        Me.txtmatanexo_21.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtmatanexo_21.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatanexo_21.CbUserValues = Nothing
        Me.txtmatanexo_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_21.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_21.Location = New System.Drawing.Point(508, 87)
        Me.txtmatanexo_21.MaxLength = 10
        Me.txtmatanexo_21.Name = "txtmatanexo_21"
        Me.txtmatanexo_21.Size = New System.Drawing.Size(85, 20)
        Me.txtmatanexo_21.TabIndex = 10
        Me.txtmatanexo_21.Tag = "21"
        Me.txtmatanexo_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkmatanexo_23
        '
        Me.chkmatanexo_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkmatanexo_23.Location = New System.Drawing.Point(412, 131)
        Me.chkmatanexo_23.Name = "chkmatanexo_23"
        Me.chkmatanexo_23.Size = New System.Drawing.Size(64, 21)
        Me.chkmatanexo_23.TabIndex = 10181
        Me.chkmatanexo_23.Tag = "23"
        Me.chkmatanexo_23.Text = "IVA"
        Me.chkmatanexo_23.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkmatanexo_22
        '
        Me.chkmatanexo_22.BackColor = System.Drawing.Color.Transparent
        Me.chkmatanexo_22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmatanexo_22.Location = New System.Drawing.Point(794, 9)
        Me.chkmatanexo_22.Name = "chkmatanexo_22"
        Me.chkmatanexo_22.Size = New System.Drawing.Size(103, 29)
        Me.chkmatanexo_22.TabIndex = 10177
        Me.chkmatanexo_22.Tag = "22"
        Me.chkmatanexo_22.Text = "Generar Características"
        Me.chkmatanexo_22.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'BtnSubFamilia
        '
        Me.BtnSubFamilia.Location = New System.Drawing.Point(14, 177)
        Me.BtnSubFamilia.Name = "BtnSubFamilia"
        Me.BtnSubFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnSubFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnSubFamilia.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnSubFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnSubFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnSubFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnSubFamilia.TabIndex = 10180
        Me.BtnSubFamilia.Tag = "subfamilia"
        Me.BtnSubFamilia.Values.Text = My.Resources.Resources.cadena
        '
        'BtnMrpFamilia
        '
        Me.BtnMrpFamilia.Location = New System.Drawing.Point(14, 146)
        Me.BtnMrpFamilia.Name = "BtnMrpFamilia"
        Me.BtnMrpFamilia.Size = New System.Drawing.Size(26, 21)
        Me.BtnMrpFamilia.StateDisabled.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMrpFamilia.StateNormal.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMrpFamilia.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMrpFamilia.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMrpFamilia.StateNormal.Border.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMrpFamilia.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StatePressed.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMrpFamilia.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMrpFamilia.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMrpFamilia.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateTracking.Back.Image = CType(resources.GetObject("BtnMrpFamilia.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMrpFamilia.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMrpFamilia.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMrpFamilia.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMrpFamilia.TabIndex = 10180
        Me.BtnMrpFamilia.Tag = "mtrfamilia"
        Me.BtnMrpFamilia.Values.Text = My.Resources.Resources.cadena
        '
        'BtnMtrTipo
        '
        Me.BtnMtrTipo.Location = New System.Drawing.Point(14, 110)
        Me.BtnMtrTipo.Name = "BtnMtrTipo"
        Me.BtnMtrTipo.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrTipo.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrTipo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMtrTipo.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrTipo.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrTipo.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo.TabIndex = 10180
        Me.BtnMtrTipo.Tag = "mtrtipo"
        Me.ToolTip1.SetToolTip(Me.BtnMtrTipo, "Buscar Proveedor")
        Me.BtnMtrTipo.Values.Text = My.Resources.Resources.cadena
        '
        'subfamilia_1
        '
        Me.subfamilia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.subfamilia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.subfamilia_1.CbBuscarEntidad = "subfamilia"
        Me.subfamilia_1.CbBuscarPosicion = 1
        Me.subfamilia_1.CbDecimals = CType(2, Byte)
        Me.subfamilia_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.subfamilia_1.CbEsRequerido = False
        Me.subfamilia_1.CbFormat = CLPTextBox.tbFormats.Numeric_General
        Me.subfamilia_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.subfamilia_1.CbUserValues = Nothing
        Me.subfamilia_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.subfamilia_1.ForeColor = System.Drawing.Color.Red
        Me.subfamilia_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.subfamilia_1.Location = New System.Drawing.Point(49, 179)
        Me.subfamilia_1.Name = "subfamilia_1"
        Me.subfamilia_1.ReadOnly = True
        Me.subfamilia_1.Size = New System.Drawing.Size(344, 20)
        Me.subfamilia_1.TabIndex = 10179
        Me.subfamilia_1.Tag = "27"
        '
        'mtrfamilia_1
        '
        Me.mtrfamilia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrfamilia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrfamilia_1.CbBuscarEntidad = "mtrfamilia"
        Me.mtrfamilia_1.CbBuscarPosicion = 1
        Me.mtrfamilia_1.CbDecimals = CType(2, Byte)
        Me.mtrfamilia_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrfamilia_1.CbEsRequerido = False
        Me.mtrfamilia_1.CbFormat = CLPTextBox.tbFormats.Numeric_General
        Me.mtrfamilia_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.mtrfamilia_1.CbUserValues = Nothing
        Me.mtrfamilia_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrfamilia_1.ForeColor = System.Drawing.Color.Red
        Me.mtrfamilia_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrfamilia_1.Location = New System.Drawing.Point(49, 145)
        Me.mtrfamilia_1.Name = "mtrfamilia_1"
        Me.mtrfamilia_1.ReadOnly = True
        Me.mtrfamilia_1.Size = New System.Drawing.Size(344, 20)
        Me.mtrfamilia_1.TabIndex = 10179
        Me.mtrfamilia_1.Tag = "26"
        '
        'mtrtipo_1
        '
        Me.mtrtipo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_1.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_1.CbBuscarPosicion = 1
        Me.mtrtipo_1.CbDecimals = CType(2, Byte)
        Me.mtrtipo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_1.CbEsRequerido = False
        Me.mtrtipo_1.CbFormat = CLPTextBox.tbFormats.Numeric_General
        Me.mtrtipo_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.mtrtipo_1.CbUserValues = Nothing
        Me.mtrtipo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_1.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_1.Location = New System.Drawing.Point(49, 109)
        Me.mtrtipo_1.Name = "mtrtipo_1"
        Me.mtrtipo_1.ReadOnly = True
        Me.mtrtipo_1.Size = New System.Drawing.Size(344, 20)
        Me.mtrtipo_1.TabIndex = 10179
        Me.mtrtipo_1.Tag = "25"
        '
        'txtmatanexo_3
        '
        Me.txtmatanexo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_3.CbBuscarEntidad = "mtrfamilia"
        Me.txtmatanexo_3.CbBuscarPosicion = 0
        Me.txtmatanexo_3.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_3.CbEsRequerido = False
        Me.txtmatanexo_3.CbFormat = CLPTextBox.tbFormats.Numeric_General
        Me.txtmatanexo_3.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtmatanexo_3.CbUserValues = Nothing
        Me.txtmatanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_3.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_3.Location = New System.Drawing.Point(58, 145)
        Me.txtmatanexo_3.Name = "txtmatanexo_3"
        Me.txtmatanexo_3.ReadOnly = True
        Me.txtmatanexo_3.Size = New System.Drawing.Size(54, 20)
        Me.txtmatanexo_3.TabIndex = 10178
        Me.txtmatanexo_3.Tag = "3"
        '
        'txtmatanexo_18
        '
        Me.txtmatanexo_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_18.CbBuscarEntidad = "subfamilia"
        Me.txtmatanexo_18.CbBuscarPosicion = 0
        Me.txtmatanexo_18.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_18.CbEsRequerido = False
        Me.txtmatanexo_18.CbFormat = CLPTextBox.tbFormats.Numeric_General
        Me.txtmatanexo_18.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtmatanexo_18.CbUserValues = Nothing
        Me.txtmatanexo_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_18.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_18.Location = New System.Drawing.Point(58, 179)
        Me.txtmatanexo_18.Name = "txtmatanexo_18"
        Me.txtmatanexo_18.ReadOnly = True
        Me.txtmatanexo_18.Size = New System.Drawing.Size(54, 20)
        Me.txtmatanexo_18.TabIndex = 10178
        Me.txtmatanexo_18.Tag = "18"
        '
        'txtmatanexo_2
        '
        Me.txtmatanexo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_2.CbBuscarEntidad = "mtrtipo"
        Me.txtmatanexo_2.CbBuscarPosicion = 0
        Me.txtmatanexo_2.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_2.CbEsRequerido = False
        Me.txtmatanexo_2.CbFormat = CLPTextBox.tbFormats.Numeric_General
        Me.txtmatanexo_2.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtmatanexo_2.CbUserValues = Nothing
        Me.txtmatanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_2.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_2.Location = New System.Drawing.Point(58, 109)
        Me.txtmatanexo_2.Name = "txtmatanexo_2"
        Me.txtmatanexo_2.ReadOnly = True
        Me.txtmatanexo_2.Size = New System.Drawing.Size(54, 20)
        Me.txtmatanexo_2.TabIndex = 10178
        Me.txtmatanexo_2.Tag = "2"
        '
        'LabelEx86
        '
        Me.LabelEx86.AutoSize = True
        Me.LabelEx86.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx86.Location = New System.Drawing.Point(443, 3)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx86.TabIndex = 10072
        Me.LabelEx86.Text = "Cuenta Contable"
        '
        'LabelEx85
        '
        Me.LabelEx85.AutoSize = True
        Me.LabelEx85.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx85.Location = New System.Drawing.Point(418, 77)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx85.TabIndex = 10067
        Me.LabelEx85.Text = "Precio "
        '
        'LabelEx84
        '
        Me.LabelEx84.AutoSize = True
        Me.LabelEx84.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx84.Location = New System.Drawing.Point(628, 173)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx84.TabIndex = 10046
        Me.LabelEx84.Text = "Stock "
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(684, 5)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx83.TabIndex = 10054
        Me.LabelEx83.Text = "Peso"
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx82.Location = New System.Drawing.Point(625, 76)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx82.TabIndex = 10034
        Me.LabelEx82.Text = "Unidad Medida"
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx81.Location = New System.Drawing.Point(20, 3)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(127, 13)
        Me.LabelEx81.TabIndex = 10071
        Me.LabelEx81.Text = "Datos Última Compra"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx79.Location = New System.Drawing.Point(17, 77)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx79.TabIndex = 10166
        Me.LabelEx79.Text = "Datos Material"
        '
        'txtmatanexo_15
        '
        Me.txtmatanexo_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_15.CausesValidation = False
        Me.txtmatanexo_15.CbBuscarEntidad = Nothing
        Me.txtmatanexo_15.CbBuscarPosicion = 0
        Me.txtmatanexo_15.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_15.CbEsRequerido = False
        Me.txtmatanexo_15.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtmatanexo_15.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtmatanexo_15.CbUserValues = Nothing
        Me.txtmatanexo_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_15.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_15.Location = New System.Drawing.Point(330, 42)
        Me.txtmatanexo_15.MaxLength = 10
        Me.txtmatanexo_15.Name = "txtmatanexo_15"
        Me.txtmatanexo_15.ReadOnly = True
        Me.txtmatanexo_15.Size = New System.Drawing.Size(77, 20)
        Me.txtmatanexo_15.TabIndex = 10175
        Me.txtmatanexo_15.Tag = "15"
        Me.txtmatanexo_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatanexo_13
        '
        Me.txtmatanexo_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_13.CausesValidation = False
        Me.txtmatanexo_13.CbBuscarEntidad = Nothing
        Me.txtmatanexo_13.CbBuscarPosicion = 0
        Me.txtmatanexo_13.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_13.CbEsRequerido = False
        Me.txtmatanexo_13.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtmatanexo_13.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtmatanexo_13.CbUserValues = Nothing
        Me.txtmatanexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_13.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_13.Location = New System.Drawing.Point(508, 176)
        Me.txtmatanexo_13.MaxLength = 10
        Me.txtmatanexo_13.Name = "txtmatanexo_13"
        Me.txtmatanexo_13.ReadOnly = True
        Me.txtmatanexo_13.Size = New System.Drawing.Size(85, 20)
        Me.txtmatanexo_13.TabIndex = 10174
        Me.txtmatanexo_13.Tag = "13"
        Me.txtmatanexo_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx78
        '
        Me.LabelEx78.AutoSize = True
        Me.LabelEx78.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx78.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx78.Location = New System.Drawing.Point(410, 46)
        Me.LabelEx78.Name = "LabelEx78"
        Me.LabelEx78.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx78.TabIndex = 10173
        Me.LabelEx78.Text = "€"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx76.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx76.Location = New System.Drawing.Point(593, 179)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx76.TabIndex = 10171
        Me.LabelEx76.Text = "€"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx75.Location = New System.Drawing.Point(593, 112)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx75.TabIndex = 10170
        Me.LabelEx75.Text = "€"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx74.Location = New System.Drawing.Point(593, 90)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx74.TabIndex = 10169
        Me.LabelEx74.Text = "€"
        '
        'LabelEx72
        '
        Me.LabelEx72.AutoSize = True
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(593, 157)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx72.TabIndex = 10067
        Me.LabelEx72.Text = "€"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(466, 92)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(39, 13)
    End Sub

End Class
