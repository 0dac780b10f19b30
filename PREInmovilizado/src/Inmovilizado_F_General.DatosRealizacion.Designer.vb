Partial Public Class Inmovilizado_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        ' 
        ' txtinmrealmantenimiento_6
        ' 
        Me.txtinmrealmantenimiento_6.CbBuscarEntidad = "Proveedor"
        Me.txtinmrealmantenimiento_6.CbBuscarPosicion = 0
        Me.txtinmrealmantenimiento_6.CbDecimals = CType(2, Byte)
        Me.txtinmrealmantenimiento_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmrealmantenimiento_6.CbEsRequerido = False
        Me.txtinmrealmantenimiento_6.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtinmrealmantenimiento_6.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.txtinmrealmantenimiento_6.CbUserValues = Nothing
        Me.txtinmrealmantenimiento_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmrealmantenimiento_6.ForeColor = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_6.Location = New System.Drawing.Point(310, 72)
        Me.txtinmrealmantenimiento_6.Name = "txtinmrealmantenimiento_6"
        Me.txtinmrealmantenimiento_6.ReadOnly = True
        Me.txtinmrealmantenimiento_6.Size = New System.Drawing.Size(32, 20)
        Me.txtinmrealmantenimiento_6.TabIndex = 10171
        Me.txtinmrealmantenimiento_6.Tag = "6"
        Me.txtinmrealmantenimiento_6.Visible = False
        ' 
        ' txtinmrealmantenimiento_5
        ' 
        Me.txtinmrealmantenimiento_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmrealmantenimiento_5.CbBuscarEntidad = "Personal"
        Me.txtinmrealmantenimiento_5.CbBuscarPosicion = 0
        Me.txtinmrealmantenimiento_5.CbDecimals = CType(2, Byte)
        Me.txtinmrealmantenimiento_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmrealmantenimiento_5.CbEsRequerido = False
        Me.txtinmrealmantenimiento_5.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtinmrealmantenimiento_5.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.txtinmrealmantenimiento_5.CbUserValues = Nothing
        Me.txtinmrealmantenimiento_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmrealmantenimiento_5.ForeColor = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_5.Location = New System.Drawing.Point(275, 72)
        Me.txtinmrealmantenimiento_5.Name = "txtinmrealmantenimiento_5"
        Me.txtinmrealmantenimiento_5.ReadOnly = True
        Me.txtinmrealmantenimiento_5.Size = New System.Drawing.Size(32, 20)
        Me.txtinmrealmantenimiento_5.TabIndex = 10168
        Me.txtinmrealmantenimiento_5.Tag = "5"
        ' 
        ' inmmantenimiento_2
        ' 
        Me.inmmantenimiento_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.inmmantenimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.inmmantenimiento_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inmmantenimiento_2.CbBuscarEntidad = "inmmantenimiento"
        Me.inmmantenimiento_2.CbBuscarPosicion = 8
        Me.inmmantenimiento_2.CbDecimals = CType(2, Byte)
        Me.inmmantenimiento_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.inmmantenimiento_2.CbEsRequerido = False
        Me.inmmantenimiento_2.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.inmmantenimiento_2.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.inmmantenimiento_2.CbUserValues = Nothing
        Me.inmmantenimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.inmmantenimiento_2.ForeColor = System.Drawing.Color.Red
        Me.inmmantenimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.inmmantenimiento_2.Location = New System.Drawing.Point(72, 149)
        Me.inmmantenimiento_2.Multiline = True
        Me.inmmantenimiento_2.Name = "inmmantenimiento_2"
        Me.inmmantenimiento_2.ReadOnly = True
        Me.inmmantenimiento_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.inmmantenimiento_2.Size = New System.Drawing.Size(666, 96)
        Me.inmmantenimiento_2.TabIndex = 10098
        Me.inmmantenimiento_2.Tag = "10"
        ' 
        ' txtinmrealmantenimiento_3
        ' 
        Me.txtinmrealmantenimiento_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmrealmantenimiento_3.CbBuscarEntidad = "inmmantenimiento"
        Me.txtinmrealmantenimiento_3.CbBuscarPosicion = 0
        Me.txtinmrealmantenimiento_3.CbDecimals = CType(2, Byte)
        Me.txtinmrealmantenimiento_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmrealmantenimiento_3.CbEsRequerido = False
        Me.txtinmrealmantenimiento_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtinmrealmantenimiento_3.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.txtinmrealmantenimiento_3.CbUserValues = Nothing
        Me.txtinmrealmantenimiento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmrealmantenimiento_3.ForeColor = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_3.Location = New System.Drawing.Point(338, 165)
        Me.txtinmrealmantenimiento_3.Name = "txtinmrealmantenimiento_3"
        Me.txtinmrealmantenimiento_3.ReadOnly = True
        Me.txtinmrealmantenimiento_3.Size = New System.Drawing.Size(47, 20)
        Me.txtinmrealmantenimiento_3.TabIndex = 10165
        Me.txtinmrealmantenimiento_3.Tag = "3"
        ' 
        ' inmmantenimiento_1
        ' 
        Me.inmmantenimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.inmmantenimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.inmmantenimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inmmantenimiento_1.CbBuscarEntidad = "inmmantenimiento"
        Me.inmmantenimiento_1.CbBuscarPosicion = 5
        Me.inmmantenimiento_1.CbDecimals = CType(2, Byte)
        Me.inmmantenimiento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.inmmantenimiento_1.CbEsRequerido = False
        Me.inmmantenimiento_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.inmmantenimiento_1.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.inmmantenimiento_1.CbUserValues = Nothing
        Me.inmmantenimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.inmmantenimiento_1.ForeColor = System.Drawing.Color.Red
        Me.inmmantenimiento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.inmmantenimiento_1.Location = New System.Drawing.Point(99, 110)
        Me.inmmantenimiento_1.Name = "inmmantenimiento_1"
        Me.inmmantenimiento_1.ReadOnly = True
        Me.inmmantenimiento_1.Size = New System.Drawing.Size(639, 20)
        Me.inmmantenimiento_1.TabIndex = 10097
        Me.inmmantenimiento_1.Tag = "9"
        ' 
        ' txtinmrealmantenimiento_1
        ' 
        Me.txtinmrealmantenimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmrealmantenimiento_1.CbBuscarEntidad = Nothing
        Me.txtinmrealmantenimiento_1.CbBuscarPosicion = 0
        Me.txtinmrealmantenimiento_1.CbDecimals = CType(2, Byte)
        Me.txtinmrealmantenimiento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmrealmantenimiento_1.CbEsRequerido = False
        Me.txtinmrealmantenimiento_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtinmrealmantenimiento_1.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.txtinmrealmantenimiento_1.CbUserValues = Nothing
        Me.txtinmrealmantenimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmrealmantenimiento_1.ForeColor = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_1.Location = New System.Drawing.Point(172, 165)
        Me.txtinmrealmantenimiento_1.Name = "txtinmrealmantenimiento_1"
        Me.txtinmrealmantenimiento_1.ReadOnly = True
        Me.txtinmrealmantenimiento_1.Size = New System.Drawing.Size(47, 20)
        Me.txtinmrealmantenimiento_1.TabIndex = 10096
        Me.txtinmrealmantenimiento_1.Tag = "1"
        ' 
        ' txtinmrealmantenimiento_0
        ' 
        Me.txtinmrealmantenimiento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmrealmantenimiento_0.CbBuscarEntidad = Nothing
        Me.txtinmrealmantenimiento_0.CbBuscarPosicion = 0
        Me.txtinmrealmantenimiento_0.CbDecimals = CType(2, Byte)
        Me.txtinmrealmantenimiento_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmrealmantenimiento_0.CbEsRequerido = False
        Me.txtinmrealmantenimiento_0.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtinmrealmantenimiento_0.CbTipoTexto = CLPTextBox.TipTexto.None
        Me.txtinmrealmantenimiento_0.CbUserValues = Nothing
        Me.txtinmrealmantenimiento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmrealmantenimiento_0.ForeColor = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_0.Location = New System.Drawing.Point(119, 165)
        Me.txtinmrealmantenimiento_0.Name = "txtinmrealmantenimiento_0"
        Me.txtinmrealmantenimiento_0.ReadOnly = True
        Me.txtinmrealmantenimiento_0.Size = New System.Drawing.Size(47, 20)
        Me.txtinmrealmantenimiento_0.TabIndex = 10095
        Me.txtinmrealmantenimiento_0.Tag = "0"
        ' 
        ' LabelEx28
        ' 
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(75, 133)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(257, 13)
        Me.LabelEx28.TabIndex = 10094
        Me.LabelEx28.Text = "Tareas Realizar Planificación Mantenimiento"
        ' 
        ' LabelEx18
        ' 
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(103, 95)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(230, 13)
        Me.LabelEx18.TabIndex = 10092
        Me.LabelEx18.Text = "Frecuencia Planificación Mantenimiento"
        ' 
        ' LabelEx20
        ' 
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(4, 16)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx20.TabIndex = 10091
        Me.LabelEx20.Text = "Fecha Realización :"
        ' 
        ' txtinmrealmantenimiento_2
        ' 
        Me.txtinmrealmantenimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmrealmantenimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmrealmantenimiento_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtinmrealmantenimiento_2.Location = New System.Drawing.Point(119, 12)
        Me.txtinmrealmantenimiento_2.Name = "txtinmrealmantenimiento_2"
        Me.txtinmrealmantenimiento_2.Size = New System.Drawing.Size(92, 20)
        Me.txtinmrealmantenimiento_2.TabIndex = 0
        Me.txtinmrealmantenimiento_2.Tag = "2"
        ' 
        ' Inmovilizado_F_General
        ' 
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0F, 13.0F)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Inmovilizado_F_General"
        Me.Text = "Inmovilizado_F_General"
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
        CType(Me.BtnBuscarFaCompra_Inm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        CType(Me.BtnBuscarProveedorCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        CType(Me.BtnBuscarProveedor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBucarPersonal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarInmMantenimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor_InmReal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal_InmReal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
