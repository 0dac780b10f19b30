<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_ConsultaStock_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_ConsultaStock_T_General))
        Me.chkTodo = New CLPCheckBox.CheckBoxEx
        Me.GBFiltro_Mat = New System.Windows.Forms.GroupBox
        Me.txtmat_1 = New CLPTextBox.TextBoxEx
        Me.txtmat_0 = New CLPTextBox.TextBoxEx
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBFiltro = New System.Windows.Forms.GroupBox
        Me.cmbAlmacen = New CLPComboBox.ComboBoxEx
        Me.GBConexion = New System.Windows.Forms.GroupBox
        Me.BtnConectar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmbDestinos = New CLPComboBox.ComboBoxEx
        Me.BtnDesconectar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFiltro_Mat.SuspendLayout()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFiltro.SuspendLayout()
        Me.GBConexion.SuspendLayout()
        CType(Me.BtnConectar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnDesconectar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Transparent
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
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.BackwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.BtnDesconectar)
        Me.UiTabPage1.Controls.Add(Me.chkTodo)
        Me.UiTabPage1.Controls.Add(Me.GBFiltro_Mat)
        Me.UiTabPage1.Controls.Add(Me.GBFiltro)
        Me.UiTabPage1.Controls.Add(Me.GBConexion)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage1.Text = "Consultar Stock"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBConexion, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBFiltro, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBFiltro_Mat, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.chkTodo, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnDesconectar, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(666, 17)
        Me.GroupBox1.Size = New System.Drawing.Size(24, 24)
        Me.GroupBox1.Visible = False
        '
        'chkTodo
        '
        Me.chkTodo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkTodo.Location = New System.Drawing.Point(358, 86)
        Me.chkTodo.Name = "chkTodo"
        Me.chkTodo.Size = New System.Drawing.Size(230, 23)
        Me.chkTodo.TabIndex = 4324385
        Me.chkTodo.Text = "Ver stock todas las tiendas y central"
        Me.chkTodo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'GBFiltro_Mat
        '
        Me.GBFiltro_Mat.BackColor = System.Drawing.Color.Transparent
        Me.GBFiltro_Mat.Controls.Add(Me.txtmat_1)
        Me.GBFiltro_Mat.Controls.Add(Me.txtmat_0)
        Me.GBFiltro_Mat.Controls.Add(Me.BtnBusquedaEspecial)
        Me.GBFiltro_Mat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFiltro_Mat.Location = New System.Drawing.Point(3, 66)
        Me.GBFiltro_Mat.Name = "GBFiltro_Mat"
        Me.GBFiltro_Mat.Size = New System.Drawing.Size(321, 58)
        Me.GBFiltro_Mat.TabIndex = 4324383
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
        Me.txtmat_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmat_1.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtmat_1.CbUserValues = Nothing
        Me.txtmat_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmat_1.ForeColor = System.Drawing.Color.Red
        Me.txtmat_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmat_1.Location = New System.Drawing.Point(36, 24)
        Me.txtmat_1.Name = "txtmat_1"
        Me.txtmat_1.ReadOnly = True
        Me.txtmat_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmat_1.Size = New System.Drawing.Size(279, 20)
        Me.txtmat_1.TabIndex = 4324384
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
        Me.txtmat_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmat_0.CbTipoTexto = CLPTextBox.TipTexto.Todos
        Me.txtmat_0.CbUserValues = Nothing
        Me.txtmat_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmat_0.ForeColor = System.Drawing.Color.Red
        Me.txtmat_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmat_0.Location = New System.Drawing.Point(38, 24)
        Me.txtmat_0.Name = "txtmat_0"
        Me.txtmat_0.ReadOnly = True
        Me.txtmat_0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmat_0.Size = New System.Drawing.Size(29, 20)
        Me.txtmat_0.TabIndex = 4324385
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(8, 23)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 4324383
        Me.BtnBusquedaEspecial.Tag = "material"
        Me.BtnBusquedaEspecial.Values.Text = ""
        '
        'GBFiltro
        '
        Me.GBFiltro.BackColor = System.Drawing.Color.Transparent
        Me.GBFiltro.Controls.Add(Me.cmbAlmacen)
        Me.GBFiltro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFiltro.Location = New System.Drawing.Point(330, 5)
        Me.GBFiltro.Name = "GBFiltro"
        Me.GBFiltro.Size = New System.Drawing.Size(316, 55)
        Me.GBFiltro.TabIndex = 4324382
        Me.GBFiltro.TabStop = False
        Me.GBFiltro.Text = "Buscar Por Almacén"
        '
        'cmbAlmacen
        '
        Me.cmbAlmacen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAlmacen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbAlmacen.BackColor = System.Drawing.Color.White
        Me.cmbAlmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAlmacen.CbBuscarEntidad = Nothing
        Me.cmbAlmacen.CbBuscarPosicion = 0
        Me.cmbAlmacen.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Pega_y_compara
        Me.cmbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAlmacen.ForeColor = System.Drawing.Color.Black
        Me.cmbAlmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAlmacen.FormattingEnabled = True
        Me.cmbAlmacen.Location = New System.Drawing.Point(16, 22)
        Me.cmbAlmacen.Name = "cmbAlmacen"
        Me.cmbAlmacen.Size = New System.Drawing.Size(282, 21)
        Me.cmbAlmacen.TabIndex = 4324378
        '
        'GBConexion
        '
        Me.GBConexion.BackColor = System.Drawing.Color.Transparent
        Me.GBConexion.Controls.Add(Me.BtnConectar)
        Me.GBConexion.Controls.Add(Me.cmbDestinos)
        Me.GBConexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBConexion.Location = New System.Drawing.Point(3, 5)
        Me.GBConexion.Name = "GBConexion"
        Me.GBConexion.Size = New System.Drawing.Size(321, 55)
        Me.GBConexion.TabIndex = 4324384
        Me.GBConexion.TabStop = False
        Me.GBConexion.Text = "Destino Consulta"
        '
        'BtnConectar
        '
        Me.BtnConectar.Location = New System.Drawing.Point(163, 22)
        Me.BtnConectar.Name = "BtnConectar"
        Me.BtnConectar.Size = New System.Drawing.Size(143, 22)
        Me.BtnConectar.TabIndex = 4324368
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
        Me.cmbDestinos.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Pega_y_compara
        Me.cmbDestinos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDestinos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDestinos.ForeColor = System.Drawing.Color.Black
        Me.cmbDestinos.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbDestinos.FormattingEnabled = True
        Me.cmbDestinos.Location = New System.Drawing.Point(7, 23)
        Me.cmbDestinos.Name = "cmbDestinos"
        Me.cmbDestinos.Size = New System.Drawing.Size(150, 21)
        Me.cmbDestinos.TabIndex = 4324369
        '
        'BtnDesconectar
        '
        Me.BtnDesconectar.Location = New System.Drawing.Point(657, 27)
        Me.BtnDesconectar.Name = "BtnDesconectar"
        Me.BtnDesconectar.Size = New System.Drawing.Size(155, 22)
        Me.BtnDesconectar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnDesconectar.TabIndex = 4324386
        Me.BtnDesconectar.Values.Text = "Desconectar Consulta Stock"
        '
        'EA_ConsultaStock_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Grande
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.KeyPreview = True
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
        Me.GBFiltro_Mat.ResumeLayout(False)
        Me.GBFiltro_Mat.PerformLayout()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFiltro.ResumeLayout(False)
        Me.GBConexion.ResumeLayout(False)
        CType(Me.BtnConectar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnDesconectar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkTodo As CLPCheckBox.CheckBoxEx
    Friend WithEvents GBFiltro_Mat As System.Windows.Forms.GroupBox
    Friend WithEvents GBFiltro As System.Windows.Forms.GroupBox
    Friend WithEvents GBConexion As System.Windows.Forms.GroupBox
    Friend WithEvents BtnBusquedaEspecial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnDesconectar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtmat_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmat_0 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbAlmacen As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnConectar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmbDestinos As CLPComboBox.ComboBoxEx
End Class
