Imports System.Windows.Forms
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddTipTarea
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
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.Btn_noNewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_okNewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txt_TipTarea_1 = New CLPTextBox.TextBoxEx
        Me.txt_TipTarea_0 = New CLPTextBox.TextBoxEx
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.Btn_noNewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_okNewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(9, 37)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx5.TabIndex = 4324327
        Me.LabelEx5.Text = "Tipo de tarea"
        '
        'Btn_noNewTipTarea
        '
        Me.Btn_noNewTipTarea.Location = New System.Drawing.Point(196, 81)
        Me.Btn_noNewTipTarea.Name = "Btn_noNewTipTarea"
        Me.Btn_noNewTipTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_noNewTipTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_noNewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_noNewTipTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_noNewTipTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_noNewTipTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_noNewTipTarea.TabIndex = 4324326
        Me.Btn_noNewTipTarea.Tag = "CfgContador"
        Me.Btn_noNewTipTarea.Values.Text = "Cancelar"
        Me.Btn_noNewTipTarea.Visible = False
        '
        'Btn_okNewTipTarea
        '
        Me.Btn_okNewTipTarea.Location = New System.Drawing.Point(127, 81)
        Me.Btn_okNewTipTarea.Name = "Btn_okNewTipTarea"
        Me.Btn_okNewTipTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_okNewTipTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_okNewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_okNewTipTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_okNewTipTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_okNewTipTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_okNewTipTarea.TabIndex = 4324325
        Me.Btn_okNewTipTarea.Tag = "CfgContador"
        Me.Btn_okNewTipTarea.Values.Text = "Aceptar"
        Me.Btn_okNewTipTarea.Visible = False
        '
        'txt_TipTarea_1
        '
        Me.txt_TipTarea_1.BackColor = System.Drawing.Color.White
        Me.txt_TipTarea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_TipTarea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TipTarea_1.CbBuscarEntidad = Nothing
        Me.txt_TipTarea_1.CbBuscarPosicion = 0
        Me.txt_TipTarea_1.CbDecimals = CType(2, Byte)
        Me.txt_TipTarea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_TipTarea_1.CbEsRequerido = False
        Me.txt_TipTarea_1.CbFormat = CLPTextBox.tbFormats.Libre
        Me.txt_TipTarea_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txt_TipTarea_1.CbUserValues = Nothing
        Me.txt_TipTarea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_TipTarea_1.ForeColor = System.Drawing.Color.Black
        Me.txt_TipTarea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_TipTarea_1.Location = New System.Drawing.Point(12, 53)
        Me.txt_TipTarea_1.Name = "txt_TipTarea_1"
        Me.txt_TipTarea_1.Size = New System.Drawing.Size(354, 20)
        Me.txt_TipTarea_1.TabIndex = 4324324
        '
        'txt_TipTarea_0
        '
        Me.txt_TipTarea_0.BackColor = System.Drawing.Color.White
        Me.txt_TipTarea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_TipTarea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_TipTarea_0.CbBuscarEntidad = Nothing
        Me.txt_TipTarea_0.CbBuscarPosicion = 0
        Me.txt_TipTarea_0.CbDecimals = CType(2, Byte)
        Me.txt_TipTarea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_TipTarea_0.CbEsRequerido = False
        Me.txt_TipTarea_0.CbFormat = CLPTextBox.tbFormats.Libre
        Me.txt_TipTarea_0.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txt_TipTarea_0.CbUserValues = Nothing
        Me.txt_TipTarea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_TipTarea_0.ForeColor = System.Drawing.Color.Black
        Me.txt_TipTarea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_TipTarea_0.Location = New System.Drawing.Point(17, 53)
        Me.txt_TipTarea_0.Name = "txt_TipTarea_0"
        Me.txt_TipTarea_0.Size = New System.Drawing.Size(79, 20)
        Me.txt_TipTarea_0.TabIndex = 4324328
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCancelar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundLowProfile
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(378, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.KryptonPanelToolBarFicha.TabIndex = 4324417
        '
        'TBtnCancelar
        '
        Me.TBtnCancelar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCancelar.Location = New System.Drawing.Point(71, 2)
        Me.TBtnCancelar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCancelar.Name = "TBtnCancelar"
        Me.TBtnCancelar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCancelar.Size = New System.Drawing.Size(70, 21)
        Me.TBtnCancelar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateCommon.Back.Image = Global.PREPartesTrabajo2.My.Resources.Resources.delete2
        Me.TBtnCancelar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCancelar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCancelar.TabIndex = 6
        Me.TBtnCancelar.Tag = "ENTRADA CAJA"
        Me.TBtnCancelar.Values.Text = "Cancelar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(7, 2)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnAceptar.Size = New System.Drawing.Size(62, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = Global.PREPartesTrabajo2.My.Resources.Resources.Copia_de_check2
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnAceptar.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 5
        Me.TBtnAceptar.Tag = "ENTRADA CAJA"
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'AddTipTarea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(378, 96)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.txt_TipTarea_1)
        Me.Controls.Add(Me.txt_TipTarea_0)
        Me.Controls.Add(Me.LabelEx5)
        Me.Controls.Add(Me.Btn_noNewTipTarea)
        Me.Controls.Add(Me.Btn_okNewTipTarea)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddTipTarea"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuevo tipo de tarea"
        CType(Me.Btn_noNewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_okNewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents Btn_noNewTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_okNewTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txt_TipTarea_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txt_TipTarea_0 As CLPTextBox.TextBoxEx
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
