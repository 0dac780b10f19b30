<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_ControlStockSeguridad_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_ControlStockSeguridad_T_General))
        Me.GBDatosPedido = New System.Windows.Forms.GroupBox
        Me.FechaPedido = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.CfgNom = New CLPTextBox.TextBoxEx
        Me.ProNom = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ProId = New CLPTextBox.TextBoxEx
        Me.CfgId = New CLPTextBox.TextBoxEx
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx46 = New CLPLabel.LabelEx
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBDatosPedido.SuspendLayout()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Diagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.GBDatosPedido)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage1.Text = "Crear Pedido"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBDatosPedido, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(882, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(29, 29)
        Me.GroupBox1.Visible = False
        '
        'GBDatosPedido
        '
        Me.GBDatosPedido.Controls.Add(Me.FechaPedido)
        Me.GBDatosPedido.Controls.Add(Me.LabelEx51)
        Me.GBDatosPedido.Controls.Add(Me.CfgNom)
        Me.GBDatosPedido.Controls.Add(Me.ProNom)
        Me.GBDatosPedido.Controls.Add(Me.LabelEx1)
        Me.GBDatosPedido.Controls.Add(Me.BtnBuscarProveedor)
        Me.GBDatosPedido.Controls.Add(Me.ProId)
        Me.GBDatosPedido.Controls.Add(Me.CfgId)
        Me.GBDatosPedido.Controls.Add(Me.BtnBuscarCfgContador)
        Me.GBDatosPedido.Controls.Add(Me.LabelEx46)
        Me.GBDatosPedido.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBDatosPedido.Location = New System.Drawing.Point(2, 3)
        Me.GBDatosPedido.Name = "GBDatosPedido"
        Me.GBDatosPedido.Size = New System.Drawing.Size(424, 112)
        Me.GBDatosPedido.TabIndex = 108
        Me.GBDatosPedido.TabStop = False
        Me.GBDatosPedido.Text = "Datos Necesarios Para la Generación del Pedido"
        '
        'FechaPedido
        '
        Me.FechaPedido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaPedido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaPedido.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaPedido.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaPedido.Location = New System.Drawing.Point(316, 34)
        Me.FechaPedido.Name = "FechaPedido"
        Me.FechaPedido.Size = New System.Drawing.Size(98, 20)
        Me.FechaPedido.TabIndex = 4324303
        Me.FechaPedido.Tag = "3"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(319, 19)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx51.TabIndex = 4324304
        Me.LabelEx51.Text = "Fecha Pedido"
        '
        'CfgNom
        '
        Me.CfgNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CfgNom.CbBuscarEntidad = "CfgContador"
        Me.CfgNom.CbBuscarPosicion = 1
        Me.CfgNom.CbDecimals = CType(2, Byte)
        Me.CfgNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.CfgNom.CbEsRequerido = False
        Me.CfgNom.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.CfgNom.CbTipoTexto = CLPTextBox.TipTexto.formatos
        Me.CfgNom.CbUserValues = Nothing
        Me.CfgNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CfgNom.ForeColor = System.Drawing.Color.Red
        Me.CfgNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.CfgNom.Location = New System.Drawing.Point(41, 34)
        Me.CfgNom.Name = "CfgNom"
        Me.CfgNom.ReadOnly = True
        Me.CfgNom.Size = New System.Drawing.Size(270, 20)
        Me.CfgNom.TabIndex = 4324295
        '
        'ProNom
        '
        Me.ProNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProNom.CbBuscarEntidad = "proveedor"
        Me.ProNom.CbBuscarPosicion = 2
        Me.ProNom.CbDecimals = CType(2, Byte)
        Me.ProNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProNom.CbEsRequerido = False
        Me.ProNom.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.ProNom.CbTipoTexto = CLPTextBox.TipTexto.formatos
        Me.ProNom.CbUserValues = Nothing
        Me.ProNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProNom.ForeColor = System.Drawing.Color.Red
        Me.ProNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProNom.Location = New System.Drawing.Point(41, 74)
        Me.ProNom.Name = "ProNom"
        Me.ProNom.ReadOnly = True
        Me.ProNom.Size = New System.Drawing.Size(373, 20)
        Me.ProNom.TabIndex = 4324302
        Me.ProNom.Tag = "5"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(44, 59)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx1.TabIndex = 4324301
        Me.LabelEx1.Text = "Proveedor"
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(8, 74)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.TabIndex = 4324299
        Me.BtnBuscarProveedor.Tag = "proveedor"
        Me.BtnBuscarProveedor.Values.Text = ""
        '
        'ProId
        '
        Me.ProId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProId.CbBuscarEntidad = "proveedor"
        Me.ProId.CbBuscarPosicion = 0
        Me.ProId.CbDecimals = CType(2, Byte)
        Me.ProId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProId.CbEsRequerido = False
        Me.ProId.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.ProId.CbTipoTexto = CLPTextBox.TipTexto.formatos
        Me.ProId.CbUserValues = Nothing
        Me.ProId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProId.ForeColor = System.Drawing.Color.Red
        Me.ProId.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProId.Location = New System.Drawing.Point(102, 74)
        Me.ProId.Name = "ProId"
        Me.ProId.ReadOnly = True
        Me.ProId.Size = New System.Drawing.Size(19, 20)
        Me.ProId.TabIndex = 4324298
        Me.ProId.Tag = "3"
        '
        'CfgId
        '
        Me.CfgId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CfgId.CbBuscarEntidad = "CfgContador"
        Me.CfgId.CbBuscarPosicion = 0
        Me.CfgId.CbDecimals = CType(2, Byte)
        Me.CfgId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.CfgId.CbEsRequerido = False
        Me.CfgId.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.CfgId.CbTipoTexto = CLPTextBox.TipTexto.formatos
        Me.CfgId.CbUserValues = Nothing
        Me.CfgId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CfgId.ForeColor = System.Drawing.Color.Red
        Me.CfgId.ForeColorDisabled = System.Drawing.Color.Red
        Me.CfgId.Location = New System.Drawing.Point(197, 34)
        Me.CfgId.Name = "CfgId"
        Me.CfgId.ReadOnly = True
        Me.CfgId.Size = New System.Drawing.Size(20, 20)
        Me.CfgId.TabIndex = 4324296
        Me.CfgId.Tag = "11"
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(9, 33)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateCommon.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.TabIndex = 4324294
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.BtnBuscarCfgContador.Values.Text = ""
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(44, 19)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx46.TabIndex = 4324293
        Me.LabelEx46.Text = "Contador"
        '
        'EA_ControlStockSeguridad_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.CajasFijasNoBloqueadas
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.KeyPreview = True
        Me.Name = "EA_ControlStockSeguridad_T_General"
        Me.Text = "EA_ControlStockSeguridad_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBDatosPedido.ResumeLayout(False)
        Me.GBDatosPedido.PerformLayout()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBDatosPedido As System.Windows.Forms.GroupBox
    Friend WithEvents FechaPedido As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents CfgNom As CLPTextBox.TextBoxEx
    Friend WithEvents ProNom As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ProId As CLPTextBox.TextBoxEx
    Friend WithEvents CfgId As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
End Class
