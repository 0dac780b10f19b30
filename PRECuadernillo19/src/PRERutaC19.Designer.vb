<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PRERutaC19
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PRERutaC19))
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TBtnGuardar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TxtRutaC19 = New CLPTextBox.TextBoxEx()
        Me.BtnExplorar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.ExplorarPC = New System.Windows.Forms.FolderBrowserDialog()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnExplorar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnGuardar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(646, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.TabIndex = 4324418
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnGuardar.Location = New System.Drawing.Point(7, 2)
        Me.TBtnGuardar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnGuardar.Name = "TBtnGuardar"
        Me.TBtnGuardar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnGuardar.Size = New System.Drawing.Size(62, 21)
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnGuardar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.TabIndex = 5
        Me.TBtnGuardar.Tag = "Guardar"
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TxtRutaC19
        '
        Me.TxtRutaC19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtRutaC19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtRutaC19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRutaC19.CbBuscarEntidad = Nothing
        Me.TxtRutaC19.CbBuscarPosicion = CType(0, Short)
        Me.TxtRutaC19.CbDecimals = CType(2, Byte)
        Me.TxtRutaC19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtRutaC19.CbEsRequerido = False
        Me.TxtRutaC19.CbFormat = CLPTextBox.tbFormats.Numero_sin_separador_de_miles
        Me.TxtRutaC19.CbTipoTexto = CLPTextBox.TipTexto.MAY_MIN
        Me.TxtRutaC19.CbUserValues = Nothing
        Me.TxtRutaC19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRutaC19.ForeColor = System.Drawing.Color.Red
        Me.TxtRutaC19.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtRutaC19.Location = New System.Drawing.Point(12, 98)
        Me.TxtRutaC19.Name = "TxtRutaC19"
        Me.TxtRutaC19.ReadOnly = True
        Me.TxtRutaC19.Size = New System.Drawing.Size(542, 20)
        Me.TxtRutaC19.TabIndex = 4324419
        '
        'BtnExplorar
        '
        Me.BtnExplorar.Location = New System.Drawing.Point(560, 98)
        Me.BtnExplorar.Name = "BtnExplorar"
        Me.BtnExplorar.Size = New System.Drawing.Size(74, 21)
        Me.BtnExplorar.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnExplorar.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnExplorar.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnExplorar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnExplorar.StateNormal.Border.Image = CType(resources.GetObject("BtnExplorar.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnExplorar.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnExplorar.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnExplorar.TabIndex = 4324429
        Me.BtnExplorar.Tag = "Explorar"
        Me.BtnExplorar.Values.Text = "Explorar"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(12, 80)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(108, 13)
        Me.LabelEx1.TabIndex = 4324430
        Me.LabelEx1.Text = "Ruta Cuaderno 19"
        '
        'ExplorarPC
        '
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(25, 34)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(586, 13)
        Me.LabelEx2.TabIndex = 4324431
        Me.LabelEx2.Text = "No se ha definido la ruta donde generar el Cuaderno 19. La ruta que seleccione se" & _
            "rá la ruta por defecto."
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(12, 52)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(616, 13)
        Me.LabelEx3.TabIndex = 4324432
        Me.LabelEx3.Text = "Si desea cambiarla más adelante, puede hacerlo en: Mantenimiento -> Empresa -> Em" & _
            "presa -> Contabilidad"
        '
        'PRERutaC19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(646, 131)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.BtnExplorar)
        Me.Controls.Add(Me.TxtRutaC19)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "PRERutaC19"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ruta Cuaderno 19"
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnExplorar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnGuardar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TxtRutaC19 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnExplorar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents ExplorarPC As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
End Class
