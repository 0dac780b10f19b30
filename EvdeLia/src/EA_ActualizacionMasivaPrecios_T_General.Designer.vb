<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_ActualizacionMasivaPrecios_T_General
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_ActualizacionMasivaPrecios_T_General))
        Me.GB_Filtrar = New System.Windows.Forms.GroupBox
        Me.LblBusqueda = New CLPLabel.LabelEx
        Me.txtInfoBusqueda = New CLPTextBox.TextBoxEx
        Me.BtnFiltrador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.RB_Ninguna = New System.Windows.Forms.RadioButton
        Me.RB_Almacen = New System.Windows.Forms.RadioButton
        Me.RB_Color = New System.Windows.Forms.RadioButton
        Me.RB_Talla = New System.Windows.Forms.RadioButton
        Me.RB_SubFamilia = New System.Windows.Forms.RadioButton
        Me.RB_Familia = New System.Windows.Forms.RadioButton
        Me.RB_Tipo = New System.Windows.Forms.RadioButton
        Me.GB_ADPrecio = New System.Windows.Forms.GroupBox
        Me.lblAD = New CLPLabel.LabelEx
        Me.TxTaumento = New CLPTextBox.TextBoxEx
        Me.RB_euro = New System.Windows.Forms.RadioButton
        Me.RB_porcentaje = New System.Windows.Forms.RadioButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Filtrar.SuspendLayout()
        CType(Me.BtnFiltrador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_ADPrecio.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Opaque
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
        Me.JTab.Size = New System.Drawing.Size(933, 323)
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
        Me.UiTabPage1.Controls.Add(Me.GB_ADPrecio)
        Me.UiTabPage1.Controls.Add(Me.GB_Filtrar)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Actualización Masiva de Precios"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GB_Filtrar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GB_ADPrecio, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(2, 28)
        Me.GroupBox1.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox1.Visible = False
        '
        'GB_Filtrar
        '
        Me.GB_Filtrar.Controls.Add(Me.LblBusqueda)
        Me.GB_Filtrar.Controls.Add(Me.txtInfoBusqueda)
        Me.GB_Filtrar.Controls.Add(Me.BtnFiltrador)
        Me.GB_Filtrar.Controls.Add(Me.RB_Ninguna)
        Me.GB_Filtrar.Controls.Add(Me.RB_Almacen)
        Me.GB_Filtrar.Controls.Add(Me.RB_Color)
        Me.GB_Filtrar.Controls.Add(Me.RB_Talla)
        Me.GB_Filtrar.Controls.Add(Me.RB_SubFamilia)
        Me.GB_Filtrar.Controls.Add(Me.RB_Familia)
        Me.GB_Filtrar.Controls.Add(Me.RB_Tipo)
        Me.GB_Filtrar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Filtrar.Location = New System.Drawing.Point(216, 6)
        Me.GB_Filtrar.Name = "GB_Filtrar"
        Me.GB_Filtrar.Size = New System.Drawing.Size(556, 79)
        Me.GB_Filtrar.TabIndex = 108
        Me.GB_Filtrar.TabStop = False
        Me.GB_Filtrar.Text = "Buscar Por:"
        '
        'LblBusqueda
        '
        Me.LblBusqueda.AutoSize = True
        Me.LblBusqueda.BackColor = System.Drawing.Color.Transparent
        Me.LblBusqueda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblBusqueda.Location = New System.Drawing.Point(150, 17)
        Me.LblBusqueda.Name = "LblBusqueda"
        Me.LblBusqueda.Size = New System.Drawing.Size(78, 13)
        Me.LblBusqueda.TabIndex = 68
        Me.LblBusqueda.Text = "NO DEFINIDO"
        '
        'txtInfoBusqueda
        '
        Me.txtInfoBusqueda.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtInfoBusqueda.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtInfoBusqueda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInfoBusqueda.CbBuscarEntidad = Nothing
        Me.txtInfoBusqueda.CbBuscarPosicion = 0
        Me.txtInfoBusqueda.CbDecimals = CType(2, Byte)
        Me.txtInfoBusqueda.CbDecSeparator = ","c
        Me.txtInfoBusqueda.CbEsRequerido = False
        Me.txtInfoBusqueda.CbFormat = CLPTextBox.tbFormats.NoFormat
        Me.txtInfoBusqueda.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtInfoBusqueda.CbUserValues = Nothing
        Me.txtInfoBusqueda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtInfoBusqueda.ForeColor = System.Drawing.Color.Red
        Me.txtInfoBusqueda.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtInfoBusqueda.Location = New System.Drawing.Point(228, 14)
        Me.txtInfoBusqueda.Name = "txtInfoBusqueda"
        Me.txtInfoBusqueda.ReadOnly = True
        Me.txtInfoBusqueda.Size = New System.Drawing.Size(322, 20)
        Me.txtInfoBusqueda.TabIndex = 5
        '
        'BtnFiltrador
        '
        Me.BtnFiltrador.Location = New System.Drawing.Point(524, 50)
        Me.BtnFiltrador.Name = "BtnFiltrador"
        Me.BtnFiltrador.Size = New System.Drawing.Size(26, 21)
        Me.BtnFiltrador.StateDisabled.Back.Image = CType(resources.GetObject("BtnFiltrador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrador.StateNormal.Back.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnFiltrador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrador.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnFiltrador.StateNormal.Border.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnFiltrador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StatePressed.Back.Image = CType(resources.GetObject("BtnFiltrador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnFiltrador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnFiltrador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateTracking.Back.Image = CType(resources.GetObject("BtnFiltrador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnFiltrador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnFiltrador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnFiltrador.TabIndex = 3
        Me.BtnFiltrador.Tag = My.Resources.cadena
        Me.BtnFiltrador.Values.Text = My.Resources.cadena
        '
        'RB_Ninguna
        '
        Me.RB_Ninguna.AccessibleName = My.Resources.cadena
        Me.RB_Ninguna.AutoSize = True
        Me.RB_Ninguna.Location = New System.Drawing.Point(436, 52)
        Me.RB_Ninguna.Name = "RB_Ninguna"
        Me.RB_Ninguna.Size = New System.Drawing.Size(77, 20)
        Me.RB_Ninguna.TabIndex = 0
        Me.RB_Ninguna.TabStop = True
        Me.RB_Ninguna.Tag = "todos"
        Me.RB_Ninguna.Text = "Ninguna"
        Me.RB_Ninguna.UseVisualStyleBackColor = True
        '
        'RB_Almacen
        '
        Me.RB_Almacen.AccessibleName = My.Resources.cadena
        Me.RB_Almacen.AutoSize = True
        Me.RB_Almacen.Location = New System.Drawing.Point(352, 52)
        Me.RB_Almacen.Name = "RB_Almacen"
        Me.RB_Almacen.Size = New System.Drawing.Size(81, 20)
        Me.RB_Almacen.TabIndex = 0
        Me.RB_Almacen.TabStop = True
        Me.RB_Almacen.Tag = "almacen"
        Me.RB_Almacen.Text = "Almacén"
        Me.RB_Almacen.UseVisualStyleBackColor = True
        '
        'RB_Color
        '
        Me.RB_Color.AccessibleName = My.Resources.cadena
        Me.RB_Color.AutoSize = True
        Me.RB_Color.Location = New System.Drawing.Point(293, 52)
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
        Me.RB_Talla.Location = New System.Drawing.Point(232, 52)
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
        Me.RB_SubFamilia.Location = New System.Drawing.Point(140, 52)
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
        Me.RB_Familia.Location = New System.Drawing.Point(69, 52)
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
        Me.RB_Tipo.Location = New System.Drawing.Point(15, 52)
        Me.RB_Tipo.Name = "RB_Tipo"
        Me.RB_Tipo.Size = New System.Drawing.Size(52, 20)
        Me.RB_Tipo.TabIndex = 0
        Me.RB_Tipo.TabStop = True
        Me.RB_Tipo.Tag = "mtrtipo"
        Me.RB_Tipo.Text = "Tipo"
        Me.RB_Tipo.UseVisualStyleBackColor = True
        '
        'GB_ADPrecio
        '
        Me.GB_ADPrecio.Controls.Add(Me.lblAD)
        Me.GB_ADPrecio.Controls.Add(Me.TxTaumento)
        Me.GB_ADPrecio.Controls.Add(Me.RB_euro)
        Me.GB_ADPrecio.Controls.Add(Me.RB_porcentaje)
        Me.GB_ADPrecio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GB_ADPrecio.Location = New System.Drawing.Point(11, 6)
        Me.GB_ADPrecio.Name = "GB_ADPrecio"
        Me.GB_ADPrecio.Size = New System.Drawing.Size(200, 79)
        Me.GB_ADPrecio.TabIndex = 109
        Me.GB_ADPrecio.TabStop = False
        Me.GB_ADPrecio.Text = "Aumentar/Disminuir Precio"
        '
        'lblAD
        '
        Me.lblAD.AutoSize = True
        Me.lblAD.BackColor = System.Drawing.Color.Transparent
        Me.lblAD.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblAD.Location = New System.Drawing.Point(176, 39)
        Me.lblAD.Name = "lblAD"
        Me.lblAD.Size = New System.Drawing.Size(14, 13)
        Me.lblAD.TabIndex = 68
        Me.lblAD.Text = "X"
        '
        'TxTaumento
        '
        Me.TxTaumento.BackColor = System.Drawing.Color.White
        Me.TxTaumento.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTaumento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTaumento.CbBuscarEntidad = Nothing
        Me.TxTaumento.CbBuscarPosicion = 0
        Me.TxTaumento.CbDecimals = CType(2, Byte)
        Me.TxTaumento.CbDecSeparator = ","c
        Me.TxTaumento.CbEsRequerido = False
        Me.TxTaumento.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.TxTaumento.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.TxTaumento.CbUserValues = Nothing
        Me.TxTaumento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTaumento.ForeColor = System.Drawing.Color.Black
        Me.TxTaumento.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTaumento.Location = New System.Drawing.Point(124, 36)
        Me.TxTaumento.Name = "TxTaumento"
        Me.TxTaumento.Size = New System.Drawing.Size(50, 20)
        Me.TxTaumento.TabIndex = 1
        Me.TxTaumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RB_euro
        '
        Me.RB_euro.AutoSize = True
        Me.RB_euro.Location = New System.Drawing.Point(10, 46)
        Me.RB_euro.Name = "RB_euro"
        Me.RB_euro.Size = New System.Drawing.Size(62, 20)
        Me.RB_euro.TabIndex = 0
        Me.RB_euro.TabStop = True
        Me.RB_euro.Tag = "€"
        Me.RB_euro.Text = "Euros"
        Me.RB_euro.UseVisualStyleBackColor = True
        '
        'RB_porcentaje
        '
        Me.RB_porcentaje.AutoSize = True
        Me.RB_porcentaje.Location = New System.Drawing.Point(10, 23)
        Me.RB_porcentaje.Name = "RB_porcentaje"
        Me.RB_porcentaje.Size = New System.Drawing.Size(97, 20)
        Me.RB_porcentaje.TabIndex = 0
        Me.RB_porcentaje.TabStop = True
        Me.RB_porcentaje.Tag = "%"
        Me.RB_porcentaje.Text = "Porcentaje"
        Me.RB_porcentaje.UseVisualStyleBackColor = True
        '
        'EA_ActualizacionMasivaPrecios_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Almacen
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_ActualizacionMasivaPrecios_T_General"
        Me.Text = "EA_ActualizacionMasivaPrecios_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Filtrar.ResumeLayout(False)
        Me.GB_Filtrar.PerformLayout()
        CType(Me.BtnFiltrador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_ADPrecio.ResumeLayout(False)
        Me.GB_ADPrecio.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB_Filtrar As System.Windows.Forms.GroupBox
    Friend WithEvents BtnFiltrador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RB_Almacen As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Color As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Talla As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SubFamilia As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Familia As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Tipo As System.Windows.Forms.RadioButton
    Friend WithEvents GB_ADPrecio As System.Windows.Forms.GroupBox
    Friend WithEvents RB_porcentaje As System.Windows.Forms.RadioButton
    Friend WithEvents RB_euro As System.Windows.Forms.RadioButton
    Friend WithEvents TxTaumento As CLPTextBox.TextBoxEx
    Friend WithEvents lblAD As CLPLabel.LabelEx
    Friend WithEvents RB_Ninguna As System.Windows.Forms.RadioButton
    Friend WithEvents txtInfoBusqueda As CLPTextBox.TextBoxEx
    Friend WithEvents LblBusqueda As CLPLabel.LabelEx
End Class
