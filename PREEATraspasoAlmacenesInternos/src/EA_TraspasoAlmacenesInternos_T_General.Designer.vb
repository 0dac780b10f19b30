<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_TraspasoAlmacenesInternos_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_TraspasoAlmacenesInternos_T_General))
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txtAlmacen_1 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarAlmacen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtAlmacen_0 = New CLPTextBox.TextBoxEx
        Me.BtnCargarAlmacen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCargarAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Translucent
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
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
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Upward
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.BtnCargarAlmacen)
        Me.UiTabPage1.Controls.Add(Me.txtAlmacen_1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarAlmacen)
        Me.UiTabPage1.Controls.Add(Me.txtAlmacen_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Text = "Traspaso de materiales entre almacenes internos"
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtAlmacen_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarAlmacen, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtAlmacen_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnCargarAlmacen, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(878, 14)
        Me.GroupBox1.Size = New System.Drawing.Size(42, 24)
        Me.GroupBox1.Visible = False
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(17, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx1.TabIndex = 106
        Me.LabelEx1.Text = "Almacén Origen"
        '
        'txtAlmacen_1
        '
        Me.txtAlmacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtAlmacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtAlmacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAlmacen_1.CbBuscarEntidad = "almacen"
        Me.txtAlmacen_1.CbBuscarPosicion = 1
        Me.txtAlmacen_1.CbDecimals = CType(2, Byte)
        Me.txtAlmacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtAlmacen_1.CbEsRequerido = False
        Me.txtAlmacen_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtAlmacen_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtAlmacen_1.CbUserValues = Nothing
        Me.txtAlmacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtAlmacen_1.ForeColor = System.Drawing.Color.Red
        Me.txtAlmacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtAlmacen_1.Location = New System.Drawing.Point(100, 37)
        Me.txtAlmacen_1.MaxLength = 4
        Me.txtAlmacen_1.Name = "txtAlmacen_1"
        Me.txtAlmacen_1.ReadOnly = True
        Me.txtAlmacen_1.Size = New System.Drawing.Size(311, 20)
        Me.txtAlmacen_1.TabIndex = 10252
        Me.txtAlmacen_1.Tag = ""
        '
        'BtnBuscarAlmacen
        '
        Me.BtnBuscarAlmacen.Location = New System.Drawing.Point(17, 36)
        Me.BtnBuscarAlmacen.Name = "BtnBuscarAlmacen"
        Me.BtnBuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretched
        Me.BtnBuscarAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretched
        Me.BtnBuscarAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretched
        Me.BtnBuscarAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretched
        Me.BtnBuscarAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.TabIndex = 10250
        Me.BtnBuscarAlmacen.Tag = "almacen"
        Me.BtnBuscarAlmacen.Values.Text = ""
        '
        'txtAlmacen_0
        '
        Me.txtAlmacen_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtAlmacen_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtAlmacen_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAlmacen_0.CbBuscarEntidad = "almacen"
        Me.txtAlmacen_0.CbBuscarPosicion = 0
        Me.txtAlmacen_0.CbDecimals = CType(2, Byte)
        Me.txtAlmacen_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtAlmacen_0.CbEsRequerido = False
        Me.txtAlmacen_0.CbFormat = CLPTextBox.tbFormats.Numeros_decimales2
        Me.txtAlmacen_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtAlmacen_0.CbUserValues = Nothing
        Me.txtAlmacen_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtAlmacen_0.ForeColor = System.Drawing.Color.Red
        Me.txtAlmacen_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtAlmacen_0.Location = New System.Drawing.Point(49, 37)
        Me.txtAlmacen_0.MaxLength = 4
        Me.txtAlmacen_0.Name = "txtAlmacen_0"
        Me.txtAlmacen_0.ReadOnly = True
        Me.txtAlmacen_0.Size = New System.Drawing.Size(45, 20)
        Me.txtAlmacen_0.TabIndex = 10251
        Me.txtAlmacen_0.Tag = ""
        Me.txtAlmacen_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnCargarAlmacen
        '
        Me.BtnCargarAlmacen.Location = New System.Drawing.Point(424, 35)
        Me.BtnCargarAlmacen.Name = "BtnCargarAlmacen"
        Me.BtnCargarAlmacen.Size = New System.Drawing.Size(103, 21)
        Me.BtnCargarAlmacen.TabIndex = 10253
        Me.BtnCargarAlmacen.Tag = "almacen"
        Me.BtnCargarAlmacen.Values.Text = "Cargar Almacén"
        '
        'EA_TraspasoAlmacenesInternos_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_TraspasoAlmacenesInternos_T_General"
        Me.Text = "EA_TraspasoAlmacenesInternos_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCargarAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents txtAlmacen_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtAlmacen_0 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnCargarAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
