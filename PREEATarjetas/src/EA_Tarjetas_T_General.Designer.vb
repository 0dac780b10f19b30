<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_Tarjetas_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_Tarjetas_T_General))
        Me.TxtEquipo_0 = New CLPTextBox.TextBoxEx
        Me.TxtEquipo_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.BtnBuscarEquipo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCompeticion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.TxtCompeticion_1 = New CLPTextBox.TextBoxEx
        Me.TxtCompeticion_0 = New CLPTextBox.TextBoxEx
        Me.TxtEquipo_2 = New CLPTextBox.TextBoxEx
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarEquipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCompeticion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Opaque
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatAppearance.BorderSize = 0
        Me.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatAppearance.BorderSize = 0
        Me.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatAppearance.BorderSize = 0
        Me.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'JTab
        '
        Me.JTab.Size = New System.Drawing.Size(933, 123)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.DiagonalLeft
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.PictureBox1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarCompeticion)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.TxtCompeticion_1)
        Me.UiTabPage1.Controls.Add(Me.TxtCompeticion_0)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarEquipo)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.TxtEquipo_1)
        Me.UiTabPage1.Controls.Add(Me.TxtEquipo_0)
        Me.UiTabPage1.Controls.Add(Me.TxtEquipo_2)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 101)
        Me.UiTabPage1.Text = "Generación de Tarjetas"
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtEquipo_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtEquipo_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtEquipo_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarEquipo, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtCompeticion_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtCompeticion_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarCompeticion, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.PictureBox1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(857, 12)
        Me.GroupBox1.Size = New System.Drawing.Size(71, 21)
        Me.GroupBox1.Visible = False
        '
        'TxtEquipo_0
        '
        Me.TxtEquipo_0.BackColor = System.Drawing.Color.White
        Me.TxtEquipo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtEquipo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEquipo_0.CbBuscarEntidad = "equipo"
        Me.TxtEquipo_0.CbBuscarPosicion = 0
        Me.TxtEquipo_0.CbDecimals = CType(2, Byte)
        Me.TxtEquipo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtEquipo_0.CbEsRequerido = False
        Me.TxtEquipo_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtEquipo_0.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.TxtEquipo_0.CbUserValues = Nothing
        Me.TxtEquipo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtEquipo_0.ForeColor = System.Drawing.Color.Black
        Me.TxtEquipo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtEquipo_0.Location = New System.Drawing.Point(62, 60)
        Me.TxtEquipo_0.Name = "TxtEquipo_0"
        Me.TxtEquipo_0.Size = New System.Drawing.Size(28, 20)
        Me.TxtEquipo_0.TabIndex = 106
        '
        'TxtEquipo_1
        '
        Me.TxtEquipo_1.BackColor = System.Drawing.Color.White
        Me.TxtEquipo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtEquipo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEquipo_1.CbBuscarEntidad = "equipo"
        Me.TxtEquipo_1.CbBuscarPosicion = 1
        Me.TxtEquipo_1.CbDecimals = CType(2, Byte)
        Me.TxtEquipo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtEquipo_1.CbEsRequerido = False
        Me.TxtEquipo_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtEquipo_1.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.TxtEquipo_1.CbUserValues = Nothing
        Me.TxtEquipo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtEquipo_1.ForeColor = System.Drawing.Color.Black
        Me.TxtEquipo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtEquipo_1.Location = New System.Drawing.Point(62, 60)
        Me.TxtEquipo_1.Name = "TxtEquipo_1"
        Me.TxtEquipo_1.Size = New System.Drawing.Size(493, 20)
        Me.TxtEquipo_1.TabIndex = 107
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(65, 45)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx1.TabIndex = 108
        Me.LabelEx1.Text = "Equipo"
        '
        'BtnBuscarEquipo
        '
        Me.BtnBuscarEquipo.Location = New System.Drawing.Point(27, 58)
        Me.BtnBuscarEquipo.Name = "BtnBuscarEquipo"
        Me.BtnBuscarEquipo.Size = New System.Drawing.Size(29, 25)
        Me.BtnBuscarEquipo.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarEquipo.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEquipo.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarEquipo.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarEquipo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEquipo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarEquipo.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarEquipo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEquipo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarEquipo.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarEquipo.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEquipo.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarEquipo.TabIndex = 1212177
        Me.BtnBuscarEquipo.Tag = "equipo"
        Me.BtnBuscarEquipo.Values.Text = ""
        '
        'BtnBuscarCompeticion
        '
        Me.BtnBuscarCompeticion.Location = New System.Drawing.Point(27, 21)
        Me.BtnBuscarCompeticion.Name = "BtnBuscarCompeticion"
        Me.BtnBuscarCompeticion.Size = New System.Drawing.Size(29, 25)
        Me.BtnBuscarCompeticion.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarCompeticion.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarCompeticion.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarCompeticion.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCompeticion.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCompeticion.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Center
        Me.BtnBuscarCompeticion.TabIndex = 1212181
        Me.BtnBuscarCompeticion.Tag = "competicion"
        Me.BtnBuscarCompeticion.Values.Text = ""
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(65, 8)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx2.TabIndex = 1212180
        Me.LabelEx2.Text = "Competición"
        '
        'TxtCompeticion_1
        '
        Me.TxtCompeticion_1.BackColor = System.Drawing.Color.White
        Me.TxtCompeticion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCompeticion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCompeticion_1.CbBuscarEntidad = "competicion"
        Me.TxtCompeticion_1.CbBuscarPosicion = 1
        Me.TxtCompeticion_1.CbDecimals = CType(2, Byte)
        Me.TxtCompeticion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCompeticion_1.CbEsRequerido = False
        Me.TxtCompeticion_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtCompeticion_1.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.TxtCompeticion_1.CbUserValues = Nothing
        Me.TxtCompeticion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCompeticion_1.ForeColor = System.Drawing.Color.Black
        Me.TxtCompeticion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCompeticion_1.Location = New System.Drawing.Point(62, 23)
        Me.TxtCompeticion_1.Name = "TxtCompeticion_1"
        Me.TxtCompeticion_1.Size = New System.Drawing.Size(493, 20)
        Me.TxtCompeticion_1.TabIndex = 1212179
        '
        'TxtCompeticion_0
        '
        Me.TxtCompeticion_0.BackColor = System.Drawing.Color.White
        Me.TxtCompeticion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCompeticion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCompeticion_0.CbBuscarEntidad = "competicion"
        Me.TxtCompeticion_0.CbBuscarPosicion = 0
        Me.TxtCompeticion_0.CbDecimals = CType(2, Byte)
        Me.TxtCompeticion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCompeticion_0.CbEsRequerido = False
        Me.TxtCompeticion_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtCompeticion_0.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.TxtCompeticion_0.CbUserValues = Nothing
        Me.TxtCompeticion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCompeticion_0.ForeColor = System.Drawing.Color.Black
        Me.TxtCompeticion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCompeticion_0.Location = New System.Drawing.Point(62, 23)
        Me.TxtCompeticion_0.Name = "TxtCompeticion_0"
        Me.TxtCompeticion_0.Size = New System.Drawing.Size(28, 20)
        Me.TxtCompeticion_0.TabIndex = 1212178
        '
        'TxtEquipo_2
        '
        Me.TxtEquipo_2.BackColor = System.Drawing.Color.White
        Me.TxtEquipo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtEquipo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEquipo_2.CbBuscarEntidad = "equipo"
        Me.TxtEquipo_2.CbBuscarPosicion = 2
        Me.TxtEquipo_2.CbDecimals = CType(2, Byte)
        Me.TxtEquipo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtEquipo_2.CbEsRequerido = False
        Me.TxtEquipo_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.TxtEquipo_2.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.TxtEquipo_2.CbUserValues = Nothing
        Me.TxtEquipo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtEquipo_2.ForeColor = System.Drawing.Color.Black
        Me.TxtEquipo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtEquipo_2.Location = New System.Drawing.Point(96, 60)
        Me.TxtEquipo_2.Name = "TxtEquipo_2"
        Me.TxtEquipo_2.Size = New System.Drawing.Size(28, 20)
        Me.TxtEquipo_2.TabIndex = 1212182
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(563, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 95)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1212183
        Me.PictureBox1.TabStop = False
        '
        'EA_Tarjetas_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Defecto
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_Tarjetas_T_General"
        Me.Text = "EA_Tarjetas_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarEquipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCompeticion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents TxtEquipo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtEquipo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarEquipo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarCompeticion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents TxtCompeticion_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtCompeticion_0 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtEquipo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
