Partial Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.LabelEx62.TabIndex = 74782
        Me.LabelEx62.Text = "€"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(157, 12)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx63.TabIndex = 74781
        Me.LabelEx63.Text = "€"
        Me.LabelEx63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(157, 36)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx64.TabIndex = 74780
        Me.LabelEx64.Text = "€"
        Me.LabelEx64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(157, 130)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx60.TabIndex = 74780
        Me.LabelEx60.Text = "€"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(157, 107)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx65.TabIndex = 74781
        Me.LabelEx65.Text = "€"
        Me.LabelEx65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(157, 176)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx66.TabIndex = 74782
        Me.LabelEx66.Text = "€"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(157, 153)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx67.TabIndex = 74783
        Me.LabelEx67.Text = "€"
        Me.LabelEx67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RectangleShape2.Location = New System.Drawing.Point(3, 4)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(167, 194)
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(173, 349)
        Me.ShapeContainer2.TabIndex = 74784
        Me.ShapeContainer2.TabStop = False
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(75, 33)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx68.TabIndex = 74766
        Me.LabelEx68.Text = "%:"
        Me.LabelEx68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(74, 155)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(19, 13)
        Me.LabelEx69.TabIndex = 74766
        Me.LabelEx69.Text = "%:"
        Me.LabelEx69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(74, 131)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(18, 13)
        Me.LabelEx70.TabIndex = 74766
        Me.LabelEx70.Text = "%:"
        Me.LabelEx70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "prsseguimiento"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "-1"
        Me.UiTabPage3.Text = "1"
        '
        'Prestamo_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Grande
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Mediano
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Prestamo_F_General"
        Me.Text = "Prestamo_F_General"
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
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliDomicilio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
