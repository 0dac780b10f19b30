<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_ConsultaStock_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_ConsultaStock_T_General))
        Me.BtnConectar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmbDestinos = New CLPComboBox.ComboBoxEx
        Me.cmbAlmacen = New CLPComboBox.ComboBoxEx
        Me.GBFiltro = New System.Windows.Forms.GroupBox
        Me.GBConexion = New System.Windows.Forms.GroupBox
        Me.BtnDesconectar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBFiltro_Mat = New System.Windows.Forms.GroupBox
        Me.txtmat_1 = New CLPTextBox.TextBoxEx
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtmat_0 = New CLPTextBox.TextBoxEx
        Me.chkTodo = New CLPCheckBox.CheckBoxEx
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnConectar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFiltro.SuspendLayout()
        Me.GBConexion.SuspendLayout()
        CType(Me.BtnDesconectar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFiltro_Mat.SuspendLayout()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.JTab.Size = New System.Drawing.Size(933, 323)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'UITabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.chkTodo)
        Me.UiTabPage1.Controls.Add(Me.BtnDesconectar)
        Me.UiTabPage1.Controls.Add(Me.GBFiltro_Mat)
        Me.UiTabPage1.Controls.Add(Me.GBFiltro)
        Me.UiTabPage1.Controls.Add(Me.GBConexion)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Consultar Stock"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBConexion, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBFiltro, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBFiltro_Mat, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnDesconectar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.chkTodo, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(649, 13)
        Me.GroupBox1.Size = New System.Drawing.Size(27, 28)
        Me.GroupBox1.Visible = False
        '
        'BtnConectar
        '
        Me.BtnConectar.Location = New System.Drawing.Point(173, 21)
        Me.BtnConectar.Name = "BtnConectar"
        Me.BtnConectar.Size = New System.Drawing.Size(143, 22)
        Me.BtnConectar.TabIndex = 4324365
        Me.BtnConectar.Tag = My.Resources.Resources.cadena
        Me.BtnConectar.Values.Text = "Realizar Consulta Stock"
        '
        'cmbDestinos
        '
        Me.cmbDestinos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbDestinos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbDestinos.BackColor = System.Drawing.Color.White
        Me.cmbDestinos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbDestinos.CbBuscarEntidad = Nothing
        Me.cmbDestinos.CbBuscarPosicion = 0
        Me.cmbDestinos.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Sin_Formato
        Me.cmbDestinos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDestinos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDestinos.ForeColor = System.Drawing.Color.Black
        Me.cmbDestinos.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbDestinos.FormattingEnabled = True
        Me.cmbDestinos.Location = New System.Drawing.Point(17, 22)
        Me.cmbDestinos.Name = "cmbDestinos"
        Me.cmbDestinos.Size = New System.Drawing.Size(150, 21)
        Me.cmbDestinos.TabIndex = 4324367
        '
        'cmbAlmacen
        '
        Me.cmbAlmacen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAlmacen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbAlmacen.BackColor = System.Drawing.Color.White
        Me.cmbAlmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAlmacen.CbBuscarEntidad = Nothing
        Me.cmbAlmacen.CbBuscarPosicion = 0
        Me.cmbAlmacen.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Sin_Formato
        Me.cmbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAlmacen.ForeColor = System.Drawing.Color.Black
        Me.cmbAlmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAlmacen.FormattingEnabled = True
        Me.cmbAlmacen.Location = New System.Drawing.Point(28, 24)
        Me.cmbAlmacen.Name = "cmbAlmacen"
        Me.cmbAlmacen.Size = New System.Drawing.Size(282, 21)
        Me.cmbAlmacen.TabIndex = 4324377
        '
        'GBFiltro
        '
        Me.GBFiltro.BackColor = System.Drawing.Color.Transparent
        Me.GBFiltro.Controls.Add(Me.cmbAlmacen)
        Me.GBFiltro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFiltro.Location = New System.Drawing.Point(343, 13)
        Me.GBFiltro.Name = "GBFiltro"
        Me.GBFiltro.Size = New System.Drawing.Size(316, 58)
        Me.GBFiltro.TabIndex = 4324378
        Me.GBFiltro.TabStop = False
        Me.GBFiltro.Text = "Buscar Por Almacén"
        '
        'GBConexion
        '
        Me.GBConexion.BackColor = System.Drawing.Color.Transparent
        Me.GBConexion.Controls.Add(Me.BtnConectar)
        Me.GBConexion.Controls.Add(Me.cmbDestinos)
        Me.GBConexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBConexion.Location = New System.Drawing.Point(11, 13)
        Me.GBConexion.Name = "GBConexion"
        Me.GBConexion.Size = New System.Drawing.Size(321, 55)
        Me.GBConexion.TabIndex = 4324379
        Me.GBConexion.TabStop = False
        Me.GBConexion.Text = "Destino Consulta"
        '
        'BtnDesconectar
        '
        Me.BtnDesconectar.Location = New System.Drawing.Point(665, 36)
        Me.BtnDesconectar.Name = "BtnDesconectar"
        Me.BtnDesconectar.Size = New System.Drawing.Size(155, 22)
        Me.BtnDesconectar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDesconectar.TabIndex = 4324365
        Me.BtnDesconectar.Tag = My.Resources.Resources.cadena
        Me.BtnDesconectar.Values.Text = "Desconectar Consulta Stock"
        '
        'GBFiltro_Mat
        '
        Me.GBFiltro_Mat.BackColor = System.Drawing.Color.Transparent
        Me.GBFiltro_Mat.Controls.Add(Me.txtmat_1)
        Me.GBFiltro_Mat.Controls.Add(Me.BtnBusquedaEspecial)
        Me.GBFiltro_Mat.Controls.Add(Me.txtmat_0)
        Me.GBFiltro_Mat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFiltro_Mat.Location = New System.Drawing.Point(11, 74)
        Me.GBFiltro_Mat.Name = "GBFiltro_Mat"
        Me.GBFiltro_Mat.Size = New System.Drawing.Size(321, 58)
        Me.GBFiltro_Mat.TabIndex = 4324379
        Me.GBFiltro_Mat.TabStop = False
        Me.GBFiltro_Mat.Text = "Buscar por artículo en todas las tiendas"
        '
        'txtmat_1
        '
        Me.txtmat_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmat_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmat_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmat_1.CbBuscarEntidad = "material"
        Me.txtmat_1.CbBuscarPosicion = 1
        Me.txtmat_1.CbDecimals = CType(2, Byte)
        Me.txtmat_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmat_1.CbEsRequerido = False
        Me.txtmat_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmat_1.CbTipoTexto = CLPTextBox.TipTexto.Sin_formato
        Me.txtmat_1.CbUserValues = Nothing
        Me.txtmat_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmat_1.ForeColor = System.Drawing.Color.Red
        Me.txtmat_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmat_1.Location = New System.Drawing.Point(36, 23)
        Me.txtmat_1.Name = "txtmat_1"
        Me.txtmat_1.ReadOnly = True
        Me.txtmat_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmat_1.Size = New System.Drawing.Size(279, 20)
        Me.txtmat_1.TabIndex = 4324381
        Me.txtmat_1.Tag = My.Resources.Resources.cadena
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(6, 22)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 4324380
        Me.BtnBusquedaEspecial.Tag = "material"
        Me.BtnBusquedaEspecial.Values.Text = My.Resources.Resources.cadena
        '
        'txtmat_0
        '
        Me.txtmat_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmat_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmat_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmat_0.CbBuscarEntidad = "material"
        Me.txtmat_0.CbBuscarPosicion = 0
        Me.txtmat_0.CbDecimals = CType(2, Byte)
        Me.txtmat_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmat_0.CbEsRequerido = False
        Me.txtmat_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmat_0.CbTipoTexto = CLPTextBox.TipTexto.Sin_formato
        Me.txtmat_0.CbUserValues = Nothing
        Me.txtmat_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmat_0.ForeColor = System.Drawing.Color.Red
        Me.txtmat_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmat_0.Location = New System.Drawing.Point(38, 23)
        Me.txtmat_0.Name = "txtmat_0"
        Me.txtmat_0.ReadOnly = True
        Me.txtmat_0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmat_0.Size = New System.Drawing.Size(29, 20)
        Me.txtmat_0.TabIndex = 4324382
        Me.txtmat_0.Tag = My.Resources.Resources.cadena
        '
        'chkTodo
        '
        Me.chkTodo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkTodo.Location = New System.Drawing.Point(387, 94)
        Me.chkTodo.Name = "chkTodo"
        Me.chkTodo.Size = New System.Drawing.Size(230, 23)
        Me.chkTodo.TabIndex = 4324380
        Me.chkTodo.Text = "Ver stock todas las tiendas y central"
        Me.chkTodo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'EA_ConsultaStock_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Todo
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_ConsultaStock_T_General"
        Me.Text = "EA_ConsultaStock_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnConectar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFiltro.ResumeLayout(False)
        Me.GBConexion.ResumeLayout(False)
        CType(Me.BtnDesconectar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFiltro_Mat.ResumeLayout(False)
        Me.GBFiltro_Mat.PerformLayout()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnConectar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmbDestinos As CLPComboBox.ComboBoxEx
    Friend WithEvents GBFiltro As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAlmacen As CLPComboBox.ComboBoxEx
    Friend WithEvents GBConexion As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDesconectar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBFiltro_Mat As System.Windows.Forms.GroupBox
    Friend WithEvents txtmat_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmat_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBusquedaEspecial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkTodo As CLPCheckBox.CheckBoxEx
End Class
