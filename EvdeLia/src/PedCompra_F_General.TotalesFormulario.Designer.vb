Partial Class PedCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(88, 10)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(63, 20)
        Me.text_11.TabIndex = 10417
        Me.text_11.Tag = "11"
        Me.text_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "cnpago"
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(50, 97)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(100, 20)
        Me.text_9.TabIndex = 4324303
        Me.text_9.Tag = "9"
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = "cnpago"
        Me.text_28.CbBuscarPosicion = 1
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(37, 97)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(211, 20)
        Me.text_28.TabIndex = 4324305
        Me.text_23.BackColor = System.Drawing.Color.White
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = Nothing
        Me.text_23.CbBuscarPosicion = 0
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_23.CbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Black
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(34, 54)
        Me.text_23.MaxLength = 50
        Me.text_23.Name = "text_23"
        Me.text_23.Size = New System.Drawing.Size(35, 20)
        Me.text_23.TabIndex = 10422
        Me.text_23.Tag = "23"
        Me.text_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.text_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = Nothing
        Me.text_24.CbBuscarPosicion = 0
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_24.CbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(88, 56)
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(63, 20)
        Me.text_24.TabIndex = 10420
        Me.text_24.Tag = "24"
        Me.text_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(2, 57)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx38.TabIndex = 10421
        Me.LabelEx38.Text = "D.P.P"
        Me.LabelEx38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(71, 59)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx13.TabIndex = 10423
        Me.LabelEx13.Text = "%:"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(155, 60)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx50.TabIndex = 74783
        Me.LabelEx50.Text = "€"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(155, 84)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx51.TabIndex = 74782
        Me.LabelEx51.Text = "€"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(155, 13)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx53.TabIndex = 74781
        Me.LabelEx53.Text = "€"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(155, 37)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx54.TabIndex = 74780
        Me.LabelEx54.Text = "€"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(155, 132)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx49.TabIndex = 74780
        Me.LabelEx49.Text = "€"
        Me.LabelEx49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(155, 109)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx55.TabIndex = 74781
        Me.LabelEx55.Text = "€"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(155, 179)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx56.TabIndex = 74782
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(155, 155)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx57.TabIndex = 74783
        Me.LabelEx57.Text = "€"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(1, 7)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(168, 193)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(173, 387)
        Me.ShapeContainer1.TabIndex = 74784
        Me.ShapeContainer1.TabStop = False
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(70, 35)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx58.TabIndex = 10423
        Me.LabelEx58.Text = "%:"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_25.BackColor = System.Drawing.Color.White
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = Nothing
        Me.text_25.CbBuscarPosicion = 0
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_25.CbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Black
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(9, 60)
        Me.text_25.MaxLength = 50
        Me.text_25.Name = "text_25"
        Me.text_25.Size = New System.Drawing.Size(103, 20)
        Me.text_25.TabIndex = 4324306
        Me.text_25.Tag = "25"
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_26.Location = New System.Drawing.Point(114, 60)
        Me.text_26.Name = "text_26"
        Me.text_26.Size = New System.Drawing.Size(93, 20)
        Me.text_26.TabIndex = 4324307
        Me.text_26.Tag = "26"
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(225, 44)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx64.TabIndex = 4324308
        Me.LabelEx64.Text = "Su Pedido"
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(329, 44)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(98, 13)
        Me.LabelEx65.TabIndex = 4324309
        Me.LabelEx65.Text = "Su Fecha Pedido"
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(115, 45)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx66.TabIndex = 4324308
        Me.LabelEx66.Text = "Su Fecha Ped."
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(9, 46)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx67.TabIndex = 4324309
        Me.LabelEx67.Text = "Su Pedido"
        '
        'PedCompra_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.AjustarSplitContainer4
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.TamAñoObjetosSinTabPage1
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "PedCompra_F_General"
        Me.Text = "PedCompra_F_General"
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
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
