Partial Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal_F_General))
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 466)
        Me.ShapeContainer1.TabIndex = 10169
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(6, 16)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(184, 119)
        '
        'UiTabPage15
        '
        Me.UiTabPage15.Controls.Add(Me.LabelEx97)
        Me.UiTabPage15.Controls.Add(Me.LabelEx96)
        Me.UiTabPage15.Controls.Add(Me.BtnMtrTipo_1)
        Me.UiTabPage15.Controls.Add(Me.LabelEx95)
        Me.UiTabPage15.Controls.Add(Me.txtpercomision_4)
        Me.UiTabPage15.Controls.Add(Me.LabelEx94)
        Me.UiTabPage15.Controls.Add(Me.BtnBuscarCliente_2)
        Me.UiTabPage15.Controls.Add(Me.TipoMateria_1)
        Me.UiTabPage15.Controls.Add(Me.txtpercomision_3)
        Me.UiTabPage15.Controls.Add(Me.Cliente_2)
        Me.UiTabPage15.Controls.Add(Me.txtpercomision_2)
        Me.UiTabPage15.Controls.Add(Me.txtpercomision_1)
        Me.UiTabPage15.Controls.Add(Me.txtpercomision_0)
        Me.UiTabPage15.Key = "percomision"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage15.TabIndex = 20
        Me.UiTabPage15.Tag = "475"
        Me.UiTabPage15.Text = "Comisión Comercial"
        '
        'txtpercomision_0
        '
        Me.txtpercomision_0.BackColor = System.Drawing.Color.White
        Me.txtpercomision_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercomision_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercomision_0.CbBuscarEntidad = Nothing
        Me.txtpercomision_0.CbBuscarPosicion = 0
        Me.txtpercomision_0.CbDecimals = CType(2, Byte)
        Me.txtpercomision_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercomision_0.CbEsRequerido = False
        Me.txtpercomision_0.CbFormat = CLPTextBox.tbFormats.Vacio
        Me.txtpercomision_0.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.txtpercomision_0.CbUserValues = Nothing
        Me.txtpercomision_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercomision_0.ForeColor = System.Drawing.Color.Black
        Me.txtpercomision_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercomision_0.Location = New System.Drawing.Point(56, 26)
        Me.txtpercomision_0.Name = "txtpercomision_0"
        Me.txtpercomision_0.Size = New System.Drawing.Size(18, 20)
        Me.txtpercomision_0.TabIndex = 0
        Me.txtpercomision_0.Tag = "0"
        Me.txtpercomision_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpercomision_1
        '
        Me.txtpercomision_1.BackColor = System.Drawing.Color.White
        Me.txtpercomision_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercomision_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercomision_1.CbBuscarEntidad = Nothing
        Me.txtpercomision_1.CbBuscarPosicion = 0
        Me.txtpercomision_1.CbDecimals = CType(2, Byte)
        Me.txtpercomision_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercomision_1.CbEsRequerido = False
        Me.txtpercomision_1.CbFormat = CLPTextBox.tbFormats.Vacio
        Me.txtpercomision_1.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.txtpercomision_1.CbUserValues = Nothing
        Me.txtpercomision_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercomision_1.ForeColor = System.Drawing.Color.Black
        Me.txtpercomision_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercomision_1.Location = New System.Drawing.Point(80, 26)
        Me.txtpercomision_1.Name = "txtpercomision_1"
        Me.txtpercomision_1.Size = New System.Drawing.Size(18, 20)
        Me.txtpercomision_1.TabIndex = 1
        Me.txtpercomision_1.Tag = "1"
        Me.txtpercomision_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpercomision_2
        '
        Me.txtpercomision_2.BackColor = System.Drawing.Color.White
        Me.txtpercomision_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercomision_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercomision_2.CbBuscarEntidad = Nothing
        Me.txtpercomision_2.CbBuscarPosicion = 0
        Me.txtpercomision_2.CbDecimals = CType(2, Byte)
        Me.txtpercomision_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercomision_2.CbEsRequerido = False
        Me.txtpercomision_2.CbFormat = CLPTextBox.tbFormats.Vacio
        Me.txtpercomision_2.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.txtpercomision_2.CbUserValues = Nothing
        Me.txtpercomision_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercomision_2.ForeColor = System.Drawing.Color.Black
        Me.txtpercomision_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercomision_2.Location = New System.Drawing.Point(56, 26)
        Me.txtpercomision_2.Name = "txtpercomision_2"
        Me.txtpercomision_2.Size = New System.Drawing.Size(18, 20)
        Me.txtpercomision_2.TabIndex = 2
        Me.txtpercomision_2.Tag = "2"
        Me.txtpercomision_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cliente_2
        '
        Me.Cliente_2.BackColor = System.Drawing.Color.White
        Me.Cliente_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cliente_2.CbBuscarEntidad = Nothing
        Me.Cliente_2.CbBuscarPosicion = 0
        Me.Cliente_2.CbDecimals = CType(2, Byte)
        Me.Cliente_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cliente_2.CbEsRequerido = False
        Me.Cliente_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.Cliente_2.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.Cliente_2.CbUserValues = Nothing
        Me.Cliente_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Cliente_2.ForeColor = System.Drawing.Color.Black
        Me.Cliente_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Cliente_2.Location = New System.Drawing.Point(56, 26)
        Me.Cliente_2.Name = "Cliente_2"
        Me.Cliente_2.Size = New System.Drawing.Size(212, 20)
        Me.Cliente_2.TabIndex = 8
        Me.Cliente_2.Tag = "5"
        Me.Cliente_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TipoMateria_1
        '
        Me.TipoMateria_1.BackColor = System.Drawing.Color.White
        Me.TipoMateria_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TipoMateria_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TipoMateria_1.CbBuscarEntidad = Nothing
        Me.TipoMateria_1.CbBuscarPosicion = 0
        Me.TipoMateria_1.CbDecimals = CType(2, Byte)
        Me.TipoMateria_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TipoMateria_1.CbEsRequerido = False
        Me.TipoMateria_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.TipoMateria_1.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.TipoMateria_1.CbUserValues = Nothing
        Me.TipoMateria_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TipoMateria_1.ForeColor = System.Drawing.Color.Black
        Me.TipoMateria_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TipoMateria_1.Location = New System.Drawing.Point(303, 26)
        Me.TipoMateria_1.Name = "TipoMateria_1"
        Me.TipoMateria_1.Size = New System.Drawing.Size(218, 20)
        Me.TipoMateria_1.TabIndex = 10
        Me.TipoMateria_1.Tag = "6"
        Me.TipoMateria_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpercomision_3
        '
        Me.txtpercomision_3.BackColor = System.Drawing.Color.White
        Me.txtpercomision_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercomision_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercomision_3.CbBuscarEntidad = Nothing
        Me.txtpercomision_3.CbBuscarPosicion = 0
        Me.txtpercomision_3.CbDecimals = CType(2, Byte)
        Me.txtpercomision_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercomision_3.CbEsRequerido = False
        Me.txtpercomision_3.CbFormat = CLPTextBox.tbFormats.Vacio
        Me.txtpercomision_3.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.txtpercomision_3.CbUserValues = Nothing
        Me.txtpercomision_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercomision_3.ForeColor = System.Drawing.Color.Black
        Me.txtpercomision_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercomision_3.Location = New System.Drawing.Point(303, 26)
        Me.txtpercomision_3.Name = "txtpercomision_3"
        Me.txtpercomision_3.Size = New System.Drawing.Size(18, 20)
        Me.txtpercomision_3.TabIndex = 3
        Me.txtpercomision_3.Tag = "3"
        Me.txtpercomision_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpercomision_4
        '
        Me.txtpercomision_4.BackColor = System.Drawing.Color.White
        Me.txtpercomision_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercomision_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercomision_4.CbBuscarEntidad = Nothing
        Me.txtpercomision_4.CbBuscarPosicion = 0
        Me.txtpercomision_4.CbDecimals = CType(2, Byte)
        Me.txtpercomision_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercomision_4.CbEsRequerido = False
        Me.txtpercomision_4.CbFormat = CLPTextBox.tbFormats.Vacio
        Me.txtpercomision_4.CbTipoTexto = CLPTextBox.TipTexto.Aletras
        Me.txtpercomision_4.CbUserValues = Nothing
        Me.txtpercomision_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercomision_4.ForeColor = System.Drawing.Color.Black
        Me.txtpercomision_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercomision_4.Location = New System.Drawing.Point(527, 26)
        Me.txtpercomision_4.Name = "txtpercomision_4"
        Me.txtpercomision_4.Size = New System.Drawing.Size(42, 20)
        Me.txtpercomision_4.TabIndex = 4
        Me.txtpercomision_4.Tag = "4"
        Me.txtpercomision_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx94
        '
        Me.LabelEx94.AutoSize = True
        Me.LabelEx94.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx94.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx94.Location = New System.Drawing.Point(60, 11)
        Me.LabelEx94.Name = "LabelEx94"
        Me.LabelEx94.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx94.TabIndex = 10156
        Me.LabelEx94.Text = "Cliente"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx95.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx95.Location = New System.Drawing.Point(307, 11)
        Me.LabelEx95.Name = "LabelEx95"
        Me.LabelEx95.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx95.TabIndex = 10157
        Me.LabelEx95.Text = "Tipo Material"
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx96.Location = New System.Drawing.Point(522, 12)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx96.TabIndex = 10158
        Me.LabelEx96.Text = "Comisión"
        '
        'BtnBuscarCliente_2
        '
        Me.BtnBuscarCliente_2.Location = New System.Drawing.Point(27, 24)
        Me.BtnBuscarCliente_2.Name = "BtnBuscarCliente_2"
        Me.BtnBuscarCliente_2.Size = New System.Drawing.Size(26, 22)
        Me.BtnBuscarCliente_2.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_2.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente_2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente_2.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_2.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_2.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_2.TabIndex = 10159
        Me.BtnBuscarCliente_2.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente_2, "Buscar Cliente")
        Me.BtnBuscarCliente_2.Values.Text = ""
        '
        'BtnMtrTipo_1
        '
        Me.BtnMtrTipo_1.Location = New System.Drawing.Point(274, 24)
        Me.BtnMtrTipo_1.Name = "BtnMtrTipo_1"
        Me.BtnMtrTipo_1.Size = New System.Drawing.Size(26, 22)
        Me.BtnMtrTipo_1.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton3.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo_1.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrTipo_1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo_1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMtrTipo_1.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo_1.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnMtrTipo_1.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton3.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrTipo_1.TabIndex = 10160
        Me.BtnMtrTipo_1.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnMtrTipo_1, "Buscar Cliente")
        Me.BtnMtrTipo_1.Values.Text = ""
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx97.Location = New System.Drawing.Point(571, 30)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx97.TabIndex = 10161
        Me.LabelEx97.Text = "%"
        '
        'Personal_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Personal_F_General"
        Me.Text = "Personal_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.BtnBuscarProyecto_PerCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente_PerCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.UiTabPage6.ResumeLayout(False)
        Me.UiTabPage6.PerformLayout()
        Me.UiTabPage7.ResumeLayout(False)
        Me.UiTabPage7.PerformLayout()
        CType(Me.BtnBuscarPuesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage8.ResumeLayout(False)
        Me.UiTabPage8.PerformLayout()
        Me.UiTabPage9.ResumeLayout(False)
        Me.UiTabPage9.PerformLayout()
        Me.UiTabPage10.ResumeLayout(False)
        Me.UiTabPage10.PerformLayout()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage11.ResumeLayout(False)
        Me.UiTabPage11.PerformLayout()
        Me.UiTabPage12.ResumeLayout(False)
        Me.UiTabPage12.PerformLayout()
        CType(Me.btnBuscarCliente_, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage13.ResumeLayout(False)
        Me.UiTabPage13.PerformLayout()
        CType(Me.BtnBuscarTipBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_buscar_bancop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage14.ResumeLayout(False)
        Me.UiTabPage14.PerformLayout()
        Me.UiTabPage15.ResumeLayout(False)
        Me.UiTabPage15.PerformLayout()
        CType(Me.BtnBuscarCliente_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMtrTipo_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
