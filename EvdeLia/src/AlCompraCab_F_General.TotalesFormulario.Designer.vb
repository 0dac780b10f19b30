Partial Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region " Código generado por el Diseñador Windows Forms "

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
        'Se puede modificar usando el Diseñador de Windows Forms.  
        'No lo modifique con el editor de código.
        Me.text_28.CbBuscarPosicion = 1
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = CType(",", Char)
        Me.text_28.cbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(34, 51)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(172, 20)
        Me.text_28.TabIndex = 4324265
        '
        'LabelEx38
        '
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(6, 56)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx38.TabIndex = 10412
        Me.LabelEx38.Text = "D.P.P"
        Me.LabelEx38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_24
        '
        Me.text_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = Nothing
        Me.text_24.CbBuscarPosicion = 0
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = CType(",", Char)
        Me.text_24.cbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Numero
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(86, 54)
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(70, 20)
        Me.text_24.TabIndex = 10404
        Me.text_24.Tag = "24"
        Me.text_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_23
        '
        Me.text_23.BackColor = System.Drawing.Color.White
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = Nothing
        Me.text_23.CbBuscarPosicion = 0
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = CType(",", Char)
        Me.text_23.cbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Numero
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Black
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(37, 54)
        Me.text_23.MaxLength = 50
        Me.text_23.Name = "text_23"
        Me.text_23.Size = New System.Drawing.Size(31, 20)
        Me.text_23.TabIndex = 10418
        Me.text_23.Tag = "23"
        Me.text_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx39
        '
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(66, 57)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx39.TabIndex = 10419
        Me.LabelEx39.Text = "%:"
        Me.LabelEx39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx47
        '
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(156, 59)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx47.TabIndex = 74783
        Me.LabelEx47.Text = "€"
        Me.LabelEx47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx48
        '
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(156, 83)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx48.TabIndex = 74782
        Me.LabelEx48.Text = "€"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx50
        '
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(156, 12)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx50.TabIndex = 74781
        Me.LabelEx50.Text = "€"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx51
        '
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(156, 36)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx51.TabIndex = 74780
        Me.LabelEx51.Text = "€"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx45
        '
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(156, 130)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx45.TabIndex = 74780
        Me.LabelEx45.Text = "€"
        Me.LabelEx45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx53
        '
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(156, 108)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx53.TabIndex = 74781
        Me.LabelEx53.Text = "€"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx54
        '
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(156, 177)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx54.TabIndex = 74782
        Me.LabelEx54.Text = "€"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx55
        '
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(156, 153)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx55.TabIndex = 74783
        Me.LabelEx55.Text = "€"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx56
        '
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(65, 153)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(24, 13)
        Me.LabelEx56.TabIndex = 74784
        Me.LabelEx56.Text = "%"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(3, 6)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(166, 195)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(173, 349)
        Me.ShapeContainer1.TabIndex = 74785
        Me.ShapeContainer1.TabStop = False
        '
        'text_25
        '
        Me.text_25.BackColor = System.Drawing.Color.White
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = Nothing
        Me.text_25.CbBuscarPosicion = 0
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = CType(",", Char)
        Me.text_25.cbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Black
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(402, 13)
        Me.text_25.MaxLength = 50
        Me.text_25.Name = "text_25"
        Me.text_25.Size = New System.Drawing.Size(120, 20)
        Me.text_25.TabIndex = 4324266
        Me.text_25.Tag = "25"
        '
        'text_26
        '
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_26.Location = New System.Drawing.Point(524, 13)
        Me.text_26.Name = "text_26"
        Me.text_26.Size = New System.Drawing.Size(102, 20)
        Me.text_26.TabIndex = 4324266
        Me.text_26.Tag = "26"
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(407, -1)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx58.TabIndex = 4324267
        Me.LabelEx58.Text = "Su Albarán"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(530, -1)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx59.TabIndex = 4324268
        Me.LabelEx59.Text = "Su Fecha Alb."
        '
        'AlCompraCab_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.HalfCabAdvExc
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.HalfLiAdvExc
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "AlCompraCab_F_General"
        Me.Text = "AlCompraCab_F_General"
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
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPedCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor_AlCompraCab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
