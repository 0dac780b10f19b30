<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEjecutarAccionAdvGrid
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

    'Requerido por el Diseñador de Windows Forms
    Protected Friend components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TlbTabla = New Janus.Windows.EditControls.UIGroupBox
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.btnHerramientas = New System.Windows.Forms.Button
        Me.btnEjecutarProceso = New System.Windows.Forms.Button
        Me.btnMarcarTodos = New System.Windows.Forms.Button
        Me.btnDesMarcarTodos = New System.Windows.Forms.Button
        Me.btnVerSeleccionados = New System.Windows.Forms.Button
        Me.btnVerTodos = New System.Windows.Forms.Button
        Me.JTab = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbDefecto = New System.Windows.Forms.RadioButton
        Me.rbFinanciero = New System.Windows.Forms.RadioButton
        Me.rbCliente = New System.Windows.Forms.RadioButton
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.CmBtnEjecutarProceso = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CmBtnImprimir = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dtFilasSeleccionadas = New System.Data.DataTable
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.btnVerTodos)
        Me.TlbTabla.Controls.Add(Me.btnVerSeleccionados)
        Me.TlbTabla.Controls.Add(Me.btnDesMarcarTodos)
        Me.TlbTabla.Controls.Add(Me.btnMarcarTodos)
        Me.TlbTabla.Controls.Add(Me.btnEjecutarProceso)
        Me.TlbTabla.Controls.Add(Me.btnImprimir)
        Me.TlbTabla.Controls.Add(Me.btnHerramientas)
        Me.TlbTabla.Dock = System.Windows.Forms.DockStyle.Top
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.Location = New System.Drawing.Point(0, 0)
        Me.TlbTabla.Name = "TlbTabla"
        Me.TlbTabla.Size = New System.Drawing.Size(933, 25)
        Me.TlbTabla.TabIndex = 0
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImprimir.Location = New System.Drawing.Point(11, -1)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(80, 25)
        Me.btnImprimir.TabIndex = 0
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = False
        Me.btnImprimir.ContextMenuStrip = Me.CmBtnImprimir
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHerramientas.Location = New System.Drawing.Point(95, -1)
        Me.btnHerramientas.Name = "btnHerramientas"
        Me.btnHerramientas.Size = New System.Drawing.Size(100, 25)
        Me.btnHerramientas.TabIndex = 1
        Me.btnHerramientas.Text = "Herramientas"
        Me.btnHerramientas.UseVisualStyleBackColor = False
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEjecutarProceso.Location = New System.Drawing.Point(199, -1)
        Me.btnEjecutarProceso.Name = "btnEjecutarProceso"
        Me.btnEjecutarProceso.Size = New System.Drawing.Size(120, 25)
        Me.btnEjecutarProceso.TabIndex = 2
        Me.btnEjecutarProceso.Text = "Ejecutar Proceso"
        Me.btnEjecutarProceso.UseVisualStyleBackColor = False
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMarcarTodos.Location = New System.Drawing.Point(323, -1)
        Me.btnMarcarTodos.Name = "btnMarcarTodos"
        Me.btnMarcarTodos.Size = New System.Drawing.Size(100, 25)
        Me.btnMarcarTodos.TabIndex = 3
        Me.btnMarcarTodos.Text = "Marcar Todos"
        Me.btnMarcarTodos.UseVisualStyleBackColor = False
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDesMarcarTodos.Location = New System.Drawing.Point(427, -1)
        Me.btnDesMarcarTodos.Name = "btnDesMarcarTodos"
        Me.btnDesMarcarTodos.Size = New System.Drawing.Size(110, 25)
        Me.btnDesMarcarTodos.TabIndex = 4
        Me.btnDesMarcarTodos.Text = "Desmarcar Todos"
        Me.btnDesMarcarTodos.UseVisualStyleBackColor = False
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerSeleccionados.Location = New System.Drawing.Point(541, -1)
        Me.btnVerSeleccionados.Name = "btnVerSeleccionados"
        Me.btnVerSeleccionados.Size = New System.Drawing.Size(120, 25)
        Me.btnVerSeleccionados.TabIndex = 5
        Me.btnVerSeleccionados.Text = "Ver Seleccionados"
        Me.btnVerSeleccionados.UseVisualStyleBackColor = False
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerTodos.Location = New System.Drawing.Point(665, -1)
        Me.btnVerTodos.Name = "btnVerTodos"
        Me.btnVerTodos.Size = New System.Drawing.Size(80, 25)
        Me.btnVerTodos.TabIndex = 6
        Me.btnVerTodos.Text = "Ver Todos"
        Me.btnVerTodos.UseVisualStyleBackColor = False
        '
        'JTab
        '
        Me.JTab.Dock = System.Windows.Forms.DockStyle.Top
        Me.JTab.Location = New System.Drawing.Point(0, 25)
        Me.JTab.Name = "JTab"
        Me.JTab.Size = New System.Drawing.Size(933, 223)
        Me.JTab.TabIndex = 1
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.GroupBox1)
        Me.UiTabPage1.Key = "UiTabPage1"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 201)
        Me.UiTabPage1.TabIndex = 0
        Me.UiTabPage1.Text = "Proceso"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbDefecto)
        Me.GroupBox1.Controls.Add(Me.rbFinanciero)
        Me.GroupBox1.Controls.Add(Me.rbCliente)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Descuentos"
        '
        'rbDefecto
        '
        Me.rbDefecto.AutoSize = True
        Me.rbDefecto.Checked = True
        Me.rbDefecto.Location = New System.Drawing.Point(16, 19)
        Me.rbDefecto.Name = "rbDefecto"
        Me.rbDefecto.Size = New System.Drawing.Size(62, 17)
        Me.rbDefecto.TabIndex = 0
        Me.rbDefecto.TabStop = True
        Me.rbDefecto.Text = "Defecto"
        '
        'rbFinanciero
        '
        Me.rbFinanciero.AutoSize = True
        Me.rbFinanciero.Location = New System.Drawing.Point(98, 19)
        Me.rbFinanciero.Name = "rbFinanciero"
        Me.rbFinanciero.Size = New System.Drawing.Size(74, 17)
        Me.rbFinanciero.TabIndex = 1
        Me.rbFinanciero.Text = "Financiero"
        '
        'rbCliente
        '
        Me.rbCliente.AutoSize = True
        Me.rbCliente.Location = New System.Drawing.Point(182, 19)
        Me.rbCliente.Name = "rbCliente"
        Me.rbCliente.Size = New System.Drawing.Size(57, 17)
        Me.rbCliente.TabIndex = 2
        Me.rbCliente.Text = "Cliente"
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Location = New System.Drawing.Point(0, 248)
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(933, 429)
        Me.GC.TabIndex = 2
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LV})
        '
        'GV
        '
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'LV
        '
        Me.LV.GridControl = Me.GC
        Me.LV.Name = "LV"
        '
        'CmBtnEjecutarProceso
        '
        Me.CmBtnEjecutarProceso.Name = "CmBtnEjecutarProceso"
        Me.CmBtnEjecutarProceso.Size = New System.Drawing.Size(61, 4)
        '
        'CmBtnImprimir
        '
        Me.CmBtnImprimir.Name = "CmBtnImprimir"
        Me.CmBtnImprimir.Size = New System.Drawing.Size(61, 4)
        '
        'dtFilasSeleccionadas
        '
        Me.dtFilasSeleccionadas.TableName = "dtFilasSeleccionadas"
        '
        'frmEjecutarAccionAdvGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.JTab)
        Me.Controls.Add(Me.TlbTabla)
        Me.Name = "frmEjecutarAccionAdvGrid"
        Me.Text = "frmEjecutarAccionAdvGrid"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents TlbTabla As Janus.Windows.EditControls.UIGroupBox
    Protected Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Protected Friend WithEvents btnHerramientas As System.Windows.Forms.Button
    Protected Friend WithEvents btnEjecutarProceso As System.Windows.Forms.Button
    Protected Friend WithEvents btnMarcarTodos As System.Windows.Forms.Button
    Protected Friend WithEvents btnDesMarcarTodos As System.Windows.Forms.Button
    Protected Friend WithEvents btnVerSeleccionados As System.Windows.Forms.Button
    Protected Friend WithEvents btnVerTodos As System.Windows.Forms.Button
    Protected Friend WithEvents JTab As Janus.Windows.UI.Tab.UITab
    Protected Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Protected Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Protected Friend WithEvents rbDefecto As System.Windows.Forms.RadioButton
    Protected Friend WithEvents rbFinanciero As System.Windows.Forms.RadioButton
    Protected Friend WithEvents rbCliente As System.Windows.Forms.RadioButton
    Protected Friend WithEvents GC As DevExpress.XtraGrid.GridControl
    Protected Friend WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Protected Friend WithEvents LV As DevExpress.XtraGrid.Views.Layout.LayoutView
    Protected Friend WithEvents CmBtnEjecutarProceso As System.Windows.Forms.ContextMenuStrip
    Protected Friend WithEvents CmBtnImprimir As System.Windows.Forms.ContextMenuStrip
    Protected Friend WithEvents dtFilasSeleccionadas As System.Data.DataTable
End Class
