Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero


    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Presupuesto_F_General))
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(86, 11)
        Me.text_0.MaxLength = 50
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(27, 20)
        Me.text_0.TabIndex = 4324326
        Me.text_0.Tag = "0"
        Me.text_0.Visible = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(173, 349)
        Me.ShapeContainer2.TabIndex = 4324356
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(2, 5)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(167, 188)
        '
        'LabelEx77
        '
        Me.LabelEx77.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx77.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx77.Location = New System.Drawing.Point(75, 129)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx77.TabIndex = 4324354
        Me.LabelEx77.Text = "%:"
        Me.LabelEx77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx78
        '
        Me.LabelEx78.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx78.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx78.Location = New System.Drawing.Point(74, 153)
        Me.LabelEx78.Name = "LabelEx78"
        Me.LabelEx78.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx78.TabIndex = 4324351
        Me.LabelEx78.Text = "%:"
        Me.LabelEx78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = CType(0, Short)
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Red
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(93, 76)
        Me.text_12.Name = "text_12"
        Me.text_12.ReadOnly = True
        Me.text_12.Size = New System.Drawing.Size(62, 20)
        Me.text_12.TabIndex = 4324349
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PersonalRea_2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(494, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 38)
        Me.GroupBox1.TabIndex = 4324345
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Personal realizador del presup."
        '
        'PersonalRea_2
        '
        Me.PersonalRea_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PersonalRea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PersonalRea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PersonalRea_2.CbBuscarEntidad = ""
        Me.PersonalRea_2.CbBuscarPosicion = CType(0, Short)
        Me.PersonalRea_2.CbDecimals = CType(2, Byte)
        Me.PersonalRea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.PersonalRea_2.CbEsRequerido = False
        Me.PersonalRea_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.PersonalRea_2.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.PersonalRea_2.CbUserValues = Nothing
        Me.PersonalRea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PersonalRea_2.ForeColor = System.Drawing.Color.Red
        Me.PersonalRea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.PersonalRea_2.Location = New System.Drawing.Point(6, 14)
        Me.PersonalRea_2.Name = "PersonalRea_2"
        Me.PersonalRea_2.ReadOnly = True
        Me.PersonalRea_2.Size = New System.Drawing.Size(205, 20)
        Me.PersonalRea_2.TabIndex = 4324335
        Me.PersonalRea_2.Tag = ""
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(276, 70)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx26.TabIndex = 4324347
        Me.LabelEx26.Text = "Provincia"
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(212, 70)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx83.TabIndex = 4324348
        Me.LabelEx83.Text = "CP"
        '
        'LabelEx84
        '
        Me.LabelEx84.AutoSize = True
        Me.LabelEx84.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx84.Location = New System.Drawing.Point(421, -2)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx84.TabIndex = 4324363
        Me.LabelEx84.Text = "Hora"
        '
        'text_31
        '
        Me.text_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.CustomFormat = "hh:mm"
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.text_31.Location = New System.Drawing.Point(418, 11)
        Me.text_31.Name = "text_31"
        Me.text_31.ShowUpDown = True
        Me.text_31.Size = New System.Drawing.Size(73, 20)
        Me.text_31.TabIndex = 4324362
        Me.text_31.Tag = "31"
        '
        'IAsignarAllPry
        '
        Me.IAsignarAllPry.Image = CType(resources.GetObject("IAsignarAllPry.Image"), System.Drawing.Image)
        Me.IAsignarAllPry.Name = "IAsignarAllPry"
        Me.IAsignarAllPry.Size = New System.Drawing.Size(268, 22)
        Me.IAsignarAllPry.Text = "Asignar todas las líneas a una Obra/Pry."
        '
        'Presupuesto_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Cabecera
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.TabPage
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Presupuesto_F_General"
        Me.Text = "Presupuesto_F_General"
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
        CType(Me.TBtnTrazabilidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliDomicilio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarDomicilioEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMasUtilidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSMasUtilidades.ResumeLayout(False)
        CType(Me.BtnBuscarPersonalRealizador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAsignarProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNIFCliVarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.GBFactor.ResumeLayout(False)
        Me.GBFactor.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
