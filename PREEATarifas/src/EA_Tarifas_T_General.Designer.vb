<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_Tarifas_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_Tarifas_T_General))
        Me.TxtTarifa_0 = New System.Windows.Forms.TextBox
        Me.TxtTarifa_1 = New System.Windows.Forms.TextBox
        Me.RBMateriales = New System.Windows.Forms.RadioButton
        Me.RBClientes = New System.Windows.Forms.RadioButton
        Me.BtnBuscarTarifa = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.RBObraPry = New System.Windows.Forms.RadioButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarTarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Transparent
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
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.WindowsTabGradient
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.RBObraPry)
        Me.UiTabPage1.Controls.Add(Me.Label1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarTarifa)
        Me.UiTabPage1.Controls.Add(Me.RBClientes)
        Me.UiTabPage1.Controls.Add(Me.RBMateriales)
        Me.UiTabPage1.Controls.Add(Me.TxtTarifa_1)
        Me.UiTabPage1.Controls.Add(Me.TxtTarifa_0)
        Me.UiTabPage1.Text = "Gestión de Tarifas"
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtTarifa_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtTarifa_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBMateriales, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBClientes, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarTarifa, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Label1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBObraPry, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(824, 19)
        Me.GroupBox1.Size = New System.Drawing.Size(71, 26)
        Me.GroupBox1.Visible = False
        '
        'TxtTarifa_0
        '
        Me.TxtTarifa_0.Location = New System.Drawing.Point(53, 19)
        Me.TxtTarifa_0.Name = "TxtTarifa_0"
        Me.TxtTarifa_0.Size = New System.Drawing.Size(41, 20)
        Me.TxtTarifa_0.TabIndex = 106
        '
        'TxtTarifa_1
        '
        Me.TxtTarifa_1.Location = New System.Drawing.Point(53, 19)
        Me.TxtTarifa_1.Name = "TxtTarifa_1"
        Me.TxtTarifa_1.Size = New System.Drawing.Size(340, 20)
        Me.TxtTarifa_1.TabIndex = 107
        '
        'RBMateriales
        '
        Me.RBMateriales.AutoSize = True
        Me.RBMateriales.BackColor = System.Drawing.Color.Transparent
        Me.RBMateriales.Checked = True
        Me.RBMateriales.Location = New System.Drawing.Point(56, 41)
        Me.RBMateriales.Name = "RBMateriales"
        Me.RBMateriales.Size = New System.Drawing.Size(73, 17)
        Me.RBMateriales.TabIndex = 108
        Me.RBMateriales.TabStop = True
        Me.RBMateriales.Text = "Materiales"
        Me.RBMateriales.UseVisualStyleBackColor = False
        '
        'RBClientes
        '
        Me.RBClientes.AutoSize = True
        Me.RBClientes.BackColor = System.Drawing.Color.Transparent
        Me.RBClientes.Location = New System.Drawing.Point(134, 41)
        Me.RBClientes.Name = "RBClientes"
        Me.RBClientes.Size = New System.Drawing.Size(62, 17)
        Me.RBClientes.TabIndex = 109
        Me.RBClientes.Text = "Clientes"
        Me.RBClientes.UseVisualStyleBackColor = False
        '
        'BtnBuscarTarifa
        '
        Me.BtnBuscarTarifa.Location = New System.Drawing.Point(21, 19)
        Me.BtnBuscarTarifa.Name = "BtnBuscarTarifa"
        Me.BtnBuscarTarifa.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarTarifa.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarTarifa.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTarifa.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTarifa.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTarifa.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTarifa.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarTarifa.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarTarifa.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTarifa.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTarifa.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarTarifa.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTarifa.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTarifa.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTarifa.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarTarifa.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTarifa.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTarifa.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTarifa.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTarifa.TabIndex = 4324266
        Me.BtnBuscarTarifa.Tag = "tipUnidadesMedida"
        Me.BtnBuscarTarifa.Values.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(56, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 4324267
        Me.Label1.Text = "Tarifa"
        '
        'RBObraPry
        '
        Me.RBObraPry.AutoSize = True
        Me.RBObraPry.BackColor = System.Drawing.Color.Transparent
        Me.RBObraPry.Location = New System.Drawing.Point(201, 41)
        Me.RBObraPry.Name = "RBObraPry"
        Me.RBObraPry.Size = New System.Drawing.Size(105, 17)
        Me.RBObraPry.TabIndex = 4324268
        Me.RBObraPry.Text = "Obras/Proyectos"
        Me.RBObraPry.UseVisualStyleBackColor = False
        '
        'EA_Tarifas_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_Tarifas_T_General"
        Me.Text = "EA_Tarifas_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarTarifa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtTarifa_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtTarifa_0 As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscarTarifa As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RBClientes As System.Windows.Forms.RadioButton
    Friend WithEvents RBMateriales As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RBObraPry As System.Windows.Forms.RadioButton
End Class
