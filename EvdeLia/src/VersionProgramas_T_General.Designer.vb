<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VersionProgramas_T_General
    Inherits PREFormTabla.frmTabla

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VersionProgramas_T_General))
        CType(Me.mnuHerramientas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuHerramientas.SuspendLayout()
        CType(Me.mnuImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuImprimir.SuspendLayout()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuHerramientas
        '
        Me.mnuHerramientas.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.mnuHerramientas.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Alpha
        Me.mnuHerramientas.FormatStyle.BackColorGradient = System.Drawing.Color.LightSteelBlue
        Me.mnuHerramientas.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.mnuHerramientas.FormatStyle.Blend = 0.0!
        Me.mnuHerramientas.FormatStyle.BlendGradient = 1.0!
        Me.mnuHerramientas.FormatStyle.ForeColor = System.Drawing.Color.White
        '
        'btnExcel
        '
        Me.btnExcel.FlatAppearance.BorderSize = 0
        Me.btnExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnPdf
        '
        Me.btnPdf.FlatAppearance.BorderSize = 0
        Me.btnPdf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnPdf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnWord
        '
        Me.btnWord.FlatAppearance.BorderSize = 0
        Me.btnWord.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnWord.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'mnuImprimir
        '
        Me.mnuImprimir.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.mnuImprimir.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Alpha
        Me.mnuImprimir.FormatStyle.BackColorGradient = System.Drawing.Color.LightSteelBlue
        Me.mnuImprimir.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.mnuImprimir.FormatStyle.Blend = 0.0!
        Me.mnuImprimir.FormatStyle.BlendGradient = 1.0!
        Me.mnuImprimir.FormatStyle.ForeColor = System.Drawing.Color.White
        '
        'btnImpGrid
        '
        Me.btnImpGrid.FlatAppearance.BorderSize = 0
        Me.btnImpGrid.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImpGrid.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Alpha
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        '
        'btnBusqueda
        '
        Me.btnBusqueda.FlatAppearance.BorderSize = 0
        Me.btnBusqueda.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnBusqueda.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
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
        'TDBGrid
        '
        Me.TDBGrid.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGrid.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        '
        'VersionProgramas_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "VersionProgramas_T_General"
        Me.Text = "VersionProgramas_T_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.mnuHerramientas, 0)
        Me.Controls.SetChildIndex(Me.mnuImprimir, 0)
        Me.Controls.SetChildIndex(Me.TlbTabla, 0)
        Me.Controls.SetChildIndex(Me.TDBGrid, 0)
        CType(Me.mnuHerramientas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuHerramientas.ResumeLayout(False)
        CType(Me.mnuImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuImprimir.ResumeLayout(False)
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.TDBGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
