<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTabla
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
        Me.btnBusqueda = New System.Windows.Forms.Button
        Me.btnActualizar = New System.Windows.Forms.Button
        Me.btnAvisos = New System.Windows.Forms.Button
        Me.mnuHerramientas = New Janus.Windows.EditControls.UIGroupBox
        Me.btnExcel = New System.Windows.Forms.Button
        Me.btnPdf = New System.Windows.Forms.Button
        Me.btnWord = New System.Windows.Forms.Button
        Me.mnuImprimir = New Janus.Windows.EditControls.UIGroupBox
        Me.btnImpGrid = New System.Windows.Forms.Button
        Me.TDBGrid = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.CmBtnImprimir = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dtTabla = New System.Data.DataTable
        Me.DtSeguridad = New System.Data.DataTable
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.mnuHerramientas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuHerramientas.SuspendLayout()
        CType(Me.mnuImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuImprimir.SuspendLayout()
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.btnAvisos)
        Me.TlbTabla.Controls.Add(Me.btnActualizar)
        Me.TlbTabla.Controls.Add(Me.btnBusqueda)
        Me.TlbTabla.Controls.Add(Me.btnHerramientas)
        Me.TlbTabla.Controls.Add(Me.btnImprimir)
        Me.TlbTabla.Dock = System.Windows.Forms.DockStyle.Top
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.Location = New System.Drawing.Point(0, 0)
        Me.TlbTabla.Name = "TlbTabla"
        Me.TlbTabla.Size = New System.Drawing.Size(998, 25)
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
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHerramientas.Location = New System.Drawing.Point(95, -1)
        Me.btnHerramientas.Name = "btnHerramientas"
        Me.btnHerramientas.Size = New System.Drawing.Size(105, 25)
        Me.btnHerramientas.TabIndex = 1
        Me.btnHerramientas.Text = "Herramientas"
        '
        'btnBusqueda
        '
        Me.btnBusqueda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBusqueda.Location = New System.Drawing.Point(206, -1)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(120, 25)
        Me.btnBusqueda.TabIndex = 2
        Me.btnBusqueda.Text = "Búsqueda"
        '
        'btnActualizar
        '
        Me.btnActualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActualizar.Location = New System.Drawing.Point(334, -1)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(95, 25)
        Me.btnActualizar.TabIndex = 3
        Me.btnActualizar.Text = "Actualizar"
        '
        'btnAvisos
        '
        Me.btnAvisos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvisos.Location = New System.Drawing.Point(433, -1)
        Me.btnAvisos.Name = "btnAvisos"
        Me.btnAvisos.Size = New System.Drawing.Size(75, 25)
        Me.btnAvisos.TabIndex = 4
        Me.btnAvisos.Text = "Avisos"
        Me.btnAvisos.Visible = False
        '
        'mnuHerramientas
        '
        Me.mnuHerramientas.Controls.Add(Me.btnWord)
        Me.mnuHerramientas.Controls.Add(Me.btnPdf)
        Me.mnuHerramientas.Controls.Add(Me.btnExcel)
        Me.mnuHerramientas.Dock = System.Windows.Forms.DockStyle.Top
        Me.mnuHerramientas.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.mnuHerramientas.FormatStyle.BackColorGradient = System.Drawing.Color.LightSteelBlue
        Me.mnuHerramientas.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.mnuHerramientas.Location = New System.Drawing.Point(0, 25)
        Me.mnuHerramientas.Name = "mnuHerramientas"
        Me.mnuHerramientas.Size = New System.Drawing.Size(998, 25)
        Me.mnuHerramientas.TabIndex = 1
        Me.mnuHerramientas.Visible = False
        '
        'btnExcel
        '
        Me.btnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExcel.Location = New System.Drawing.Point(11, -1)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 25)
        Me.btnExcel.TabIndex = 0
        Me.btnExcel.Text = "Excel"
        '
        'btnPdf
        '
        Me.btnPdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPdf.Location = New System.Drawing.Point(90, -1)
        Me.btnPdf.Name = "btnPdf"
        Me.btnPdf.Size = New System.Drawing.Size(75, 25)
        Me.btnPdf.TabIndex = 1
        Me.btnPdf.Text = "Pdf"
        '
        'btnWord
        '
        Me.btnWord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWord.Location = New System.Drawing.Point(169, -1)
        Me.btnWord.Name = "btnWord"
        Me.btnWord.Size = New System.Drawing.Size(75, 25)
        Me.btnWord.TabIndex = 2
        Me.btnWord.Text = "Word"
        '
        'mnuImprimir
        '
        Me.mnuImprimir.Controls.Add(Me.btnImpGrid)
        Me.mnuImprimir.Dock = System.Windows.Forms.DockStyle.Top
        Me.mnuImprimir.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.mnuImprimir.FormatStyle.BackColorGradient = System.Drawing.Color.LightSteelBlue
        Me.mnuImprimir.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.mnuImprimir.Location = New System.Drawing.Point(0, 50)
        Me.mnuImprimir.Name = "mnuImprimir"
        Me.mnuImprimir.Size = New System.Drawing.Size(998, 25)
        Me.mnuImprimir.TabIndex = 2
        Me.mnuImprimir.Visible = False
        '
        'btnImpGrid
        '
        Me.btnImpGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpGrid.Location = New System.Drawing.Point(11, -1)
        Me.btnImpGrid.Name = "btnImpGrid"
        Me.btnImpGrid.Size = New System.Drawing.Size(110, 25)
        Me.btnImpGrid.TabIndex = 0
        Me.btnImpGrid.Text = "Imprimir Lista"
        '
        'TDBGrid
        '
        Me.TDBGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGrid.Location = New System.Drawing.Point(0, 75)
        Me.TDBGrid.Name = "TDBGrid"
        Me.TDBGrid.Size = New System.Drawing.Size(998, 683)
        Me.TDBGrid.TabIndex = 3
        '
        'CmBtnImprimir
        '
        Me.CmBtnImprimir.Name = "CmBtnImprimir"
        Me.CmBtnImprimir.Size = New System.Drawing.Size(61, 4)
        '
        'dtTabla
        '
        Me.dtTabla.TableName = "dtTabla"
        '
        'DtSeguridad
        '
        Me.DtSeguridad.TableName = "DtSeguridad"
        '
        'frmTabla
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Controls.Add(Me.TDBGrid)
        Me.Controls.Add(Me.mnuImprimir)
        Me.Controls.Add(Me.mnuHerramientas)
        Me.Controls.Add(Me.TlbTabla)
        Me.Name = "frmTabla"
        Me.Text = "frmTabla"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.mnuHerramientas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuHerramientas.ResumeLayout(False)
        CType(Me.mnuImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuImprimir.ResumeLayout(False)
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents TlbTabla As Janus.Windows.EditControls.UIGroupBox
    Protected Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Protected Friend WithEvents btnHerramientas As System.Windows.Forms.Button
    Protected Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Protected Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Protected Friend WithEvents btnAvisos As System.Windows.Forms.Button
    Protected Friend WithEvents mnuHerramientas As Janus.Windows.EditControls.UIGroupBox
    Protected Friend WithEvents btnExcel As System.Windows.Forms.Button
    Protected Friend WithEvents btnPdf As System.Windows.Forms.Button
    Protected Friend WithEvents btnWord As System.Windows.Forms.Button
    Protected Friend WithEvents mnuImprimir As Janus.Windows.EditControls.UIGroupBox
    Protected Friend WithEvents btnImpGrid As System.Windows.Forms.Button
    Protected Friend WithEvents TDBGrid As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Protected Friend WithEvents CmBtnImprimir As System.Windows.Forms.ContextMenuStrip
    Protected Friend WithEvents dtTabla As System.Data.DataTable
    Public WithEvents DtSeguridad As System.Data.DataTable
End Class
