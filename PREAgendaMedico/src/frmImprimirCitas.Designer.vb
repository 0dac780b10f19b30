<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirCitas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimirCitas))
        Me.dtFecha = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.chkTodosPersonal = New CLPCheckBox.CheckBoxEx
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.btnCerrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtEntFacturable = New CLPTextBox.TextBoxEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.BtnBuscarEntFacturable = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.txtNombrePersonal = New CLPTextBox.TextBoxEx
        Me.chkTodosEntidad = New CLPCheckBox.CheckBoxEx
        Me.btnImprimir = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.gbEstados = New System.Windows.Forms.GroupBox
        Me.chkTodosEstado = New CLPCheckBox.CheckBoxEx
        Me.rbConfirmadas = New System.Windows.Forms.RadioButton
        Me.rbRecepcionadas = New System.Windows.Forms.RadioButton
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarEntFacturable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEstados.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtFecha
        '
        Me.dtFecha.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dtFecha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.dtFecha.ForeColorDisabled = System.Drawing.Color.Red
        Me.dtFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFecha.Location = New System.Drawing.Point(13, 20)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Size = New System.Drawing.Size(95, 20)
        Me.dtFecha.TabIndex = 0
        Me.dtFecha.Tag = "0"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(13, 5)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx1.TabIndex = 2
        Me.LabelEx1.Text = "Fecha"
        '
        'chkTodosPersonal
        '
        Me.chkTodosPersonal.BackColor = System.Drawing.Color.Transparent
        Me.chkTodosPersonal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkTodosPersonal.Location = New System.Drawing.Point(13, 57)
        Me.chkTodosPersonal.Name = "chkTodosPersonal"
        Me.chkTodosPersonal.Size = New System.Drawing.Size(58, 23)
        Me.chkTodosPersonal.TabIndex = 10
        Me.chkTodosPersonal.Tag = "2"
        Me.chkTodosPersonal.Text = "Todos"
        Me.chkTodosPersonal.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(190, 185)
        Me.btnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(59, 22)
        Me.btnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCerrar.TabIndex = 18
        Me.btnCerrar.Values.Image = CType(resources.GetObject("btnCerrar.Values.Image"), System.Drawing.Image)
        Me.btnCerrar.Values.Text = "Cerrar"
        '
        'txtEntFacturable
        '
        Me.txtEntFacturable.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEntFacturable.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtEntFacturable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEntFacturable.CbBuscarEntidad = "Cliente"
        Me.txtEntFacturable.CbBuscarPosicion = 2
        Me.txtEntFacturable.CbDecimals = CType(2, Byte)
        Me.txtEntFacturable.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtEntFacturable.CbEsRequerido = False
        Me.txtEntFacturable.CbFormat = CLPTextBox.tbFormats.NoFormat
        Me.txtEntFacturable.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtEntFacturable.CbUserValues = Nothing
        Me.txtEntFacturable.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtEntFacturable.ForeColor = System.Drawing.Color.Red
        Me.txtEntFacturable.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtEntFacturable.Location = New System.Drawing.Point(103, 97)
        Me.txtEntFacturable.Name = "txtEntFacturable"
        Me.txtEntFacturable.ReadOnly = True
        Me.txtEntFacturable.Size = New System.Drawing.Size(212, 20)
        Me.txtEntFacturable.TabIndex = 10243
        Me.txtEntFacturable.Tag = "19"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(100, 83)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx11.TabIndex = 10245
        Me.LabelEx11.Text = "Entidad facturable"
        '
        'BtnBuscarEntFacturable
        '
        Me.BtnBuscarEntFacturable.Location = New System.Drawing.Point(73, 96)
        Me.BtnBuscarEntFacturable.Name = "BtnBuscarEntFacturable"
        Me.BtnBuscarEntFacturable.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarEntFacturable.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarEntFacturable.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnBuscarEntFacturable.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarEntFacturable.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarEntFacturable.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarEntFacturable.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarEntFacturable.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEntFacturable.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEntFacturable.TabIndex = 10242
        Me.BtnBuscarEntFacturable.Tag = "EntFacturable"
        Me.BtnBuscarEntFacturable.Values.Text = ""
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(73, 59)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 10242
        Me.BtnBuscarPersonal.Tag = "EntFacturable"
        Me.BtnBuscarPersonal.Values.Text = ""
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(100, 45)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(70, 13)
        Me.LabelEx4.TabIndex = 10245
        Me.LabelEx4.Text = "Profesional"
        '
        'txtNombrePersonal
        '
        Me.txtNombrePersonal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNombrePersonal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNombrePersonal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombrePersonal.CbBuscarEntidad = "Cliente"
        Me.txtNombrePersonal.CbBuscarPosicion = 2
        Me.txtNombrePersonal.CbDecimals = CType(2, Byte)
        Me.txtNombrePersonal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNombrePersonal.CbEsRequerido = False
        Me.txtNombrePersonal.CbFormat = CLPTextBox.tbFormats.NoFormat
        Me.txtNombrePersonal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtNombrePersonal.CbUserValues = Nothing
        Me.txtNombrePersonal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombrePersonal.ForeColor = System.Drawing.Color.Red
        Me.txtNombrePersonal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNombrePersonal.Location = New System.Drawing.Point(103, 59)
        Me.txtNombrePersonal.Name = "txtNombrePersonal"
        Me.txtNombrePersonal.ReadOnly = True
        Me.txtNombrePersonal.Size = New System.Drawing.Size(212, 20)
        Me.txtNombrePersonal.TabIndex = 10243
        Me.txtNombrePersonal.Tag = "19"
        '
        'chkTodosEntidad
        '
        Me.chkTodosEntidad.BackColor = System.Drawing.Color.Transparent
        Me.chkTodosEntidad.Checked = True
        Me.chkTodosEntidad.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTodosEntidad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkTodosEntidad.Location = New System.Drawing.Point(13, 94)
        Me.chkTodosEntidad.Name = "chkTodosEntidad"
        Me.chkTodosEntidad.Size = New System.Drawing.Size(58, 23)
        Me.chkTodosEntidad.TabIndex = 10
        Me.chkTodosEntidad.Tag = "2"
        Me.chkTodosEntidad.Text = "Todos"
        Me.chkTodosEntidad.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(79, 185)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(99, 22)
        Me.btnImprimir.TabIndex = 10248
        Me.btnImprimir.Values.Image = CType(resources.GetObject("btnImprimir.Values.Image"), System.Drawing.Image)
        Me.btnImprimir.Values.Text = "Imprimir citas"
        '
        'gbEstados
        '
        Me.gbEstados.Controls.Add(Me.rbRecepcionadas)
        Me.gbEstados.Controls.Add(Me.rbConfirmadas)
        Me.gbEstados.Enabled = False
        Me.gbEstados.Location = New System.Drawing.Point(73, 120)
        Me.gbEstados.Name = "gbEstados"
        Me.gbEstados.Size = New System.Drawing.Size(137, 58)
        Me.gbEstados.TabIndex = 10250
        Me.gbEstados.TabStop = False
        '
        'chkTodosEstado
        '
        Me.chkTodosEstado.BackColor = System.Drawing.Color.Transparent
        Me.chkTodosEstado.Checked = True
        Me.chkTodosEstado.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTodosEstado.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkTodosEstado.Location = New System.Drawing.Point(13, 130)
        Me.chkTodosEstado.Name = "chkTodosEstado"
        Me.chkTodosEstado.Size = New System.Drawing.Size(58, 23)
        Me.chkTodosEstado.TabIndex = 10253
        Me.chkTodosEstado.Tag = "2"
        Me.chkTodosEstado.Text = "Todos"
        Me.chkTodosEstado.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'rbConfirmadas
        '
        Me.rbConfirmadas.AutoSize = True
        Me.rbConfirmadas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConfirmadas.Location = New System.Drawing.Point(6, 12)
        Me.rbConfirmadas.Name = "rbConfirmadas"
        Me.rbConfirmadas.Size = New System.Drawing.Size(96, 17)
        Me.rbConfirmadas.TabIndex = 10252
        Me.rbConfirmadas.TabStop = True
        Me.rbConfirmadas.Text = "Confirmadas"
        Me.rbConfirmadas.UseVisualStyleBackColor = True
        '
        'rbRecepcionadas
        '
        Me.rbRecepcionadas.AutoSize = True
        Me.rbRecepcionadas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRecepcionadas.Location = New System.Drawing.Point(6, 35)
        Me.rbRecepcionadas.Name = "rbRecepcionadas"
        Me.rbRecepcionadas.Size = New System.Drawing.Size(110, 17)
        Me.rbRecepcionadas.TabIndex = 10252
        Me.rbRecepcionadas.TabStop = True
        Me.rbRecepcionadas.Text = "Recepcionadas"
        Me.rbRecepcionadas.UseVisualStyleBackColor = True
        '
        'frmImprimirCitas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(327, 211)
        Me.Controls.Add(Me.chkTodosEstado)
        Me.Controls.Add(Me.gbEstados)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.txtNombrePersonal)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.txtEntFacturable)
        Me.Controls.Add(Me.LabelEx11)
        Me.Controls.Add(Me.BtnBuscarPersonal)
        Me.Controls.Add(Me.BtnBuscarEntFacturable)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.chkTodosEntidad)
        Me.Controls.Add(Me.chkTodosPersonal)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.dtFecha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImprimirCitas"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprimir citas"
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarEntFacturable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEstados.ResumeLayout(False)
        Me.gbEstados.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtFecha As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents chkTodosPersonal As CLPCheckBox.CheckBoxEx
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Protected WithEvents btnCerrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtEntFacturable As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarEntFacturable As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents txtNombrePersonal As CLPTextBox.TextBoxEx
    Friend WithEvents chkTodosEntidad As CLPCheckBox.CheckBoxEx
    Friend WithEvents btnImprimir As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents gbEstados As System.Windows.Forms.GroupBox
    Friend WithEvents chkTodosEstado As CLPCheckBox.CheckBoxEx
    Friend WithEvents rbRecepcionadas As System.Windows.Forms.RadioButton
    Friend WithEvents rbConfirmadas As System.Windows.Forms.RadioButton
End Class
