Imports NEGGeneral

Partial Public Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        '
        'LabelEx70
        '
        Me.LabelEx70.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx70.TabIndex = 4324337
        Me.LabelEx70.Text = "Población"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Cliente"
        Me.text_4.CbBuscarPosicion = 1
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(97, 57)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(21, 20)
        Me.text_4.TabIndex = 4324343
        Me.text_4.Tag = "4"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Personal_2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(462, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(205, 38)
        Me.GroupBox1.TabIndex = 4324344
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Personal que realiza el pedido"
        '
        'Personal_2
        '
        Me.Personal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Personal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Personal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Personal_2.CbBuscarEntidad = ""
        Me.Personal_2.CbBuscarPosicion = 0
        Me.Personal_2.CbDecimals = CType(2, Byte)
        Me.Personal_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Personal_2.CbEsRequerido = False
        Me.Personal_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.Personal_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Personal_2.CbUserValues = Nothing
        Me.Personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Personal_2.ForeColor = System.Drawing.Color.Red
        Me.Personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Personal_2.Location = New System.Drawing.Point(6, 14)
        Me.Personal_2.Name = "Personal_2"
        Me.Personal_2.ReadOnly = True
        Me.Personal_2.Size = New System.Drawing.Size(192, 20)
        Me.Personal_2.TabIndex = 4324335
        Me.Personal_2.Tag = ""
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx81.Location = New System.Drawing.Point(360, 42)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx81.TabIndex = 4324353
        Me.LabelEx81.Text = "Obra /Pry."
        '
        'text_34
        '
        Me.text_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_34.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_34.CbBuscarEntidad = "prygestion"
        Me.text_34.CbBuscarPosicion = 11
        Me.text_34.CbDecimals = CType(2, Byte)
        Me.text_34.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_34.CbEsRequerido = False
        Me.text_34.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_34.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_34.CbUserValues = Nothing
        Me.text_34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_34.ForeColor = System.Drawing.Color.Red
        Me.text_34.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_34.Location = New System.Drawing.Point(356, 57)
        Me.text_34.Name = "text_34"
        Me.text_34.ReadOnly = True
        Me.text_34.Size = New System.Drawing.Size(113, 20)
        Me.text_34.TabIndex = 4324351
        '
        'text_29
        '
        Me.text_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_29.CbBuscarEntidad = "prygestion"
        Me.text_29.CbBuscarPosicion = 0
        Me.text_29.CbDecimals = CType(2, Byte)
        Me.text_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_29.CbEsRequerido = False
        Me.text_29.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_29.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_29.CbUserValues = Nothing
        Me.text_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_29.ForeColor = System.Drawing.Color.Red
        Me.text_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_29.Location = New System.Drawing.Point(359, 57)
        Me.text_29.Name = "text_29"
        Me.text_29.ReadOnly = True
        Me.text_29.Size = New System.Drawing.Size(26, 20)
        Me.text_29.TabIndex = 4324352
        Me.text_29.Tag = "29"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(475, 80)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx64.TabIndex = 4324354
        Me.LabelEx64.Text = "C.P."
        '
        'LabelEx67
        '
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(156, 36)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx67.TabIndex = 4324325
        Me.LabelEx67.Text = "€"
        Me.LabelEx67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(325, 2)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx30.TabIndex = 4324357
        Me.LabelEx30.Text = "Hora"
        '
        'text_30
        '
        Me.text_30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.CustomFormat = "hh:mm"
        Me.text_30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_30.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_30.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.text_30.Location = New System.Drawing.Point(321, 17)
        Me.text_30.Name = "text_30"
        Me.text_30.ShowUpDown = True
        Me.text_30.Size = New System.Drawing.Size(76, 20)
        Me.text_30.TabIndex = 4324359
        Me.text_30.Tag = "30"
        '
        'BtnMasUtilidades
        '
        Me.BtnMasUtilidades.BackColor = System.Drawing.Color.Transparent
        Me.BtnMasUtilidades.ContextMenuStrip = Me.CMSMasUtilidades
        Me.BtnMasUtilidades.FlatAppearance.BorderSize = 0
        Me.BtnMasUtilidades.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.BtnMasUtilidades.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.BtnMasUtilidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMasUtilidades.ForeColor = System.Drawing.Color.MediumBlue
        Me.BtnMasUtilidades.Image = CType(resources.GetObject("BtnMasUtilidades.Image"), System.Drawing.Image)
        Me.BtnMasUtilidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMasUtilidades.Location = New System.Drawing.Point(676, 1)
        Me.BtnMasUtilidades.Name = "BtnMasUtilidades"
        Me.BtnMasUtilidades.Size = New System.Drawing.Size(91, 21)
        Me.BtnMasUtilidades.TabIndex = 15
        Me.BtnMasUtilidades.Text = "+ Utilidades"
        Me.BtnMasUtilidades.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMasUtilidades.UseVisualStyleBackColor = False
        '
        'CMSMasUtilidades
        '
        Me.CMSMasUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IEnviarEmail, Me.IAsignarAllPry})
        Me.CMSMasUtilidades.Name = "CMSMasUtilidades"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(269, 48)
        '
        'IEnviarEmail
        '
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(268, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        '
        'IAsignarAllPry
        '
        Me.IAsignarAllPry.Image = CType(resources.GetObject("IAsignarAllPry.Image"), System.Drawing.Image)
        Me.IAsignarAllPry.Name = "IAsignarAllPry"
        Me.IAsignarAllPry.Size = New System.Drawing.Size(268, 22)
        Me.IAsignarAllPry.Text = "Asignar todas las líneas a una Obra/Pry."
        '
        'PedVenta_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Mediano
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Grande
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "PedVenta_F_General"
        Me.Text = "PedVenta_F_General"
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
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnbuscarpersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnbuscarpersonal_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_VerNSeries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNIFCliVarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.CMTalla.ResumeLayout(False)
        CType(Me.BtnBuscarTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPreLinea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFactor.ResumeLayout(False)
        Me.GBFactor.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.CMSMasUtilidades.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
