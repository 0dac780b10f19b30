Partial Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtpetofertaanexo_7
        '
        Me.txtpetofertaanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_7.CbBuscarEntidad = "proveedor3"
        Me.txtpetofertaanexo_7.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_7.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_7.CbEsRequerido = False
        Me.txtpetofertaanexo_7.CbFormat = CLPTextBox.tbFormats.ALN_SINFORMATO
        Me.txtpetofertaanexo_7.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtpetofertaanexo_7.CbUserValues = Nothing
        Me.txtpetofertaanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_7.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_7.Location = New System.Drawing.Point(60, 212)
        Me.txtpetofertaanexo_7.Name = "txtpetofertaanexo_7"
        Me.txtpetofertaanexo_7.ReadOnly = True
        Me.txtpetofertaanexo_7.Size = New System.Drawing.Size(23, 20)
        Me.txtpetofertaanexo_7.TabIndex = 10189
        Me.txtpetofertaanexo_7.Tag = "7"
        '
        'txtpetofertaanexo_9
        '
        Me.txtpetofertaanexo_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_9.CbBuscarEntidad = "proveedor4"
        Me.txtpetofertaanexo_9.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_9.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_9.CbEsRequerido = False
        Me.txtpetofertaanexo_9.CbFormat = CLPTextBox.tbFormats.ALN_SINFORMATO
        Me.txtpetofertaanexo_9.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtpetofertaanexo_9.CbUserValues = Nothing
        Me.txtpetofertaanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_9.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_9.Location = New System.Drawing.Point(60, 282)
        Me.txtpetofertaanexo_9.Name = "txtpetofertaanexo_9"
        Me.txtpetofertaanexo_9.ReadOnly = True
        Me.txtpetofertaanexo_9.Size = New System.Drawing.Size(23, 20)
        Me.txtpetofertaanexo_9.TabIndex = 10188
        Me.txtpetofertaanexo_9.Tag = "9"
        '
        'txtpetofertaanexo_0
        '
        Me.txtpetofertaanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_0.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_0.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_0.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_0.CbEsRequerido = False
        Me.txtpetofertaanexo_0.CbFormat = CLPTextBox.tbFormats.ALN_SINFORMATO
        Me.txtpetofertaanexo_0.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtpetofertaanexo_0.CbUserValues = Nothing
        Me.txtpetofertaanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_0.Location = New System.Drawing.Point(59, 73)
        Me.txtpetofertaanexo_0.Name = "txtpetofertaanexo_0"
        Me.txtpetofertaanexo_0.ReadOnly = True
        Me.txtpetofertaanexo_0.Size = New System.Drawing.Size(23, 20)
        Me.txtpetofertaanexo_0.TabIndex = 10187
        Me.txtpetofertaanexo_0.Tag = "0"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 352)
        Me.ShapeContainer2.TabIndex = 10215
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(20, 253)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(616, 55)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(21, 186)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(616, 53)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(20, 112)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(616, 53)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(20, 45)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(616, 53)
        '
        'text_2
        '
        Me.text_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.CbBuscarEntidad = "tipestadopetoferta"
        Me.text_2.CbBuscarPosicion = 0
        Me.text_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.LIST
        Me.text_2.ContextMenuStrip = Me.CMCombo
        Me.text_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.FormattingEnabled = True
        Me.text_2.Location = New System.Drawing.Point(432, 54)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(181, 21)
        Me.text_2.TabIndex = 7
        Me.text_2.Tag = "2"
        '
        'text_6
        '
        Me.text_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.CbBuscarEntidad = "tipfirmreal"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.LIST
        Me.text_6.ContextMenuStrip = Me.CMCombo
        Me.text_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.FormattingEnabled = True
        Me.text_6.Location = New System.Drawing.Point(244, 15)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(181, 21)
        Me.text_6.TabIndex = 4
        Me.text_6.Tag = "6"
        '
        'text_7
        '
        Me.text_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.CbBuscarEntidad = "tipfirmrev"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.LIST
        Me.text_7.ContextMenuStrip = Me.CMCombo
        Me.text_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.FormattingEnabled = True
        Me.text_7.Location = New System.Drawing.Point(431, 15)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(181, 21)
        Me.text_7.TabIndex = 5
        Me.text_7.Tag = "7"
        '
        'text_8
        '
        Me.text_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.CbBuscarEntidad = "tipfirmaprob"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.LIST
        Me.text_8.ContextMenuStrip = Me.CMCombo
        Me.text_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.FormattingEnabled = True
        Me.text_8.Location = New System.Drawing.Point(244, 54)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(181, 21)
        Me.text_8.TabIndex = 6
        Me.text_8.Tag = "8"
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.ALN_SINFORMATO
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(362, 16)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(23, 20)
        Me.text_0.TabIndex = 10248
        Me.text_0.Tag = "0"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(645, -1)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx21.TabIndex = 10250
        Me.LabelEx21.Text = "Personal que le Atendio"
        Me.LabelEx21.Visible = False
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.White
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = Nothing
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.ALN_SINFORMATO
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Black
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(646, 15)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(14, 20)
        Me.text_9.TabIndex = 10249
        Me.text_9.Tag = "9"
        Me.text_9.Visible = False
        '
        'PetOferta_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.Medio
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "PetOferta_F_General"
        Me.Text = "PetOferta_F_General"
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
        CType(Me.BtnBuscarProv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProv3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProv4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProv2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.BtnBuscarPro4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPro3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
