<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_ActualizacionPVBTarPVEC_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_ActualizacionPVBTarPVEC_T_General))
        Me.BtnBuscarMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtIdMaterial = New System.Windows.Forms.TextBox()
        Me.TxtDesMaterial = New System.Windows.Forms.TextBox()
        Me.RBPorcentaje = New System.Windows.Forms.RadioButton()
        Me.RBEuros = New System.Windows.Forms.RadioButton()
        Me.TxtValor = New System.Windows.Forms.TextBox()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Global
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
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
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.TxtValor)
        Me.UiTabPage1.Controls.Add(Me.RBEuros)
        Me.UiTabPage1.Controls.Add(Me.RBPorcentaje)
        Me.UiTabPage1.Controls.Add(Me.TxtDesMaterial)
        Me.UiTabPage1.Controls.Add(Me.TxtIdMaterial)
        Me.UiTabPage1.Controls.Add(Me.Label1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarMaterial)
        Me.UiTabPage1.Text = "Filtros"
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarMaterial, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Label1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtIdMaterial, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtDesMaterial, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBPorcentaje, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBEuros, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtValor, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(878, 18)
        Me.GroupBox1.Size = New System.Drawing.Size(42, 62)
        Me.GroupBox1.Visible = False
        '
        'BtnBuscarMaterial
        '
        Me.BtnBuscarMaterial.Location = New System.Drawing.Point(11, 18)
        Me.BtnBuscarMaterial.Name = "BtnBuscarMaterial"
        Me.BtnBuscarMaterial.Size = New System.Drawing.Size(30, 24)
        Me.BtnBuscarMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.TabIndex = 106
        Me.BtnBuscarMaterial.Values.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "Material"
        '
        'TxtIdMaterial
        '
        Me.TxtIdMaterial.Location = New System.Drawing.Point(47, 20)
        Me.TxtIdMaterial.Name = "TxtIdMaterial"
        Me.TxtIdMaterial.Size = New System.Drawing.Size(20, 20)
        Me.TxtIdMaterial.TabIndex = 108
        '
        'TxtDesMaterial
        '
        Me.TxtDesMaterial.Location = New System.Drawing.Point(43, 20)
        Me.TxtDesMaterial.Name = "TxtDesMaterial"
        Me.TxtDesMaterial.Size = New System.Drawing.Size(272, 20)
        Me.TxtDesMaterial.TabIndex = 109
        '
        'RBPorcentaje
        '
        Me.RBPorcentaje.AutoSize = True
        Me.RBPorcentaje.BackColor = System.Drawing.Color.Transparent
        Me.RBPorcentaje.Checked = True
        Me.RBPorcentaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBPorcentaje.Location = New System.Drawing.Point(14, 54)
        Me.RBPorcentaje.Name = "RBPorcentaje"
        Me.RBPorcentaje.Size = New System.Drawing.Size(34, 17)
        Me.RBPorcentaje.TabIndex = 110
        Me.RBPorcentaje.TabStop = True
        Me.RBPorcentaje.Text = "%"
        Me.RBPorcentaje.UseVisualStyleBackColor = False
        '
        'RBEuros
        '
        Me.RBEuros.AutoSize = True
        Me.RBEuros.BackColor = System.Drawing.Color.Transparent
        Me.RBEuros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBEuros.Location = New System.Drawing.Point(54, 54)
        Me.RBEuros.Name = "RBEuros"
        Me.RBEuros.Size = New System.Drawing.Size(32, 17)
        Me.RBEuros.TabIndex = 111
        Me.RBEuros.Text = "€"
        Me.RBEuros.UseVisualStyleBackColor = False
        '
        'TxtValor
        '
        Me.TxtValor.Location = New System.Drawing.Point(92, 53)
        Me.TxtValor.Name = "TxtValor"
        Me.TxtValor.Size = New System.Drawing.Size(83, 20)
        Me.TxtValor.TabIndex = 112
        Me.TxtValor.Text = "0"
        Me.TxtValor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EA_ActualizacionPVBTarPVEC_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_ActualizacionPVBTarPVEC_T_General"
        Me.Text = "EA_ActualizacionPVBTarPVEC_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnBuscarMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtValor As System.Windows.Forms.TextBox
    Friend WithEvents RBEuros As System.Windows.Forms.RadioButton
    Friend WithEvents RBPorcentaje As System.Windows.Forms.RadioButton
    Friend WithEvents TxtDesMaterial As System.Windows.Forms.TextBox
    Friend WithEvents TxtIdMaterial As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
