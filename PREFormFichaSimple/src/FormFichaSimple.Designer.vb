<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFichaSimple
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

    'Disposición: SplitContainer1 (Panel1 barra de herramientas, Panel2 cajas de la tabla).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.dtSeguridadUsuarioFicha = New System.Data.DataTable
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Size = New System.Drawing.Size(972, 772)
        Me.SplitContainer1.SplitterDistance = 34
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(972, 34)
        Me.KryptonPanelToolBarFicha.TabIndex = 0
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtnAceptar.Location = New System.Drawing.Point(794, 3)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.Size = New System.Drawing.Size(85, 27)
        Me.TBtnAceptar.TabIndex = 0
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtnCerrar.Location = New System.Drawing.Point(882, 3)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.Size = New System.Drawing.Size(85, 27)
        Me.TBtnCerrar.TabIndex = 1
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'dtSeguridadUsuarioFicha
        '
        Me.dtSeguridadUsuarioFicha.TableName = "dtSeguridadUsuarioFicha"
        '
        'FormFichaSimple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Controls.Add(Me.SplitContainer1)
        Me.KeyPreview = True
        Me.Name = "FormFichaSimple"
        Me.Text = "FormFichaSimple"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Public WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents TBtnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents dtSeguridadUsuarioFicha As System.Data.DataTable
End Class
