<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_CUADERNO19_T_General
    Inherits PREFormEjecutarAccion.frmEjecutarAccion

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_CUADERNO19_T_General))
        Me.TxtEA_Cuaderno19_0 = New CLPDateTimePicker.DateTimePickerEx
        Me.TxtEA_Cuaderno19_1 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.Btn_0 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TDBGrid
        '
        Me.TDBGrid.Images.Add(CType(resources.GetObject("TDBGrid.Images"), System.Drawing.Image))
        Me.TDBGrid.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlpha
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
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.Btn_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.TxtEA_Cuaderno19_0)
        Me.UiTabPage1.Controls.Add(Me.TxtEA_Cuaderno19_1)
        Me.UiTabPage1.Text = "Datos obligatorios para el Cuadernillo 19"
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtEA_Cuaderno19_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxtEA_Cuaderno19_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(629, 16)
        Me.GroupBox1.Visible = False
        '
        'JTab
        '
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Upwards
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'TxtEA_Cuaderno19_0
        '
        Me.TxtEA_Cuaderno19_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtEA_Cuaderno19_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtEA_Cuaderno19_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtEA_Cuaderno19_0.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TxtEA_Cuaderno19_0.Location = New System.Drawing.Point(39, 33)
        Me.TxtEA_Cuaderno19_0.Name = "TxtEA_Cuaderno19_0"
        Me.TxtEA_Cuaderno19_0.Size = New System.Drawing.Size(96, 20)
        Me.TxtEA_Cuaderno19_0.TabIndex = 106
        '
        'TxtEA_Cuaderno19_1
        '
        Me.TxtEA_Cuaderno19_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtEA_Cuaderno19_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtEA_Cuaderno19_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtEA_Cuaderno19_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TxtEA_Cuaderno19_1.Location = New System.Drawing.Point(170, 33)
        Me.TxtEA_Cuaderno19_1.Name = "TxtEA_Cuaderno19_1"
        Me.TxtEA_Cuaderno19_1.Size = New System.Drawing.Size(96, 20)
        Me.TxtEA_Cuaderno19_1.TabIndex = 107
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(37, 17)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx1.TabIndex = 108
        Me.LabelEx1.Text = "Fecha Emisión"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(167, 17)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx2.TabIndex = 109
        Me.LabelEx2.Text = "Fecha Cargo"
        '
        'Btn_0
        '
        Me.Btn_0.Location = New System.Drawing.Point(285, 28)
        Me.Btn_0.Name = "Btn_0"
        Me.Btn_0.Size = New System.Drawing.Size(90, 25)
        Me.Btn_0.TabIndex = 111
        Me.Btn_0.Values.Text = "Refrescar"
        '
        'EA_CUADERNO19_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 665)
        Me.Name = "EA_CUADERNO19_T_General"
        Me.Text = "EA_CUADERNO19_T_General"
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents TxtEA_Cuaderno19_0 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents TxtEA_Cuaderno19_1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents Btn_0 As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class
