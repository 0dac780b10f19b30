Partial Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaCompra_F_General))
        Me.LabelEx60.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx60.TabIndex = 74783
        Me.LabelEx60.Text = "€"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(27, 217)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx73.TabIndex = 74797
        Me.LabelEx73.Text = "SubTotal : "
        Me.LabelEx73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(155, 214)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx70.TabIndex = 74803
        Me.LabelEx70.Text = "€"
        Me.LabelEx70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(156, 193)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx71.TabIndex = 74804
        Me.LabelEx71.Text = "€"
        Me.LabelEx71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(3, 194)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx72.TabIndex = 74800
        Me.LabelEx72.Text = "IRPF"
        Me.LabelEx72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(73, 172)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx38.TabIndex = 74798
        Me.LabelEx38.Text = "%:"
        Me.LabelEx38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(73, 174)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx61.TabIndex = 74798
        Me.LabelEx61.Text = "%:"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(73, 77)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx62.TabIndex = 74798
        Me.LabelEx62.Text = "%:"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(73, 52)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx63.TabIndex = 74798
        Me.LabelEx63.Text = "%:"
        Me.LabelEx63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_29.CbBuscarEntidad = Nothing
        Me.text_29.CbBuscarPosicion = 0
        Me.text_29.CbDecimals = CType(2, Byte)
        Me.text_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_29.CbEsRequerido = False
        Me.text_29.CbFormat = CLPTextBox.tbFormats.Decimal17
        Me.text_29.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.text_29.CbUserValues = Nothing
        Me.text_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_29.ForeColor = System.Drawing.Color.Red
        Me.text_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_29.Location = New System.Drawing.Point(92, 212)
        Me.text_29.Name = "text_29"
        Me.text_29.ReadOnly = True
        Me.text_29.Size = New System.Drawing.Size(63, 20)
        Me.text_29.TabIndex = 74807
        Me.text_29.Tag = "29"
        Me.text_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = Nothing
        Me.text_28.CbBuscarPosicion = 0
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.Decimal17
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(92, 191)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(63, 20)
        Me.text_28.TabIndex = 74808
        Me.text_28.Tag = "28"
        Me.text_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.text_30.BackColor = System.Drawing.Color.Red
        Me.text_30.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_30.ForeColor = System.Drawing.Color.White
        Me.text_30.Location = New System.Drawing.Point(4, 1)
        Me.text_30.Name = "text_30"
        Me.text_30.Size = New System.Drawing.Size(164, 23)
        Me.text_30.TabIndex = 9
        Me.text_30.Tag = "30"
        Me.text_30.Text = "CONTABILIZADA"
        Me.text_30.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 26)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(167, 233)
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(173, 349)
        Me.ShapeContainer1.TabIndex = 4324324
        Me.ShapeContainer1.TabStop = False

        Me.text_27.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_27.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_27.BackColor = System.Drawing.Color.White
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.CbBuscarEntidad = "tipirpf"
        Me.text_27.CbBuscarPosicion = 0
        Me.text_27.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.SoloLectura
        Me.text_27.ContextMenuStrip = Me.CMCombo
        Me.text_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Black
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.FormattingEnabled = True
        Me.text_27.Location = New System.Drawing.Point(33, 190)
        Me.text_27.Name = "text_27"
        Me.text_27.Size = New System.Drawing.Size(58, 21)
        Me.text_27.TabIndex = 15
        Me.text_27.Tag = "27"
        Me.text_32.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_32.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_32.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_32.Location = New System.Drawing.Point(431, 12)
        Me.text_32.Name = "text_32"
        Me.text_32.Size = New System.Drawing.Size(97, 20)
        Me.text_32.TabIndex = 3
        Me.text_32.Tag = "32"
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(434, -2)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx23.TabIndex = 4324322
        Me.LabelEx23.Text = "Su Fecha Fact."
        Me.text_31.BackColor = System.Drawing.Color.White
        Me.text_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_31.CbBuscarEntidad = Nothing
        Me.text_31.CbBuscarPosicion = 0
        Me.text_31.CbDecimals = CType(2, Byte)
        Me.text_31.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_31.CbEsRequerido = False
        Me.text_31.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.text_31.CbTipoTexto = CLPTextBox.TipTexto.SoloLectura
        Me.text_31.CbUserValues = Nothing
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColor = System.Drawing.Color.Black
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.Location = New System.Drawing.Point(271, 12)
        Me.text_31.MaxLength = 50
        Me.text_31.Name = "text_31"
        Me.text_31.Size = New System.Drawing.Size(158, 20)
        Me.text_31.TabIndex = 2
        Me.text_31.Tag = "31"
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(274, -2)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx64.TabIndex = 4324325
        Me.LabelEx64.Text = "Su Factura"
        Me.BtnMasUtilidades.BackColor = System.Drawing.Color.Transparent
        Me.BtnMasUtilidades.ContextMenuStrip = Me.CMSMasUtilidades
        Me.BtnMasUtilidades.FlatAppearance.BorderSize = 0
        Me.BtnMasUtilidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMasUtilidades.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMasUtilidades.ForeColor = System.Drawing.Color.MediumBlue
        Me.BtnMasUtilidades.Image = CType(resources.GetObject("BtnMasUtilidades.Image"), System.Drawing.Image)
        Me.BtnMasUtilidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMasUtilidades.Location = New System.Drawing.Point(676, 1)
        Me.BtnMasUtilidades.Name = "BtnMasUtilidades"
        Me.BtnMasUtilidades.Size = New System.Drawing.Size(92, 21)
        Me.BtnMasUtilidades.TabIndex = 15
        Me.BtnMasUtilidades.Text = "+ Utilidades"
        Me.BtnMasUtilidades.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMasUtilidades.UseVisualStyleBackColor = False
        Me.CMSMasUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IEnviarEmail, Me.IAsignarAllPry})
        Me.CMSMasUtilidades.Name = "CMSMasUtilidades"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(269, 48)
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(268, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        Me.IAsignarAllPry.Image = CType(resources.GetObject("IAsignarAllPry.Image"), System.Drawing.Image)
        Me.IAsignarAllPry.Name = "IAsignarAllPry"
        Me.IAsignarAllPry.Size = New System.Drawing.Size(268, 22)
        Me.IAsignarAllPry.Text = "Asignar todas las líneas a una Obra/Pry."

        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.NavigationBar
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.ATabsXList
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FaCompra_F_General"
        Me.Text = "FaCompra_F_General"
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
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnDiaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTHerramientaBuscar.ResumeLayout(False)
        CType(Me.BtnAsignarProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.CMTalla.ResumeLayout(False)
        CType(Me.BtnBuscarTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlCompra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFactor.ResumeLayout(False)
        Me.GBFactor.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.CMSMasUtilidades.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
