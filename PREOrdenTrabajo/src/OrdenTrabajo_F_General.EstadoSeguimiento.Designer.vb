Partial Class OrdenTrabajo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdenTrabajo_F_General))
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 257)
        Me.ShapeContainer1.TabIndex = 4324419
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 566
        Me.LineShape4.X2 = 766
        Me.LineShape4.Y1 = 13
        Me.LineShape4.Y2 = 13
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 566
        Me.LineShape3.X2 = 766
        Me.LineShape3.Y1 = 136
        Me.LineShape3.Y2 = 136
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 766
        Me.LineShape2.X2 = 766
        Me.LineShape2.Y1 = 14
        Me.LineShape2.Y2 = 135
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 566
        Me.LineShape1.X2 = 566
        Me.LineShape1.Y1 = 14
        Me.LineShape1.Y2 = 136
        '
        'txtOrdenTrabajoLin_20
        '
        Me.txtOrdenTrabajoLin_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_20.CbBuscarEntidad = "Cliente"
        Me.txtOrdenTrabajoLin_20.CbBuscarPosicion = 2
        Me.txtOrdenTrabajoLin_20.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_20.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_20.CbFormat = CLPTextBox.tbFormats.None
        Me.txtOrdenTrabajoLin_20.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOrdenTrabajoLin_20.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_20.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_20.Location = New System.Drawing.Point(289, 166)
        Me.txtOrdenTrabajoLin_20.Name = "txtOrdenTrabajoLin_20"
        Me.txtOrdenTrabajoLin_20.ReadOnly = True
        Me.txtOrdenTrabajoLin_20.Size = New System.Drawing.Size(30, 20)
        Me.txtOrdenTrabajoLin_20.TabIndex = 4324420
        Me.txtOrdenTrabajoLin_20.Tag = "20"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'text_28
        '
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = "CfgContador"
        Me.text_28.CbBuscarPosicion = 1
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.None
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(30, 18)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(140, 20)
        Me.text_28.TabIndex = 4324392
        Me.text_28.Tag = ""
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.Transparent
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.Location = New System.Drawing.Point(548, 86)
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(92, 23)
        Me.text_12.TabIndex = 4324394
        Me.text_12.Tag = "12"
        Me.text_12.Text = "Presupuesto"
        Me.text_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.Transparent
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.Location = New System.Drawing.Point(548, 110)
        Me.text_14.Name = "text_14"
        Me.text_14.Size = New System.Drawing.Size(92, 23)
        Me.text_14.TabIndex = 4324395
        Me.text_14.Tag = "14"
        Me.text_14.Text = "Taller"
        Me.text_14.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.Transparent
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.Location = New System.Drawing.Point(654, 86)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(74, 23)
        Me.text_13.TabIndex = 4324396
        Me.text_13.Tag = "13"
        Me.text_13.Text = "Garantia"
        Me.text_13.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.Transparent
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.Location = New System.Drawing.Point(654, 110)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(74, 23)
        Me.text_15.TabIndex = 4324397
        Me.text_15.Tag = "15"
        Me.text_15.Text = "Externo"
        Me.text_15.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.Red
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.Location = New System.Drawing.Point(684, 54)
        Me.text_16.Name = "text_16"
        Me.text_16.Size = New System.Drawing.Size(78, 23)
        Me.text_16.TabIndex = 4324398
        Me.text_16.Tag = "16"
        Me.text_16.Text = "REVISADO"
        Me.text_16.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.None
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(72, 99)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 4324399
        Me.text_0.Tag = "0"
        '
        'btnBuscarPedidoVenta
        '
        Me.btnBuscarPedidoVenta.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnBuscarPedidoVenta.Enabled = False
        Me.btnBuscarPedidoVenta.Location = New System.Drawing.Point(588, 2)
        Me.btnBuscarPedidoVenta.Margin = New System.Windows.Forms.Padding(1)
        Me.btnBuscarPedidoVenta.Name = "btnBuscarPedidoVenta"
        Me.btnBuscarPedidoVenta.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.[Global]
        Me.btnBuscarPedidoVenta.Size = New System.Drawing.Size(147, 21)
        Me.btnBuscarPedidoVenta.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnBuscarPedidoVenta.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnBuscarPedidoVenta.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnBuscarPedidoVenta.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnBuscarPedidoVenta.StateCommon.Back.Image = CType(resources.GetObject("btnBuscarPedidoVenta.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnBuscarPedidoVenta.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnBuscarPedidoVenta.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.btnBuscarPedidoVenta.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnBuscarPedidoVenta.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnBuscarPedidoVenta.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnBuscarPedidoVenta.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnBuscarPedidoVenta.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnBuscarPedidoVenta.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnBuscarPedidoVenta.StateNormal.Back.Image = CType(resources.GetObject("btnBuscarPedidoVenta.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnBuscarPedidoVenta.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnBuscarPedidoVenta.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.btnBuscarPedidoVenta.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.btnBuscarPedidoVenta.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnBuscarPedidoVenta.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnBuscarPedidoVenta.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnBuscarPedidoVenta.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnBuscarPedidoVenta.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnBuscarPedidoVenta.StatePressed.Back.Image = CType(resources.GetObject("btnBuscarPedidoVenta.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnBuscarPedidoVenta.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnBuscarPedidoVenta.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.btnBuscarPedidoVenta.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnBuscarPedidoVenta.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.btnBuscarPedidoVenta.TabIndex = 202
        Me.btnBuscarPedidoVenta.Values.Text = "Buscar pedido de venta"
        '
        'text_25
        '
        Me.text_25.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_25.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_25.BackColor = System.Drawing.Color.White
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.CbBuscarEntidad = "tipestadoordentrabajo"
        Me.text_25.CbBuscarPosicion = 0
        Me.text_25.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.ParaBusquedas
        Me.text_25.ContextMenuStrip = Me.CMCombo
        Me.text_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Black
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.FormattingEnabled = True
        Me.text_25.Location = New System.Drawing.Point(543, 55)
        Me.text_25.Name = "text_25"
        Me.text_25.Size = New System.Drawing.Size(138, 21)
        Me.text_25.TabIndex = 4324403
        Me.text_25.Tag = "25"
        '
        'LabelEx18
        '
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(541, 40)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx18.TabIndex = 4324402
        Me.LabelEx18.Text = "Estado"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "ordentrabajoseguimiento"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 257)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "-1"
        Me.UiTabPage3.Text = "Seguimiento"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(643, 3)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx26.TabIndex = 4324405
        Me.LabelEx26.Text = "Fecha salida"
        '
        'text_26
        '
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.Checked = False
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_26.Location = New System.Drawing.Point(645, 17)
        Me.text_26.Name = "text_26"
        Me.text_26.ShowCheckBox = True
        Me.text_26.Size = New System.Drawing.Size(107, 20)
        Me.text_26.TabIndex = 4324404
        Me.text_26.Tag = "26"
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.Transparent
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.Location = New System.Drawing.Point(548, 134)
        Me.text_27.Name = "text_27"
        Me.text_27.Size = New System.Drawing.Size(106, 23)
        Me.text_27.TabIndex = 4324406
        Me.text_27.Tag = "27"
        Me.text_27.Text = "Mantenimiento"
        Me.text_27.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'OrdenTrabajo_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Mediano
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Grande
        Me.ClientSize = New System.Drawing.Size(972, 700)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "OrdenTrabajo_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnTrazabilidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarContacto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.BtnBuscarCliente_AlVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarTecnico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBuscarPedidoVenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
