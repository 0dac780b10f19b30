Partial Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'text_28
        '
        Me.text_28.TabIndex = 4324323
        Me.text_28.Tag = "28"
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_27.CbBuscarEntidad = "clidomiciliofact"
        Me.text_27.CbBuscarPosicion = 1
        Me.text_27.CbDecimals = CType(2, Byte)
        Me.text_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_27.CbEsRequerido = False
        Me.text_27.CbFormat = CLPTextBox.tbFormats.TbTexto
        Me.text_27.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_27.CbUserValues = Nothing
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Red
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.Location = New System.Drawing.Point(311, 89)
        Me.text_27.Name = "text_27"
        Me.text_27.ReadOnly = True
        Me.text_27.Size = New System.Drawing.Size(216, 20)
        Me.text_27.TabIndex = 4324329
        Me.text_27.Tag = "27"
        '
        'text_29
        '
        Me.text_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_29.CbBuscarEntidad = "clidomiciliofact"
        Me.text_29.CbBuscarPosicion = 3
        Me.text_29.CbDecimals = CType(2, Byte)
        Me.text_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_29.CbEsRequerido = False
        Me.text_29.CbFormat = CLPTextBox.tbFormats.TbTexto
        Me.text_29.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_29.CbUserValues = Nothing
        Me.text_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_29.ForeColor = System.Drawing.Color.Red
        Me.text_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_29.Location = New System.Drawing.Point(321, 89)
        Me.text_29.Name = "text_29"
        Me.text_29.ReadOnly = True
        Me.text_29.Size = New System.Drawing.Size(188, 20)
        Me.text_29.TabIndex = 4324322
        Me.text_29.Tag = "29"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(308, 74)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx68.TabIndex = 4324328
        Me.LabelEx68.Text = "Dirección"
        '
        'text_30
        '
        Me.text_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_30.CbBuscarEntidad = "clidomiciliofact"
        Me.text_30.CbBuscarPosicion = 4
        Me.text_30.CbDecimals = CType(2, Byte)
        Me.text_30.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_30.CbEsRequerido = False
        Me.text_30.CbFormat = CLPTextBox.tbFormats.TbEntero
        Me.text_30.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_30.CbUserValues = Nothing
        Me.text_30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_30.ForeColor = System.Drawing.Color.Red
        Me.text_30.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_30.Location = New System.Drawing.Point(594, 89)
        Me.text_30.MaxLength = 50
        Me.text_30.Name = "text_30"
        Me.text_30.ReadOnly = True
        Me.text_30.Size = New System.Drawing.Size(62, 20)
        Me.text_30.TabIndex = 4324324
        Me.text_30.Tag = "30"
        Me.text_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(320, 96)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(101, 13)
        Me.LabelEx69.TabIndex = 4324327
        Me.LabelEx69.Text = "Provincia Cliente"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(532, 74)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx70.TabIndex = 4324326
        Me.LabelEx70.Text = "Población"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(421, 96)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx71.TabIndex = 4324325
        Me.LabelEx71.Text = "CP Cliente"
        '
        'text_26
        '
        Me.text_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_26.CbBuscarEntidad = "clidomiciliofact"
        Me.text_26.CbBuscarPosicion = 0
        Me.text_26.CbDecimals = CType(2, Byte)
        Me.text_26.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_26.CbEsRequerido = False
        Me.text_26.CbFormat = CLPTextBox.tbFormats.TbTexto
        Me.text_26.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_26.CbUserValues = Nothing
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColor = System.Drawing.Color.Red
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Location = New System.Drawing.Point(323, 89)
        Me.text_26.Name = "text_26"
        Me.text_26.ReadOnly = True
        Me.text_26.Size = New System.Drawing.Size(122, 20)
        Me.text_26.TabIndex = 4324332
        Me.text_26.Tag = "26"
        Me.text_26.Visible = False
        '
        'AlVenta_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.lineXlineY12
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.lineXlineY4
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "AlVenta_F_General"
        Me.Text = "AlVenta_F_General"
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
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente_AlVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCliBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()

        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPedVentaLinea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
