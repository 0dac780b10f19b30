<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PREEmpresa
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
        Me.components = New System.ComponentModel.Container()
        Me.Btn_PartesDel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_PartesMod = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_EmpresaAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Txt_Empresa_0 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_1 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_2 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_3 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_4 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_5 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_6 = New CLPTextBox.TextBoxEx()
        Me.cmb_Empresa_7 = New CLPComboBox.ComboBoxEx()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Txt_Empresa_8 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_9 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_10 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_11 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_12 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_13 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_14 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_15 = New CLPTextBox.TextBoxEx()
        Me.FBBuscarProyect = New System.Windows.Forms.FolderBrowserDialog()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_16 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_17 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_18 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_19 = New CLPTextBox.TextBoxEx()
        Me.LabelEx15 = New CLPLabel.LabelEx()
        Me.LabelEx16 = New CLPLabel.LabelEx()
        Me.LabelEx17 = New CLPLabel.LabelEx()
        Me.LabelEx18 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_20 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_21 = New CLPTextBox.TextBoxEx()
        Me.LabelEx19 = New CLPLabel.LabelEx()
        Me.BtnCambiarRuta = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx20 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_22 = New CLPTextBox.TextBoxEx()
        Me.LabelEx21 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_23 = New CLPTextBox.TextBoxEx()
        Me.LabelEx22 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_24 = New CLPTextBox.TextBoxEx()
        Me.LabelEx23 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_25 = New CLPTextBox.TextBoxEx()
        Me.LabelEx24 = New CLPLabel.LabelEx()
        Me.Txt_Empresa_26 = New CLPTextBox.TextBoxEx()
        Me.Txt_Empresa_27 = New CLPTextBox.TextBoxEx()
        Me.Btn_Aceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_Cancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_EmpresaAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        CType(Me.BtnCambiarRuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Aceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Cancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.Btn_PartesDel)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesMod)
        Me.TlbTabla.Controls.Add(Me.Btn_EmpresaAdd)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlpha
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnEjecutarProceso, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnDesMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerSeleccionados, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_EmpresaAdd, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_PartesMod, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_PartesDel, 0)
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
        Me.JTab.Size = New System.Drawing.Size(933, 323)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_26)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_12)
        Me.UiTabPage1.Controls.Add(Me.Btn_Cancelar)
        Me.UiTabPage1.Controls.Add(Me.Btn_Aceptar)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_27)
        Me.UiTabPage1.Controls.Add(Me.LabelEx24)
        Me.UiTabPage1.Controls.Add(Me.LabelEx23)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_25)
        Me.UiTabPage1.Controls.Add(Me.LabelEx22)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_24)
        Me.UiTabPage1.Controls.Add(Me.LabelEx21)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_23)
        Me.UiTabPage1.Controls.Add(Me.LabelEx20)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_22)
        Me.UiTabPage1.Controls.Add(Me.BtnCambiarRuta)
        Me.UiTabPage1.Controls.Add(Me.LabelEx19)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_21)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_20)
        Me.UiTabPage1.Controls.Add(Me.LabelEx18)
        Me.UiTabPage1.Controls.Add(Me.LabelEx17)
        Me.UiTabPage1.Controls.Add(Me.LabelEx16)
        Me.UiTabPage1.Controls.Add(Me.LabelEx15)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_19)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_18)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_17)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_16)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx13)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx7)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_15)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_14)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_13)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_11)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_10)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_9)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_8)
        Me.UiTabPage1.Controls.Add(Me.cmb_Empresa_7)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_6)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_5)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_4)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_3)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_0)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_1)
        Me.UiTabPage1.Controls.Add(Me.Txt_Empresa_2)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Empresa"
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.cmb_Empresa_7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_8, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_9, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_10, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_11, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_13, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_14, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_15, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx8, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx9, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx10, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx11, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx12, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx13, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx14, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_16, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_17, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_18, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_19, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx15, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx16, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx17, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx18, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_20, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_21, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx19, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnCambiarRuta, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_22, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx20, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_23, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx21, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_24, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx22, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_25, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx23, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx24, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_27, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_Aceptar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_Cancelar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_12, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Txt_Empresa_26, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(887, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(33, 16)
        Me.GroupBox1.Visible = False
        '
        'Btn_PartesDel
        '
        Me.Btn_PartesDel.Location = New System.Drawing.Point(227, 0)
        Me.Btn_PartesDel.Name = "Btn_PartesDel"
        Me.Btn_PartesDel.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesDel.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesDel.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesDel.TabIndex = 33
        Me.Btn_PartesDel.Values.Text = "Eliminar"
        '
        'Btn_PartesMod
        '
        Me.Btn_PartesMod.Location = New System.Drawing.Point(114, 0)
        Me.Btn_PartesMod.Name = "Btn_PartesMod"
        Me.Btn_PartesMod.Size = New System.Drawing.Size(111, 24)
        Me.Btn_PartesMod.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_PartesMod.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_PartesMod.TabIndex = 32
        Me.Btn_PartesMod.Values.Text = "Modificar"
        '
        'Btn_EmpresaAdd
        '
        Me.Btn_EmpresaAdd.Location = New System.Drawing.Point(1, 0)
        Me.Btn_EmpresaAdd.Name = "Btn_EmpresaAdd"
        Me.Btn_EmpresaAdd.Size = New System.Drawing.Size(111, 24)
        Me.Btn_EmpresaAdd.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.Btn_EmpresaAdd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_EmpresaAdd.TabIndex = 31
        Me.Btn_EmpresaAdd.Values.Text = "Nuevo"
        '
        'Txt_Empresa_0
        '
        Me.Txt_Empresa_0.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_0.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_0.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_0.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_0.CbEsRequerido = False
        Me.Txt_Empresa_0.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_0.CbUserValues = Nothing
        Me.Txt_Empresa_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_0.Location = New System.Drawing.Point(11, 26)
        Me.Txt_Empresa_0.Name = "Txt_Empresa_0"
        Me.Txt_Empresa_0.Size = New System.Drawing.Size(36, 20)
        Me.Txt_Empresa_0.TabIndex = 106
        Me.Txt_Empresa_0.Tag = "0"
        '
        'Txt_Empresa_1
        '
        Me.Txt_Empresa_1.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_1.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_1.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_1.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_1.CbEsRequerido = False
        Me.Txt_Empresa_1.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_1.CbUserValues = Nothing
        Me.Txt_Empresa_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_1.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_1.Location = New System.Drawing.Point(49, 26)
        Me.Txt_Empresa_1.Name = "Txt_Empresa_1"
        Me.Txt_Empresa_1.Size = New System.Drawing.Size(284, 20)
        Me.Txt_Empresa_1.TabIndex = 107
        Me.Txt_Empresa_1.Tag = "1"
        '
        'Txt_Empresa_2
        '
        Me.Txt_Empresa_2.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_2.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_2.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_2.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_2.CbEsRequerido = False
        Me.Txt_Empresa_2.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_2.CbUserValues = Nothing
        Me.Txt_Empresa_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_2.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_2.Location = New System.Drawing.Point(335, 26)
        Me.Txt_Empresa_2.Name = "Txt_Empresa_2"
        Me.Txt_Empresa_2.Size = New System.Drawing.Size(284, 20)
        Me.Txt_Empresa_2.TabIndex = 108
        Me.Txt_Empresa_2.Tag = "2"
        '
        'Txt_Empresa_3
        '
        Me.Txt_Empresa_3.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_3.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_3.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_3.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_3.CbEsRequerido = False
        Me.Txt_Empresa_3.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_3.CbUserValues = Nothing
        Me.Txt_Empresa_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_3.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_3.Location = New System.Drawing.Point(622, 26)
        Me.Txt_Empresa_3.Name = "Txt_Empresa_3"
        Me.Txt_Empresa_3.Size = New System.Drawing.Size(120, 20)
        Me.Txt_Empresa_3.TabIndex = 109
        Me.Txt_Empresa_3.Tag = "3"
        '
        'Txt_Empresa_4
        '
        Me.Txt_Empresa_4.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_4.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_4.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_4.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_4.CbEsRequerido = False
        Me.Txt_Empresa_4.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_4.CbUserValues = Nothing
        Me.Txt_Empresa_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_4.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_4.Location = New System.Drawing.Point(11, 62)
        Me.Txt_Empresa_4.Name = "Txt_Empresa_4"
        Me.Txt_Empresa_4.Size = New System.Drawing.Size(284, 20)
        Me.Txt_Empresa_4.TabIndex = 110
        Me.Txt_Empresa_4.Tag = "4"
        '
        'Txt_Empresa_5
        '
        Me.Txt_Empresa_5.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_5.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_5.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_5.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_5.CbEsRequerido = False
        Me.Txt_Empresa_5.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_5.CbUserValues = Nothing
        Me.Txt_Empresa_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_5.Location = New System.Drawing.Point(298, 62)
        Me.Txt_Empresa_5.Name = "Txt_Empresa_5"
        Me.Txt_Empresa_5.Size = New System.Drawing.Size(277, 20)
        Me.Txt_Empresa_5.TabIndex = 111
        Me.Txt_Empresa_5.Tag = "5"
        '
        'Txt_Empresa_6
        '
        Me.Txt_Empresa_6.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_6.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_6.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_6.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_6.CbEsRequerido = False
        Me.Txt_Empresa_6.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_6.CbUserValues = Nothing
        Me.Txt_Empresa_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_6.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_6.Location = New System.Drawing.Point(578, 62)
        Me.Txt_Empresa_6.Name = "Txt_Empresa_6"
        Me.Txt_Empresa_6.Size = New System.Drawing.Size(41, 20)
        Me.Txt_Empresa_6.TabIndex = 112
        Me.Txt_Empresa_6.Tag = "6"
        '
        'cmb_Empresa_7
        '
        Me.cmb_Empresa_7.BackColor = System.Drawing.Color.White
        Me.cmb_Empresa_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmb_Empresa_7.CbBuscarEntidad = "tipprovincia"
        Me.cmb_Empresa_7.CbBuscarPosicion = CLPComboBox.ComboBoxEx.tbBuscarPosicion.NoAsignar
        Me.cmb_Empresa_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmb_Empresa_7.ContextMenuStrip = Me.CMCombo
        Me.cmb_Empresa_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb_Empresa_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmb_Empresa_7.ForeColor = System.Drawing.Color.Black
        Me.cmb_Empresa_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmb_Empresa_7.FormattingEnabled = True
        Me.cmb_Empresa_7.Location = New System.Drawing.Point(622, 61)
        Me.cmb_Empresa_7.Name = "cmb_Empresa_7"
        Me.cmb_Empresa_7.Size = New System.Drawing.Size(120, 21)
        Me.cmb_Empresa_7.TabIndex = 113
        Me.cmb_Empresa_7.Tag = "7"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'Txt_Empresa_8
        '
        Me.Txt_Empresa_8.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_8.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_8.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_8.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_8.CbEsRequerido = False
        Me.Txt_Empresa_8.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_8.CbUserValues = Nothing
        Me.Txt_Empresa_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_8.Location = New System.Drawing.Point(11, 100)
        Me.Txt_Empresa_8.Name = "Txt_Empresa_8"
        Me.Txt_Empresa_8.Size = New System.Drawing.Size(84, 20)
        Me.Txt_Empresa_8.TabIndex = 114
        Me.Txt_Empresa_8.Tag = "8"
        '
        'Txt_Empresa_9
        '
        Me.Txt_Empresa_9.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_9.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_9.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_9.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_9.CbEsRequerido = False
        Me.Txt_Empresa_9.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_9.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_9.CbUserValues = Nothing
        Me.Txt_Empresa_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_9.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_9.Location = New System.Drawing.Point(98, 100)
        Me.Txt_Empresa_9.Name = "Txt_Empresa_9"
        Me.Txt_Empresa_9.Size = New System.Drawing.Size(84, 20)
        Me.Txt_Empresa_9.TabIndex = 115
        Me.Txt_Empresa_9.Tag = "9"
        '
        'Txt_Empresa_10
        '
        Me.Txt_Empresa_10.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_10.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_10.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_10.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_10.CbEsRequerido = False
        Me.Txt_Empresa_10.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_10.CbUserValues = Nothing
        Me.Txt_Empresa_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_10.Location = New System.Drawing.Point(185, 100)
        Me.Txt_Empresa_10.Name = "Txt_Empresa_10"
        Me.Txt_Empresa_10.Size = New System.Drawing.Size(84, 20)
        Me.Txt_Empresa_10.TabIndex = 116
        Me.Txt_Empresa_10.Tag = "10"
        '
        'Txt_Empresa_11
        '
        Me.Txt_Empresa_11.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_11.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_11.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_11.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_11.CbEsRequerido = False
        Me.Txt_Empresa_11.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_11.CbUserValues = Nothing
        Me.Txt_Empresa_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_11.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_11.Location = New System.Drawing.Point(271, 100)
        Me.Txt_Empresa_11.Name = "Txt_Empresa_11"
        Me.Txt_Empresa_11.Size = New System.Drawing.Size(284, 20)
        Me.Txt_Empresa_11.TabIndex = 117
        Me.Txt_Empresa_11.Tag = "11"
        '
        'Txt_Empresa_12
        '
        Me.Txt_Empresa_12.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_12.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_12.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_12.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_12.CbEsRequerido = False
        Me.Txt_Empresa_12.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_12.CbUserValues = Nothing
        Me.Txt_Empresa_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_12.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_12.Location = New System.Drawing.Point(558, 100)
        Me.Txt_Empresa_12.Name = "Txt_Empresa_12"
        Me.Txt_Empresa_12.Size = New System.Drawing.Size(184, 20)
        Me.Txt_Empresa_12.TabIndex = 118
        Me.Txt_Empresa_12.Tag = "12"
        '
        'Txt_Empresa_13
        '
        Me.Txt_Empresa_13.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_13.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_13.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_13.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_13.CbEsRequerido = False
        Me.Txt_Empresa_13.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_13.CbUserValues = Nothing
        Me.Txt_Empresa_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_13.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_13.Location = New System.Drawing.Point(716, 100)
        Me.Txt_Empresa_13.Name = "Txt_Empresa_13"
        Me.Txt_Empresa_13.Size = New System.Drawing.Size(26, 20)
        Me.Txt_Empresa_13.TabIndex = 119
        Me.Txt_Empresa_13.Tag = "13"
        '
        'Txt_Empresa_14
        '
        Me.Txt_Empresa_14.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_14.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_14.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_14.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_14.CbEsRequerido = False
        Me.Txt_Empresa_14.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_14.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_14.CbUserValues = Nothing
        Me.Txt_Empresa_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_14.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_14.Location = New System.Drawing.Point(11, 137)
        Me.Txt_Empresa_14.Name = "Txt_Empresa_14"
        Me.Txt_Empresa_14.Size = New System.Drawing.Size(731, 20)
        Me.Txt_Empresa_14.TabIndex = 120
        Me.Txt_Empresa_14.Tag = "14"
        '
        'Txt_Empresa_15
        '
        Me.Txt_Empresa_15.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_15.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_15.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_15.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_15.CbEsRequerido = False
        Me.Txt_Empresa_15.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_15.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_15.CbUserValues = Nothing
        Me.Txt_Empresa_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_15.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_15.Location = New System.Drawing.Point(11, 174)
        Me.Txt_Empresa_15.Name = "Txt_Empresa_15"
        Me.Txt_Empresa_15.Size = New System.Drawing.Size(120, 20)
        Me.Txt_Empresa_15.TabIndex = 121
        Me.Txt_Empresa_15.Tag = "15"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(49, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx1.TabIndex = 122
        Me.LabelEx1.Text = "Nombre Empresa"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(335, 10)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx2.TabIndex = 123
        Me.LabelEx2.Text = "Razón Social"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(622, 10)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(25, 13)
        Me.LabelEx3.TabIndex = 124
        Me.LabelEx3.Text = "CIF"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(11, 48)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx4.TabIndex = 125
        Me.LabelEx4.Text = "Dirección"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(297, 48)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx5.TabIndex = 126
        Me.LabelEx5.Text = "Población"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(583, 48)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx6.TabIndex = 127
        Me.LabelEx6.Text = "CP"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(621, 48)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx7.TabIndex = 128
        Me.LabelEx7.Text = "Provincia"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(10, 84)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx8.TabIndex = 129
        Me.LabelEx8.Text = "Telefono 1"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(99, 85)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx9.TabIndex = 130
        Me.LabelEx9.Text = "Telefono 2"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(187, 84)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx10.TabIndex = 131
        Me.LabelEx10.Text = "Fax"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(272, 85)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(37, 13)
        Me.LabelEx11.TabIndex = 132
        Me.LabelEx11.Text = "Email"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(559, 84)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(32, 13)
        Me.LabelEx12.TabIndex = 133
        Me.LabelEx12.Text = "Web"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(11, 122)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx13.TabIndex = 134
        Me.LabelEx13.Text = "Datos Registrales"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(11, 159)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx14.TabIndex = 135
        Me.LabelEx14.Text = "EAN"
        '
        'Txt_Empresa_16
        '
        Me.Txt_Empresa_16.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_16.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_16.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_16.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_16.CbEsRequerido = False
        Me.Txt_Empresa_16.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_16.CbUserValues = Nothing
        Me.Txt_Empresa_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_16.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_16.Location = New System.Drawing.Point(134, 174)
        Me.Txt_Empresa_16.Name = "Txt_Empresa_16"
        Me.Txt_Empresa_16.Size = New System.Drawing.Size(35, 20)
        Me.Txt_Empresa_16.TabIndex = 136
        Me.Txt_Empresa_16.Tag = "16"
        '
        'Txt_Empresa_17
        '
        Me.Txt_Empresa_17.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_17.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_17.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_17.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_17.CbEsRequerido = False
        Me.Txt_Empresa_17.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_17.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_17.CbUserValues = Nothing
        Me.Txt_Empresa_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_17.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_17.Location = New System.Drawing.Point(176, 174)
        Me.Txt_Empresa_17.Name = "Txt_Empresa_17"
        Me.Txt_Empresa_17.Size = New System.Drawing.Size(35, 20)
        Me.Txt_Empresa_17.TabIndex = 137
        Me.Txt_Empresa_17.Tag = "17"
        '
        'Txt_Empresa_18
        '
        Me.Txt_Empresa_18.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_18.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_18.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_18.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_18.CbEsRequerido = False
        Me.Txt_Empresa_18.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_18.CbUserValues = Nothing
        Me.Txt_Empresa_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_18.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_18.Location = New System.Drawing.Point(218, 174)
        Me.Txt_Empresa_18.Name = "Txt_Empresa_18"
        Me.Txt_Empresa_18.Size = New System.Drawing.Size(22, 20)
        Me.Txt_Empresa_18.TabIndex = 138
        Me.Txt_Empresa_18.Tag = "18"
        '
        'Txt_Empresa_19
        '
        Me.Txt_Empresa_19.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_19.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_19.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_19.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_19.CbEsRequerido = False
        Me.Txt_Empresa_19.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_19.CbUserValues = Nothing
        Me.Txt_Empresa_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_19.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_19.Location = New System.Drawing.Point(243, 174)
        Me.Txt_Empresa_19.Name = "Txt_Empresa_19"
        Me.Txt_Empresa_19.Size = New System.Drawing.Size(87, 20)
        Me.Txt_Empresa_19.TabIndex = 139
        Me.Txt_Empresa_19.Tag = "19"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(128, 159)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx15.TabIndex = 140
        Me.LabelEx15.Text = "Entidad"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(174, 159)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx16.TabIndex = 141
        Me.LabelEx16.Text = "Oficina"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(218, 159)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx17.TabIndex = 142
        Me.LabelEx17.Text = "DC"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(242, 159)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx18.TabIndex = 143
        Me.LabelEx18.Text = "Cuenta"
        '
        'Txt_Empresa_20
        '
        Me.Txt_Empresa_20.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_20.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_20.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_20.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_20.CbEsRequerido = False
        Me.Txt_Empresa_20.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_20.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_20.CbUserValues = Nothing
        Me.Txt_Empresa_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_20.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_20.Location = New System.Drawing.Point(333, 174)
        Me.Txt_Empresa_20.Name = "Txt_Empresa_20"
        Me.Txt_Empresa_20.Size = New System.Drawing.Size(22, 20)
        Me.Txt_Empresa_20.TabIndex = 144
        Me.Txt_Empresa_20.Tag = "20"
        '
        'Txt_Empresa_21
        '
        Me.Txt_Empresa_21.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_21.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_21.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_21.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_21.CbEsRequerido = False
        Me.Txt_Empresa_21.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_21.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_21.CbUserValues = Nothing
        Me.Txt_Empresa_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_21.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_21.Location = New System.Drawing.Point(333, 174)
        Me.Txt_Empresa_21.Name = "Txt_Empresa_21"
        Me.Txt_Empresa_21.Size = New System.Drawing.Size(351, 20)
        Me.Txt_Empresa_21.TabIndex = 145
        Me.Txt_Empresa_21.Tag = "21"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(335, 160)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx19.TabIndex = 146
        Me.LabelEx19.Text = "Ruta Contabilidad"
        '
        'BtnCambiarRuta
        '
        Me.BtnCambiarRuta.Location = New System.Drawing.Point(688, 174)
        Me.BtnCambiarRuta.Name = "BtnCambiarRuta"
        Me.BtnCambiarRuta.Size = New System.Drawing.Size(54, 20)
        Me.BtnCambiarRuta.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRuta.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRuta.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRuta.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRuta.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRuta.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRuta.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRuta.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRuta.StateTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRuta.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRuta.TabIndex = 10184
        Me.BtnCambiarRuta.Tag = "Personal"
        Me.BtnCambiarRuta.Values.Text = "Explorar"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(11, 196)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx20.TabIndex = 10186
        Me.LabelEx20.Text = "C. C. Ventas"
        '
        'Txt_Empresa_22
        '
        Me.Txt_Empresa_22.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_22.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_22.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_22.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_22.CbEsRequerido = False
        Me.Txt_Empresa_22.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_22.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_22.CbUserValues = Nothing
        Me.Txt_Empresa_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_22.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_22.Location = New System.Drawing.Point(11, 211)
        Me.Txt_Empresa_22.Name = "Txt_Empresa_22"
        Me.Txt_Empresa_22.Size = New System.Drawing.Size(120, 20)
        Me.Txt_Empresa_22.TabIndex = 10185
        Me.Txt_Empresa_22.Tag = "22"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(134, 196)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx21.TabIndex = 10188
        Me.LabelEx21.Text = "Nombre C. C. Ventas"
        '
        'Txt_Empresa_23
        '
        Me.Txt_Empresa_23.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_23.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_23.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_23.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_23.CbEsRequerido = False
        Me.Txt_Empresa_23.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_23.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_23.CbUserValues = Nothing
        Me.Txt_Empresa_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_23.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_23.Location = New System.Drawing.Point(134, 211)
        Me.Txt_Empresa_23.Name = "Txt_Empresa_23"
        Me.Txt_Empresa_23.Size = New System.Drawing.Size(120, 20)
        Me.Txt_Empresa_23.TabIndex = 10187
        Me.Txt_Empresa_23.Tag = "23"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(257, 196)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx22.TabIndex = 10190
        Me.LabelEx22.Text = "C. C. Compras"
        '
        'Txt_Empresa_24
        '
        Me.Txt_Empresa_24.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_24.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_24.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_24.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_24.CbEsRequerido = False
        Me.Txt_Empresa_24.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_24.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_24.CbUserValues = Nothing
        Me.Txt_Empresa_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_24.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_24.Location = New System.Drawing.Point(257, 211)
        Me.Txt_Empresa_24.Name = "Txt_Empresa_24"
        Me.Txt_Empresa_24.Size = New System.Drawing.Size(120, 20)
        Me.Txt_Empresa_24.TabIndex = 10189
        Me.Txt_Empresa_24.Tag = "24"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(380, 196)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(130, 13)
        Me.LabelEx23.TabIndex = 10192
        Me.LabelEx23.Text = "Nombre C. C. Compras"
        '
        'Txt_Empresa_25
        '
        Me.Txt_Empresa_25.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_25.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_25.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_25.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_25.CbEsRequerido = False
        Me.Txt_Empresa_25.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_25.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_25.CbUserValues = Nothing
        Me.Txt_Empresa_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_25.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_25.Location = New System.Drawing.Point(380, 211)
        Me.Txt_Empresa_25.Name = "Txt_Empresa_25"
        Me.Txt_Empresa_25.Size = New System.Drawing.Size(130, 20)
        Me.Txt_Empresa_25.TabIndex = 10191
        Me.Txt_Empresa_25.Tag = "25"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(513, 196)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx24.TabIndex = 10194
        Me.LabelEx24.Text = "Apdo. Correos"
        '
        'Txt_Empresa_26
        '
        Me.Txt_Empresa_26.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_26.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_26.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_26.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_26.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_26.CbEsRequerido = False
        Me.Txt_Empresa_26.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_26.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_26.CbUserValues = Nothing
        Me.Txt_Empresa_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_26.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_26.Location = New System.Drawing.Point(513, 211)
        Me.Txt_Empresa_26.Name = "Txt_Empresa_26"
        Me.Txt_Empresa_26.Size = New System.Drawing.Size(229, 20)
        Me.Txt_Empresa_26.TabIndex = 10193
        Me.Txt_Empresa_26.Tag = "26"
        '
        'Txt_Empresa_27
        '
        Me.Txt_Empresa_27.BackColor = System.Drawing.Color.White
        Me.Txt_Empresa_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Txt_Empresa_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Empresa_27.CbBuscarEntidad = Nothing
        Me.Txt_Empresa_27.CbBuscarPosicion = CLPTextBox.tbBuscarPosicion.NoAsignar
        Me.Txt_Empresa_27.CbDecimals = CType(2, Byte)
        Me.Txt_Empresa_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Txt_Empresa_27.CbEsRequerido = False
        Me.Txt_Empresa_27.CbFormat = CLPTextBox.tbFormats.None
        Me.Txt_Empresa_27.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.Txt_Empresa_27.CbUserValues = Nothing
        Me.Txt_Empresa_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Empresa_27.ForeColor = System.Drawing.Color.Black
        Me.Txt_Empresa_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.Txt_Empresa_27.Location = New System.Drawing.Point(721, 211)
        Me.Txt_Empresa_27.Name = "Txt_Empresa_27"
        Me.Txt_Empresa_27.Size = New System.Drawing.Size(21, 20)
        Me.Txt_Empresa_27.TabIndex = 10195
        Me.Txt_Empresa_27.Tag = "27"
        '
        'Btn_Aceptar
        '
        Me.Btn_Aceptar.Location = New System.Drawing.Point(755, 267)
        Me.Btn_Aceptar.Name = "Btn_Aceptar"
        Me.Btn_Aceptar.Size = New System.Drawing.Size(59, 20)
        Me.Btn_Aceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Aceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Aceptar.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Aceptar.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Aceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Aceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Aceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Aceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Aceptar.StateTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Aceptar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Aceptar.TabIndex = 10196
        Me.Btn_Aceptar.Tag = "Personal"
        Me.Btn_Aceptar.Values.Text = "Aceptar"
        '
        'Btn_Cancelar
        '
        Me.Btn_Cancelar.Location = New System.Drawing.Point(820, 267)
        Me.Btn_Cancelar.Name = "Btn_Cancelar"
        Me.Btn_Cancelar.Size = New System.Drawing.Size(59, 20)
        Me.Btn_Cancelar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Cancelar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancelar.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Cancelar.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancelar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Cancelar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancelar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Cancelar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancelar.StateTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_Cancelar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancelar.TabIndex = 10197
        Me.Btn_Cancelar.Tag = "Personal"
        Me.Btn_Cancelar.Values.Text = "Cancelar"
        '
        'PREEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.EspacioMesaTrabajo
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "PREEmpresa"
        Me.Text = "PREEmpresa"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_EmpresaAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnCambiarRuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Aceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Cancelar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_PartesDel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesMod As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_EmpresaAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Txt_Empresa_0 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_1 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_2 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_4 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_3 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_6 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_5 As CLPTextBox.TextBoxEx
    Friend WithEvents cmb_Empresa_7 As CLPComboBox.ComboBoxEx
    Friend WithEvents Txt_Empresa_14 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_13 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_12 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_11 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_10 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_9 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_8 As CLPTextBox.TextBoxEx
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Txt_Empresa_15 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_19 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_18 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_17 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_16 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_21 As CLPTextBox.TextBoxEx
    Friend WithEvents Txt_Empresa_20 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents FBBuscarProyect As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtnCambiarRuta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Txt_Empresa_27 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_26 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_25 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_24 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_23 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents Txt_Empresa_22 As CLPTextBox.TextBoxEx
    Friend WithEvents Btn_Cancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Aceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
