<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PREPersonasContacto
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
        Me.txtPrePersonasContacto_0 = New CLPTextBox.TextBoxEx
        Me.txtPrePersonasContacto_1 = New CLPTextBox.TextBoxEx
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.BackwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.KryptonButton2)
        Me.UiTabPage1.Controls.Add(Me.txtPrePersonasContacto_1)
        Me.UiTabPage1.Controls.Add(Me.KryptonButton1)
        Me.UiTabPage1.Controls.Add(Me.txtPrePersonasContacto_0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPrePersonasContacto_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPrePersonasContacto_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.KryptonButton2, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(665, 16)
        Me.GroupBox1.Visible = False
        '
        'txtPrePersonasContacto_0
        '
        Me.txtPrePersonasContacto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrePersonasContacto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrePersonasContacto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrePersonasContacto_0.CbBuscarEntidad = Nothing
        Me.txtPrePersonasContacto_0.CbBuscarPosicion = 0
        Me.txtPrePersonasContacto_0.CbDecimals = CType(2, Byte)
        Me.txtPrePersonasContacto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrePersonasContacto_0.CbEsRequerido = False
        Me.txtPrePersonasContacto_0.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtPrePersonasContacto_0.CbTipoTexto = CLPTextBox.TipTexto.NoDefinido
        Me.txtPrePersonasContacto_0.CbUserValues = Nothing
        Me.txtPrePersonasContacto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrePersonasContacto_0.ForeColor = System.Drawing.Color.Red
        Me.txtPrePersonasContacto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrePersonasContacto_0.Location = New System.Drawing.Point(46, 16)
        Me.txtPrePersonasContacto_0.Name = "txtPrePersonasContacto_0"
        Me.txtPrePersonasContacto_0.ReadOnly = True
        Me.txtPrePersonasContacto_0.Size = New System.Drawing.Size(34, 20)
        Me.txtPrePersonasContacto_0.TabIndex = 106
        '
        'txtPrePersonasContacto_1
        '
        Me.txtPrePersonasContacto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrePersonasContacto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrePersonasContacto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrePersonasContacto_1.CbBuscarEntidad = Nothing
        Me.txtPrePersonasContacto_1.CbBuscarPosicion = 0
        Me.txtPrePersonasContacto_1.CbDecimals = CType(2, Byte)
        Me.txtPrePersonasContacto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrePersonasContacto_1.CbEsRequerido = False
        Me.txtPrePersonasContacto_1.CbFormat = CLPTextBox.tbFormats.Empty
        Me.txtPrePersonasContacto_1.CbTipoTexto = CLPTextBox.TipTexto.NoDefinido
        Me.txtPrePersonasContacto_1.CbUserValues = Nothing
        Me.txtPrePersonasContacto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrePersonasContacto_1.ForeColor = System.Drawing.Color.Red
        Me.txtPrePersonasContacto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrePersonasContacto_1.Location = New System.Drawing.Point(46, 16)
        Me.txtPrePersonasContacto_1.Name = "txtPrePersonasContacto_1"
        Me.txtPrePersonasContacto_1.ReadOnly = True
        Me.txtPrePersonasContacto_1.Size = New System.Drawing.Size(389, 20)
        Me.txtPrePersonasContacto_1.TabIndex = 107
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(11, 16)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(29, 25)
        Me.KryptonButton1.StateNormal.Back.Image = My.Resources.Resources.view15
        Me.KryptonButton1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StatePressed.Back.Image = My.Resources.Resources.view15
        Me.KryptonButton1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.TabIndex = 108
        Me.KryptonButton1.Values.Text = ""
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(453, 16)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton2.TabIndex = 109
        Me.KryptonButton2.Values.Text = "Ver Todos"
        '
        'PREPersonasContacto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "PREPersonasContacto"
        Me.Text = "PREPersonasContacto"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPrePersonasContacto_0 As CLPTextBox.TextBoxEx
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtPrePersonasContacto_1 As CLPTextBox.TextBoxEx
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
