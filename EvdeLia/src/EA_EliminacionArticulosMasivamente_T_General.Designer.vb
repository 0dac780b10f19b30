<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_EliminacionArticulosMasivamente_T_General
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_EliminacionArticulosMasivamente_T_General))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LblBusqueda = New CLPLabel.LabelEx
        Me.txtInfoBusqueda = New CLPTextBox.TextBoxEx
        Me.BtnFiltrador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.RB_Nada = New System.Windows.Forms.RadioButton
        Me.RB_Color = New System.Windows.Forms.RadioButton
        Me.RB_Talla = New System.Windows.Forms.RadioButton
        Me.RB_SubFamilia = New System.Windows.Forms.RadioButton
        Me.RB_Familia = New System.Windows.Forms.RadioButton
        Me.RB_Tipo = New System.Windows.Forms.RadioButton
        Me.Informacion = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BtnFiltrador, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.JTab.Size = New System.Drawing.Size(933, 223)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.GroupBox2)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage1.Text = "Eliminación Artículos Masivamente"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(557, 87)
        Me.GroupBox1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblBusqueda)
        Me.GroupBox2.Controls.Add(Me.txtInfoBusqueda)
        Me.GroupBox2.Controls.Add(Me.BtnFiltrador)
        Me.GroupBox2.Controls.Add(Me.RB_Nada)
        Me.GroupBox2.Controls.Add(Me.RB_Color)
        Me.GroupBox2.Controls.Add(Me.RB_Talla)
        Me.GroupBox2.Controls.Add(Me.RB_SubFamilia)
        Me.GroupBox2.Controls.Add(Me.RB_Familia)
        Me.GroupBox2.Controls.Add(Me.RB_Tipo)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 85)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Buscar Por :"
        '
        'LblBusqueda
        '
        Me.LblBusqueda.AutoSize = True
        Me.LblBusqueda.BackColor = System.Drawing.Color.Transparent
        Me.LblBusqueda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblBusqueda.Location = New System.Drawing.Point(76, 21)
        Me.LblBusqueda.Name = "LblBusqueda"
        Me.LblBusqueda.Size = New System.Drawing.Size(78, 13)
        Me.LblBusqueda.TabIndex = 70
        Me.LblBusqueda.Text = "NO DEFINIDO"
        '
        'txtInfoBusqueda
        '
        Me.txtInfoBusqueda.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtInfoBusqueda.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtInfoBusqueda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInfoBusqueda.CbBuscarEntidad = Nothing
        Me.txtInfoBusqueda.CbBuscarPosicion = CLPTextBox.PosicionForm.CentroEcranSplit2
        Me.txtInfoBusqueda.CbDecimals = CType(2, Byte)
        Me.txtInfoBusqueda.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtInfoBusqueda.CbEsRequerido = False
        Me.txtInfoBusqueda.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtInfoBusqueda.CbTipoTexto = CLPTextBox.TipTexto.Cualquiera
        Me.txtInfoBusqueda.CbUserValues = Nothing
        Me.txtInfoBusqueda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtInfoBusqueda.ForeColor = System.Drawing.Color.Red
        Me.txtInfoBusqueda.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtInfoBusqueda.Location = New System.Drawing.Point(154, 18)
        Me.txtInfoBusqueda.Name = "txtInfoBusqueda"
        Me.txtInfoBusqueda.ReadOnly = True
        Me.txtInfoBusqueda.Size = New System.Drawing.Size(322, 20)
        Me.txtInfoBusqueda.TabIndex = 69
        '
        'BtnFiltrador
        '
        Me.BtnFiltrador.Location = New System.Drawing.Point(443, 51)
        Me.BtnFiltrador.Name = "BtnFiltrador"
        Me.BtnFiltrador.Size = New System.Drawing.Size(26, 21)
        Me.BtnFiltrador.StateDisabled.Back.Image = CType(resources.GetObject("BtnFiltrador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnFiltrador.StateNormal.Back.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnFiltrador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnFiltrador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnFiltrador.StateNormal.Border.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StatePressed.Back.Image = CType(resources.GetObject("BtnFiltrador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnFiltrador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnFiltrador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnFiltrador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateTracking.Back.Image = CType(resources.GetObject("BtnFiltrador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnFiltrador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnFiltrador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnFiltrador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.TabIndex = 3
        Me.BtnFiltrador.Tag = My.Resources.Resources.cadena
        Me.BtnFiltrador.Values.Text = My.Resources.Resources.cadena
        '
        'RB_Nada
        '
        Me.RB_Nada.AccessibleName = My.Resources.Resources.cadena
        Me.RB_Nada.AutoSize = True
        Me.RB_Nada.Location = New System.Drawing.Point(356, 53)
        Me.RB_Nada.Name = "RB_Nada"
        Me.RB_Nada.Size = New System.Drawing.Size(91, 20)
        Me.RB_Nada.TabIndex = 0
        Me.RB_Nada.Tag = "NOFILTRAR"
        Me.RB_Nada.Text = "Ver Todos"
        Me.RB_Nada.UseVisualStyleBackColor = True
        '
        'RB_Color
        '
        Me.RB_Color.AccessibleName = My.Resources.Resources.cadena
        Me.RB_Color.AutoSize = True
        Me.RB_Color.Location = New System.Drawing.Point(297, 53)
        Me.RB_Color.Name = "RB_Color"
        Me.RB_Color.Size = New System.Drawing.Size(59, 20)
        Me.RB_Color.TabIndex = 0
        Me.RB_Color.TabStop = True
        Me.RB_Color.Tag = "tipcolor"
        Me.RB_Color.Text = "Color"
        Me.RB_Color.UseVisualStyleBackColor = True
        '
        'RB_Talla
        '
        Me.RB_Talla.AutoSize = True
        Me.RB_Talla.Location = New System.Drawing.Point(236, 53)
        Me.RB_Talla.Name = "RB_Talla"
        Me.RB_Talla.Size = New System.Drawing.Size(55, 20)
        Me.RB_Talla.TabIndex = 0
        Me.RB_Talla.TabStop = True
        Me.RB_Talla.Tag = "mtrtalla"
        Me.RB_Talla.Text = "Talla"
        Me.RB_Talla.UseVisualStyleBackColor = True
        '
        'RB_SubFamilia
        '
        Me.RB_SubFamilia.AutoSize = True
        Me.RB_SubFamilia.Location = New System.Drawing.Point(144, 53)
        Me.RB_SubFamilia.Name = "RB_SubFamilia"
        Me.RB_SubFamilia.Size = New System.Drawing.Size(92, 20)
        Me.RB_SubFamilia.TabIndex = 0
        Me.RB_SubFamilia.TabStop = True
        Me.RB_SubFamilia.Tag = "subfamilia"
        Me.RB_SubFamilia.Text = "SubFamilia"
        Me.RB_SubFamilia.UseVisualStyleBackColor = True
        '
        'RB_Familia
        '
        Me.RB_Familia.AutoSize = True
        Me.RB_Familia.Location = New System.Drawing.Point(73, 53)
        Me.RB_Familia.Name = "RB_Familia"
        Me.RB_Familia.Size = New System.Drawing.Size(68, 20)
        Me.RB_Familia.TabIndex = 0
        Me.RB_Familia.TabStop = True
        Me.RB_Familia.Tag = "mtrfamilia"
        Me.RB_Familia.Text = "Familia"
        Me.RB_Familia.UseVisualStyleBackColor = True
        '
        'RB_Tipo
        '
        Me.RB_Tipo.AutoSize = True
        Me.RB_Tipo.Location = New System.Drawing.Point(19, 53)
        Me.RB_Tipo.Name = "RB_Tipo"
        Me.RB_Tipo.Size = New System.Drawing.Size(52, 20)
        Me.RB_Tipo.TabIndex = 0
        Me.RB_Tipo.TabStop = True
        Me.RB_Tipo.Tag = "mtrtipo"
        Me.RB_Tipo.Text = "Tipo"
        Me.RB_Tipo.UseVisualStyleBackColor = True
        '
        'Informacion
        '
        Me.Informacion.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'EA_EliminacionArticulosMasivamente_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Superior
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_EliminacionArticulosMasivamente_T_General"
        Me.Text = "EA_EliminacionArticulosMasivamente_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BtnFiltrador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Color As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Talla As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SubFamilia As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Familia As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Tipo As System.Windows.Forms.RadioButton
    Friend WithEvents BtnFiltrador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Informacion As System.Windows.Forms.ToolTip
    Friend WithEvents RB_Nada As System.Windows.Forms.RadioButton
    Friend WithEvents LblBusqueda As CLPLabel.LabelEx
    Friend WithEvents txtInfoBusqueda As CLPTextBox.TextBoxEx
End Class
