<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_HistoricoMovimientosMaterial_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_HistoricoMovimientosMaterial_T_General))
        Me.DateTimePickerEx1 = New CLPDateTimePicker.DateTimePickerEx
        Me.DateTimePickerEx2 = New CLPDateTimePicker.DateTimePickerEx
        Me.TxtIdMaterial = New CLPTextBox.TextBoxEx
        Me.TxtDesMaterial = New CLPTextBox.TextBoxEx
        Me.BtnPersonalAlmacen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.BtnBuscar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.RBUno = New System.Windows.Forms.RadioButton
        Me.RBTodos = New System.Windows.Forms.RadioButton
        Me.GBMaterial = New System.Windows.Forms.GroupBox
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnPersonalAlmacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBMaterial.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlpha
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
        Me.UiTabPage1.Controls.Add(Me.GBMaterial)
        Me.UiTabPage1.Controls.Add(Me.RBTodos)
        Me.UiTabPage1.Controls.Add(Me.RBUno)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscar)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.DateTimePickerEx2)
        Me.UiTabPage1.Controls.Add(Me.DateTimePickerEx1)
        Me.UiTabPage1.Text = "Criterios de Filtrado"
        Me.UiTabPage1.Controls.SetChildIndex(Me.DateTimePickerEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.DateTimePickerEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBUno, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.RBTodos, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBMaterial, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(906, 26)
        Me.GroupBox1.Size = New System.Drawing.Size(14, 62)
        Me.GroupBox1.Visible = False
        '
        'DateTimePickerEx1
        '
        Me.DateTimePickerEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx1.Location = New System.Drawing.Point(30, 21)
        Me.DateTimePickerEx1.Name = "DateTimePickerEx1"
        Me.DateTimePickerEx1.Size = New System.Drawing.Size(94, 20)
        Me.DateTimePickerEx1.TabIndex = 106
        '
        'DateTimePickerEx2
        '
        Me.DateTimePickerEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx2.Location = New System.Drawing.Point(130, 21)
        Me.DateTimePickerEx2.Name = "DateTimePickerEx2"
        Me.DateTimePickerEx2.Size = New System.Drawing.Size(94, 20)
        Me.DateTimePickerEx2.TabIndex = 107
        '
        'TxtIdMaterial
        '
        Me.TxtIdMaterial.BackColor = System.Drawing.Color.White
        Me.TxtIdMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtIdMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtIdMaterial.CbBuscarEntidad = Nothing
        Me.TxtIdMaterial.CbBuscarPosicion = 0
        Me.TxtIdMaterial.CbDecimals = CType(2, Byte)
        Me.TxtIdMaterial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtIdMaterial.CbEsRequerido = False
        Me.TxtIdMaterial.CbFormat = CLPTextBox.tbFormats.Text
        Me.TxtIdMaterial.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.TxtIdMaterial.CbUserValues = Nothing
        Me.TxtIdMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIdMaterial.ForeColor = System.Drawing.Color.Black
        Me.TxtIdMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIdMaterial.Location = New System.Drawing.Point(38, 23)
        Me.TxtIdMaterial.Name = "TxtIdMaterial"
        Me.TxtIdMaterial.Size = New System.Drawing.Size(26, 20)
        Me.TxtIdMaterial.TabIndex = 108
        '
        'TxtDesMaterial
        '
        Me.TxtDesMaterial.BackColor = System.Drawing.Color.White
        Me.TxtDesMaterial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtDesMaterial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDesMaterial.CbBuscarEntidad = Nothing
        Me.TxtDesMaterial.CbBuscarPosicion = 0
        Me.TxtDesMaterial.CbDecimals = CType(2, Byte)
        Me.TxtDesMaterial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtDesMaterial.CbEsRequerido = False
        Me.TxtDesMaterial.CbFormat = CLPTextBox.tbFormats.Text
        Me.TxtDesMaterial.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.TxtDesMaterial.CbUserValues = Nothing
        Me.TxtDesMaterial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDesMaterial.ForeColor = System.Drawing.Color.Black
        Me.TxtDesMaterial.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtDesMaterial.Location = New System.Drawing.Point(38, 23)
        Me.TxtDesMaterial.Name = "TxtDesMaterial"
        Me.TxtDesMaterial.Size = New System.Drawing.Size(263, 20)
        Me.TxtDesMaterial.TabIndex = 109
        '
        'BtnPersonalAlmacen
        '
        Me.BtnPersonalAlmacen.Location = New System.Drawing.Point(6, 21)
        Me.BtnPersonalAlmacen.Name = "BtnPersonalAlmacen"
        Me.BtnPersonalAlmacen.Size = New System.Drawing.Size(26, 24)
        Me.BtnPersonalAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnPersonalAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonalAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnPersonalAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnPersonalAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnPersonalAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonalAlmacen.TabIndex = 10297
        Me.BtnPersonalAlmacen.Tag = "personal"
        Me.BtnPersonalAlmacen.Values.Text = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(34, 7)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx1.TabIndex = 10298
        Me.LabelEx1.Text = "Fecha Desde"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(134, 7)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx2.TabIndex = 10299
        Me.LabelEx2.Text = "Fecha Hasta"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(41, 8)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx3.TabIndex = 10300
        Me.LabelEx3.Text = "Material"
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Location = New System.Drawing.Point(543, 17)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(47, 24)
        Me.BtnBuscar.TabIndex = 10301
        Me.BtnBuscar.Tag = ""
        Me.BtnBuscar.Values.Text = "Buscar"
        '
        'RBUno
        '
        Me.RBUno.AutoSize = True
        Me.RBUno.BackColor = System.Drawing.Color.Transparent
        Me.RBUno.Location = New System.Drawing.Point(363, 21)
        Me.RBUno.Name = "RBUno"
        Me.RBUno.Size = New System.Drawing.Size(78, 17)
        Me.RBUno.TabIndex = 10302
        Me.RBUno.Text = "Un material"
        Me.RBUno.UseVisualStyleBackColor = False
        '
        'RBTodos
        '
        Me.RBTodos.AutoSize = True
        Me.RBTodos.BackColor = System.Drawing.Color.Transparent
        Me.RBTodos.Checked = True
        Me.RBTodos.Location = New System.Drawing.Point(236, 21)
        Me.RBTodos.Name = "RBTodos"
        Me.RBTodos.Size = New System.Drawing.Size(121, 17)
        Me.RBTodos.TabIndex = 10303
        Me.RBTodos.TabStop = True
        Me.RBTodos.Text = "Todos los materiales"
        Me.RBTodos.UseVisualStyleBackColor = False
        '
        'GBMaterial
        '
        Me.GBMaterial.BackColor = System.Drawing.Color.Transparent
        Me.GBMaterial.Controls.Add(Me.TxtDesMaterial)
        Me.GBMaterial.Controls.Add(Me.TxtIdMaterial)
        Me.GBMaterial.Controls.Add(Me.BtnPersonalAlmacen)
        Me.GBMaterial.Controls.Add(Me.LabelEx3)
        Me.GBMaterial.Location = New System.Drawing.Point(230, 37)
        Me.GBMaterial.Name = "GBMaterial"
        Me.GBMaterial.Size = New System.Drawing.Size(307, 48)
        Me.GBMaterial.TabIndex = 10304
        Me.GBMaterial.TabStop = False
        Me.GBMaterial.Visible = False
        '
        'EA_HistoricoMovimientosMaterial_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_HistoricoMovimientosMaterial_T_General"
        Me.Text = "EA_HistoricoMovimientosMaterial_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnPersonalAlmacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBMaterial.ResumeLayout(False)
        Me.GBMaterial.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnPersonalAlmacen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtDesMaterial As CLPTextBox.TextBoxEx
    Friend WithEvents TxtIdMaterial As CLPTextBox.TextBoxEx
    Friend WithEvents DateTimePickerEx2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents DateTimePickerEx1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBMaterial As System.Windows.Forms.GroupBox
    Friend WithEvents RBTodos As System.Windows.Forms.RadioButton
    Friend WithEvents RBUno As System.Windows.Forms.RadioButton
End Class
