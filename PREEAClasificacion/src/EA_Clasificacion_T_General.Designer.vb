<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_Clasificacion_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_Clasificacion_T_General))
        Me.gbCampo = New System.Windows.Forms.GroupBox
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.cbJornada = New CLPComboBox.ComboBoxEx
        Me.txtCompeticion = New CLPTextBox.TextBoxEx
        Me.btnAsignarArbitros = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnMostrarInformacion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAsignarCampos = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx68 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.BtnBuscarCompeticion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SCGoles1 = New System.Windows.Forms.SplitContainer
        Me.btnOcultarPestaña = New System.Windows.Forms.Button
        Me.cbTipListado = New CLPComboBox.ComboBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCampo.SuspendLayout()
        CType(Me.btnAsignarArbitros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMostrarInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAsignarCampos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCompeticion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCGoles1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.btnOcultarPestaña)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.[Default]
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Size = New System.Drawing.Size(900, 24)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnEjecutarProceso, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnDesMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerSeleccionados, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnOcultarPestaña, 0)
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatAppearance.BorderSize = 0
        Me.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnVerTodos.Location = New System.Drawing.Point(368, -23)
        Me.btnVerTodos.Size = New System.Drawing.Size(91, 19)
        Me.btnVerTodos.Visible = False
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatAppearance.BorderSize = 0
        Me.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnVerSeleccionados.Location = New System.Drawing.Point(433, -23)
        Me.btnVerSeleccionados.Size = New System.Drawing.Size(10, 20)
        Me.btnVerSeleccionados.Visible = False
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnDesMarcarTodos.Location = New System.Drawing.Point(281, -31)
        Me.btnDesMarcarTodos.Size = New System.Drawing.Size(10, 16)
        Me.btnDesMarcarTodos.Visible = False
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnMarcarTodos.Location = New System.Drawing.Point(265, -29)
        Me.btnMarcarTodos.Size = New System.Drawing.Size(10, 13)
        Me.btnMarcarTodos.Visible = False
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatAppearance.BorderSize = 0
        Me.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnEjecutarProceso.Location = New System.Drawing.Point(231, -26)
        Me.btnEjecutarProceso.Size = New System.Drawing.Size(12, 15)
        Me.btnEjecutarProceso.Visible = False
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnImprimir.Location = New System.Drawing.Point(11, 1)
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnHerramientas.Location = New System.Drawing.Point(101, 1)
        '
        'JTab
        '
        Me.JTab.Size = New System.Drawing.Size(900, 214)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.BackwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.gbCampo)
        Me.UiTabPage1.Size = New System.Drawing.Size(898, 192)
        Me.UiTabPage1.Text = "Resultados jornada"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.gbCampo, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(882, 30)
        Me.GroupBox1.Text = ""
        Me.GroupBox1.Visible = False
        '
        'gbCampo
        '
        Me.gbCampo.BackColor = System.Drawing.Color.Transparent
        Me.gbCampo.Controls.Add(Me.LabelEx2)
        Me.gbCampo.Controls.Add(Me.LabelEx1)
        Me.gbCampo.Controls.Add(Me.cbTipListado)
        Me.gbCampo.Controls.Add(Me.cbJornada)
        Me.gbCampo.Controls.Add(Me.txtCompeticion)
        Me.gbCampo.Controls.Add(Me.btnAsignarArbitros)
        Me.gbCampo.Controls.Add(Me.btnMostrarInformacion)
        Me.gbCampo.Controls.Add(Me.btnAsignarCampos)
        Me.gbCampo.Controls.Add(Me.LabelEx68)
        Me.gbCampo.Controls.Add(Me.LabelEx5)
        Me.gbCampo.Controls.Add(Me.BtnBuscarCompeticion)
        Me.gbCampo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCampo.Location = New System.Drawing.Point(11, 14)
        Me.gbCampo.Name = "gbCampo"
        Me.gbCampo.Size = New System.Drawing.Size(552, 167)
        Me.gbCampo.TabIndex = 423423452
        Me.gbCampo.TabStop = False
        Me.gbCampo.Text = "Competición"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(425, 19)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx1.TabIndex = 423423492
        Me.LabelEx1.Text = "Jornada"
        '
        'cbJornada
        '
        Me.cbJornada.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbJornada.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbJornada.BackColor = System.Drawing.Color.White
        Me.cbJornada.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cbJornada.CbBuscarEntidad = "tipestadopartido"
        Me.cbJornada.CbBuscarPosicion = 0
        Me.cbJornada.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cbJornada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbJornada.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cbJornada.ForeColor = System.Drawing.Color.Black
        Me.cbJornada.ForeColorDisabled = System.Drawing.Color.Red
        Me.cbJornada.FormattingEnabled = True
        Me.cbJornada.Location = New System.Drawing.Point(428, 35)
        Me.cbJornada.Name = "cbJornada"
        Me.cbJornada.Size = New System.Drawing.Size(99, 21)
        Me.cbJornada.TabIndex = 423423491
        Me.cbJornada.Tag = "4"
        '
        'txtCompeticion
        '
        Me.txtCompeticion.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCompeticion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCompeticion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompeticion.CbBuscarEntidad = "campo"
        Me.txtCompeticion.CbBuscarPosicion = 1
        Me.txtCompeticion.CbDecimals = CType(2, Byte)
        Me.txtCompeticion.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCompeticion.CbEsRequerido = False
        Me.txtCompeticion.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtCompeticion.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCompeticion.CbUserValues = Nothing
        Me.txtCompeticion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCompeticion.ForeColor = System.Drawing.Color.Red
        Me.txtCompeticion.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCompeticion.Location = New System.Drawing.Point(40, 35)
        Me.txtCompeticion.Name = "txtCompeticion"
        Me.txtCompeticion.ReadOnly = True
        Me.txtCompeticion.Size = New System.Drawing.Size(382, 20)
        Me.txtCompeticion.TabIndex = 423423485
        Me.txtCompeticion.Tag = "6"
        '
        'btnAsignarArbitros
        '
        Me.btnAsignarArbitros.Location = New System.Drawing.Point(428, 138)
        Me.btnAsignarArbitros.Name = "btnAsignarArbitros"
        Me.btnAsignarArbitros.Size = New System.Drawing.Size(104, 25)
        Me.btnAsignarArbitros.TabIndex = 423423484
        Me.btnAsignarArbitros.Values.Text = "Asignar árbitros"
        '
        'btnMostrarInformacion
        '
        Me.btnMostrarInformacion.Location = New System.Drawing.Point(337, 76)
        Me.btnMostrarInformacion.Name = "btnMostrarInformacion"
        Me.btnMostrarInformacion.Size = New System.Drawing.Size(132, 25)
        Me.btnMostrarInformacion.TabIndex = 423423484
        Me.btnMostrarInformacion.Values.Text = "Mostrar infromación"
        '
        'btnAsignarCampos
        '
        Me.btnAsignarCampos.Location = New System.Drawing.Point(318, 138)
        Me.btnAsignarCampos.Name = "btnAsignarCampos"
        Me.btnAsignarCampos.Size = New System.Drawing.Size(104, 25)
        Me.btnAsignarCampos.TabIndex = 423423484
        Me.btnAsignarCampos.Values.Text = "Asignar campos"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(39, 20)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx68.TabIndex = 423423448
        Me.LabelEx68.Text = "Competicion"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(39, 21)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx5.TabIndex = 423423448
        Me.LabelEx5.Text = "Campo"
        '
        'BtnBuscarCompeticion
        '
        Me.BtnBuscarCompeticion.Location = New System.Drawing.Point(6, 31)
        Me.BtnBuscarCompeticion.Name = "BtnBuscarCompeticion"
        Me.BtnBuscarCompeticion.Size = New System.Drawing.Size(28, 25)
        Me.BtnBuscarCompeticion.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnBuscarCompeticion.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCompeticion.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnBuscarCompeticion.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCompeticion.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnBuscarCompeticion.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCompeticion.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StateTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnBuscarCompeticion.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCompeticion.TabIndex = 423423449
        Me.BtnBuscarCompeticion.Tag = "campo"
        Me.BtnBuscarCompeticion.Values.Text = ""
        '
        'SCGoles1
        '
        Me.SCGoles1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCGoles1.Location = New System.Drawing.Point(0, 0)
        Me.SCGoles1.Name = "SCGoles1"
        Me.SCGoles1.Panel2Collapsed = True
        Me.SCGoles1.Size = New System.Drawing.Size(898, 288)
        Me.SCGoles1.SplitterDistance = 434
        Me.SCGoles1.TabIndex = 0
        '
        'btnOcultarPestaña
        '
        Me.btnOcultarPestaña.BackColor = System.Drawing.Color.Transparent
        Me.btnOcultarPestaña.FlatAppearance.BorderSize = 0
        Me.btnOcultarPestaña.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnOcultarPestaña.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnOcultarPestaña.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOcultarPestaña.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOcultarPestaña.Image = CType(resources.GetObject("btnOcultarPestaña.Image"), System.Drawing.Image)
        Me.btnOcultarPestaña.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOcultarPestaña.Location = New System.Drawing.Point(218, 1)
        Me.btnOcultarPestaña.Name = "btnOcultarPestaña"
        Me.btnOcultarPestaña.Size = New System.Drawing.Size(124, 23)
        Me.btnOcultarPestaña.TabIndex = 28
        Me.btnOcultarPestaña.Text = "Ocultar pestaña"
        Me.btnOcultarPestaña.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOcultarPestaña.UseVisualStyleBackColor = True
        '
        'cbTipListado
        '
        Me.cbTipListado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbTipListado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbTipListado.BackColor = System.Drawing.Color.White
        Me.cbTipListado.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cbTipListado.CbBuscarEntidad = "tiplistado"
        Me.cbTipListado.CbBuscarPosicion = 0
        Me.cbTipListado.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cbTipListado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTipListado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cbTipListado.ForeColor = System.Drawing.Color.Black
        Me.cbTipListado.ForeColorDisabled = System.Drawing.Color.Red
        Me.cbTipListado.FormattingEnabled = True
        Me.cbTipListado.Location = New System.Drawing.Point(40, 80)
        Me.cbTipListado.Name = "cbTipListado"
        Me.cbTipListado.Size = New System.Drawing.Size(290, 21)
        Me.cbTipListado.TabIndex = 423423491
        Me.cbTipListado.Tag = "4"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(37, 64)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx2.TabIndex = 423423492
        Me.LabelEx2.Text = "Listado"
        '
        'EA_Clasificacion_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.GrandeArriba
        Me.ClientSize = New System.Drawing.Size(900, 650)
        Me.Name = "EA_Clasificacion_T_General"
        Me.Text = "EA_Clasificacion_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCampo.ResumeLayout(False)
        Me.gbCampo.PerformLayout()
        CType(Me.btnAsignarArbitros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMostrarInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAsignarCampos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCompeticion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCGoles1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCampo As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarCompeticion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtCompeticion As CLPTextBox.TextBoxEx
    Friend WithEvents SCGoles1 As System.Windows.Forms.SplitContainer
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents cbJornada As CLPComboBox.ComboBoxEx
    Friend WithEvents btnAsignarArbitros As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAsignarCampos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnOcultarPestaña As System.Windows.Forms.Button
    Friend WithEvents btnMostrarInformacion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents cbTipListado As CLPComboBox.ComboBoxEx
End Class
