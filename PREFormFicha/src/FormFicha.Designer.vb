<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFicha
    Inherits System.Windows.Forms.Form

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

    'Requerido por el Diseñador de Windows Forms (las fichas derivadas lo asignan)
    Protected components As System.ComponentModel.IContainer

    'Disposición: SplitContainer1 (Panel1 barra de herramientas, Panel2 SplitContainer2);
    'SplitContainer2 (Panel1 cajas de la cabecera, Panel2 SplitContainer3);
    'SplitContainer3 (Panel1 SplitContainer4, Panel2 JTab); SplitContainer4 (Panel1 TDBGridBTN, Panel2 TDBGrid1).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnNuevo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEditar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnEliminar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnGuardar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnImprimir = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnImprimirCuadricula = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAvisos = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TDBGridBTN = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.TDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.bntBarFicha = New Janus.Windows.ButtonBar.ButtonBar
        Me.JTab = New Janus.Windows.UI.Tab.UITab
        Me.btnNuevaRela = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.dtSeguridadUsuarioFicha = New System.Data.DataTable
        Me.CmTBtnImprimir = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMTbtnImprimirCuadricula = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WORDTStripMItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EXCELTStripMItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(972, 772)
        Me.SplitContainer1.SplitterDistance = 34
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAvisos)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnImprimirCuadricula)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnImprimir)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnGuardar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEliminar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEditar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnNuevo)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(972, 34)
        Me.KryptonPanelToolBarFicha.TabIndex = 0
        '
        'Botones de la barra
        '
        Me.ColocarBoton(Me.TBtnNuevo, "TBtnNuevo", "Nuevo", 2)
        Me.ColocarBoton(Me.TBtnEditar, "TBtnEditar", "Modificar", 90)
        Me.ColocarBoton(Me.TBtnEliminar, "TBtnEliminar", "Eliminar", 178)
        Me.ColocarBoton(Me.TBtnGuardar, "TBtnGuardar", "Guardar", 266)
        Me.ColocarBoton(Me.TBtnImprimir, "TBtnImprimir", "Imprimir", 354)
        Me.ColocarBoton(Me.TBtnImprimirCuadricula, "TBtnImprimirCuadricula", "Herramientas", 442)
        Me.ColocarBoton(Me.TBtnAvisos, "TBtnAvisos", "Avisos", 530)
        Me.ColocarBoton(Me.TBtnAceptar, "TBtnAceptar", "Aceptar", 794)
        Me.ColocarBoton(Me.TBtnCerrar, "TBtnCerrar", "Cerrar", 882)
        Me.TBtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtnAvisos.Visible = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(972, 737)
        Me.SplitContainer2.SplitterDistance = 80
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer3.Panel1.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Panel2.Controls.Add(Me.JTab)
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 653)
        Me.SplitContainer3.SplitterDistance = 445
        Me.SplitContainer3.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Panel1.Controls.Add(Me.TDBGridBTN)
        Me.SplitContainer4.Panel1.Controls.Add(Me.bntBarFicha)
        Me.SplitContainer4.Panel2.Controls.Add(Me.TDBGrid1)
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 445)
        Me.SplitContainer4.SplitterDistance = 200
        Me.SplitContainer4.TabIndex = 0
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Columns.Add(New C1.Win.C1TrueDBGrid.C1DataColumn("NombreInterno", GetType(String)))
        Me.TDBGridBTN.Columns.Add(New C1.Win.C1TrueDBGrid.C1DataColumn("NombreExterno", GetType(String)))
        Me.TDBGridBTN.Columns.Add(New C1.Win.C1TrueDBGrid.C1DataColumn("idCfgCampo", GetType(Integer)))
        Me.TDBGridBTN.Columns.Add(New C1.Win.C1TrueDBGrid.C1DataColumn("idCfgTipoCampo", GetType(Integer)))
        Me.TDBGridBTN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridBTN.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.Name = "TDBGridBTN"
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 445)
        Me.TDBGridBTN.TabIndex = 0
        '
        'bntBarFicha
        '
        Me.bntBarFicha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bntBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.bntBarFicha.Name = "bntBarFicha"
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 445)
        Me.bntBarFicha.TabIndex = 1
        Me.bntBarFicha.Visible = False
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.Name = "TDBGrid1"
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 445)
        Me.TDBGrid1.TabIndex = 0
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.btnNuevaRela)
        Me.JTab.Controls.Add(Me.btnAceptar)
        Me.JTab.Controls.Add(Me.btnCancelar)
        Me.JTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JTab.Location = New System.Drawing.Point(0, 0)
        Me.JTab.Name = "JTab"
        Me.JTab.Size = New System.Drawing.Size(972, 204)
        Me.JTab.TabIndex = 0
        '
        'Botones de la relación
        '
        Me.ColocarBoton(Me.btnNuevaRela, "btnNuevaRela", "Nuevo reg.", 734)
        Me.ColocarBoton(Me.btnAceptar, "btnAceptar", "Aceptar", 820)
        Me.ColocarBoton(Me.btnCancelar, "btnCancelar", "Cancelar", 896)
        Me.btnNuevaRela.Top = 175
        Me.btnAceptar.Top = 175
        Me.btnCancelar.Top = 175
        Me.btnNuevaRela.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnAceptar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnAceptar.Enabled = False
        Me.btnCancelar.Enabled = False
        '
        'dtSeguridadUsuarioFicha
        '
        Me.dtSeguridadUsuarioFicha.TableName = "dtSeguridadUsuarioFicha"
        '
        'CmTBtnImprimir
        '
        Me.CmTBtnImprimir.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WORDTStripMItem})
        Me.CmTBtnImprimir.Name = "CmTBtnImprimir"
        '
        'CMTbtnImprimirCuadricula
        '
        Me.CMTbtnImprimirCuadricula.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXCELTStripMItem})
        Me.CMTbtnImprimirCuadricula.Name = "CMTbtnImprimirCuadricula"
        '
        'WORDTStripMItem
        '
        Me.WORDTStripMItem.Name = "WORDTStripMItem"
        Me.WORDTStripMItem.Text = "Imprimir"
        '
        'EXCELTStripMItem
        '
        Me.EXCELTStripMItem.Name = "EXCELTStripMItem"
        Me.EXCELTStripMItem.Text = "Exportar a Excel"
        '
        'FormFicha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Controls.Add(Me.SplitContainer1)
        Me.KeyPreview = True
        Me.Name = "FormFicha"
        Me.Text = "FormFicha"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Public WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Public WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Public WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public WithEvents TBtnNuevo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnEditar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnEliminar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnGuardar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnImprimir As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnImprimirCuadricula As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnAvisos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TDBGridBTN As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Public WithEvents TDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Public WithEvents bntBarFicha As Janus.Windows.ButtonBar.ButtonBar
    Public WithEvents JTab As Janus.Windows.UI.Tab.UITab
    Public WithEvents btnNuevaRela As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents btnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents btnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents dtSeguridadUsuarioFicha As System.Data.DataTable
    Public WithEvents CmTBtnImprimir As System.Windows.Forms.ContextMenuStrip
    Public WithEvents CMTbtnImprimirCuadricula As System.Windows.Forms.ContextMenuStrip
    Public WithEvents WORDTStripMItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents EXCELTStripMItem As System.Windows.Forms.ToolStripMenuItem
End Class
