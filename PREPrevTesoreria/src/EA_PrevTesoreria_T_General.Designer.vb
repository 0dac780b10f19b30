<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_PrevTesoreria_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_PrevTesoreria_T_General))
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.txtMovCuadre = New CLPTextBox.TextBoxEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.txtTotal = New CLPTextBox.TextBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.txtOtrosGastos = New CLPTextBox.TextBoxEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.txtSegSocial = New CLPTextBox.TextBoxEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.txtNominas = New CLPTextBox.TextBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.txtPagosP = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.txtCobroP = New CLPTextBox.TextBoxEx
        Me.FeFinV = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.FeInicioV = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.cmbBancoPropio = New CLPComboBox.ComboBoxEx
        Me.BtnFiltrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GroupBox0 = New System.Windows.Forms.GroupBox
        Me.Btn_Filtro = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtCuadre_1 = New CLPTextBox.TextBoxEx
        Me.chkCuadre_6 = New CLPComboBox.ComboBoxEx
        Me.txtCuadre_5 = New CLPTextBox.TextBoxEx
        Me.Btn_Cancel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_Ok = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtidcmb = New CLPTextBox.TextBoxEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Btn_DEL = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_MOD = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_ADD = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtCuadre_7 = New CLPTextBox.TextBoxEx
        Me.Btn_BuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.txtCuadre_0 = New CLPTextBox.TextBoxEx
        Me.txtCuadre_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.txtCuadre_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.txtCuadre_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Btn_PartesDel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesMod = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_PartesAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFiltrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox0.SuspendLayout()
        CType(Me.Btn_Filtro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.Btn_Cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Ok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Btn_DEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_MOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_ADD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_BuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.Btn_PartesDel)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesMod)
        Me.TlbTabla.Controls.Add(Me.Btn_PartesAdd)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Opaque
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnEjecutarProceso, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnDesMarcarTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerSeleccionados, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnVerTodos, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.Btn_PartesAdd, 0)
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
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Size = New System.Drawing.Size(933, 123)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx18)
        Me.UiTabPage1.Controls.Add(Me.GroupBox0)
        Me.UiTabPage1.Controls.Add(Me.txtMovCuadre)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.txtTotal)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.BtnFiltrar)
        Me.UiTabPage1.Controls.Add(Me.txtOtrosGastos)
        Me.UiTabPage1.Controls.Add(Me.cmbBancoPropio)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx16)
        Me.UiTabPage1.Controls.Add(Me.txtSegSocial)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.FeInicioV)
        Me.UiTabPage1.Controls.Add(Me.txtNominas)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx7)
        Me.UiTabPage1.Controls.Add(Me.FeFinV)
        Me.UiTabPage1.Controls.Add(Me.txtPagosP)
        Me.UiTabPage1.Controls.Add(Me.txtCobroP)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 101)
        Me.UiTabPage1.Tag = "300"
        Me.UiTabPage1.Text = "Buscar"
        Me.UiTabPage1.Controls.SetChildIndex(Me.ShapeContainer1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx6, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtCobroP, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtPagosP, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.FeFinV, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx7, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtNominas, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.FeInicioV, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx9, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtSegSocial, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx16, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx8, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.cmbBancoPropio, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtOtrosGastos, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnFiltrar, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx10, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtTotal, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx11, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtMovCuadre, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx18, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(863, 17)
        Me.GroupBox1.Size = New System.Drawing.Size(57, 48)
        Me.GroupBox1.Visible = False
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(573, 31)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx18.TabIndex = 4324362
        Me.LabelEx18.Text = "Mov. Cuadre"
        '
        'txtMovCuadre
        '
        Me.txtMovCuadre.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtMovCuadre.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtMovCuadre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMovCuadre.CbBuscarEntidad = Nothing
        Me.txtMovCuadre.CbBuscarPosicion = 0
        Me.txtMovCuadre.CbDecimals = CType(2, Byte)
        Me.txtMovCuadre.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtMovCuadre.CbEsRequerido = False
        Me.txtMovCuadre.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtMovCuadre.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtMovCuadre.CbUserValues = Nothing
        Me.txtMovCuadre.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtMovCuadre.ForeColor = System.Drawing.Color.Red
        Me.txtMovCuadre.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtMovCuadre.Location = New System.Drawing.Point(657, 26)
        Me.txtMovCuadre.Name = "txtMovCuadre"
        Me.txtMovCuadre.ReadOnly = True
        Me.txtMovCuadre.Size = New System.Drawing.Size(122, 20)
        Me.txtMovCuadre.TabIndex = 4324361
        Me.txtMovCuadre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(573, 68)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx11.TabIndex = 4324360
        Me.LabelEx11.Text = "TOTAL"
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotal.CbBuscarEntidad = Nothing
        Me.txtTotal.CbBuscarPosicion = 0
        Me.txtTotal.CbDecimals = CType(2, Byte)
        Me.txtTotal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotal.CbEsRequerido = False
        Me.txtTotal.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtTotal.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotal.CbUserValues = Nothing
        Me.txtTotal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotal.Location = New System.Drawing.Point(641, 65)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(138, 20)
        Me.txtTotal.TabIndex = 4324359
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(573, 10)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx10.TabIndex = 4324358
        Me.LabelEx10.Text = "Otros Gastos"
        '
        'txtOtrosGastos
        '
        Me.txtOtrosGastos.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOtrosGastos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtrosGastos.CbBuscarEntidad = Nothing
        Me.txtOtrosGastos.CbBuscarPosicion = 0
        Me.txtOtrosGastos.CbDecimals = CType(2, Byte)
        Me.txtOtrosGastos.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOtrosGastos.CbEsRequerido = False
        Me.txtOtrosGastos.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtOtrosGastos.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtOtrosGastos.CbUserValues = Nothing
        Me.txtOtrosGastos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtrosGastos.ForeColor = System.Drawing.Color.Red
        Me.txtOtrosGastos.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOtrosGastos.Location = New System.Drawing.Point(657, 5)
        Me.txtOtrosGastos.Name = "txtOtrosGastos"
        Me.txtOtrosGastos.ReadOnly = True
        Me.txtOtrosGastos.Size = New System.Drawing.Size(122, 20)
        Me.txtOtrosGastos.TabIndex = 4324357
        Me.txtOtrosGastos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(331, 75)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx8.TabIndex = 4324356
        Me.LabelEx8.Text = "Seguridad Social"
        '
        'txtSegSocial
        '
        Me.txtSegSocial.BackColor = System.Drawing.Color.White
        Me.txtSegSocial.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtSegSocial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSegSocial.CbBuscarEntidad = Nothing
        Me.txtSegSocial.CbBuscarPosicion = 0
        Me.txtSegSocial.CbDecimals = CType(2, Byte)
        Me.txtSegSocial.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtSegSocial.CbEsRequerido = False
        Me.txtSegSocial.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtSegSocial.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtSegSocial.CbUserValues = Nothing
        Me.txtSegSocial.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtSegSocial.ForeColor = System.Drawing.Color.Black
        Me.txtSegSocial.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtSegSocial.Location = New System.Drawing.Point(439, 68)
        Me.txtSegSocial.Name = "txtSegSocial"
        Me.txtSegSocial.Size = New System.Drawing.Size(122, 20)
        Me.txtSegSocial.TabIndex = 4
        Me.txtSegSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(331, 54)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx9.TabIndex = 4324354
        Me.LabelEx9.Text = "Nominas"
        '
        'txtNominas
        '
        Me.txtNominas.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNominas.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNominas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNominas.CbBuscarEntidad = Nothing
        Me.txtNominas.CbBuscarPosicion = 0
        Me.txtNominas.CbDecimals = CType(2, Byte)
        Me.txtNominas.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNominas.CbEsRequerido = False
        Me.txtNominas.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtNominas.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtNominas.CbUserValues = Nothing
        Me.txtNominas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNominas.ForeColor = System.Drawing.Color.Red
        Me.txtNominas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNominas.Location = New System.Drawing.Point(439, 47)
        Me.txtNominas.Name = "txtNominas"
        Me.txtNominas.ReadOnly = True
        Me.txtNominas.Size = New System.Drawing.Size(122, 20)
        Me.txtNominas.TabIndex = 4324353
        Me.txtNominas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(331, 33)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx7.TabIndex = 4324352
        Me.LabelEx7.Text = "Pagos Previstos"
        '
        'txtPagosP
        '
        Me.txtPagosP.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPagosP.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPagosP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPagosP.CbBuscarEntidad = Nothing
        Me.txtPagosP.CbBuscarPosicion = 0
        Me.txtPagosP.CbDecimals = CType(2, Byte)
        Me.txtPagosP.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPagosP.CbEsRequerido = False
        Me.txtPagosP.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtPagosP.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPagosP.CbUserValues = Nothing
        Me.txtPagosP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPagosP.ForeColor = System.Drawing.Color.Red
        Me.txtPagosP.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPagosP.Location = New System.Drawing.Point(439, 26)
        Me.txtPagosP.Name = "txtPagosP"
        Me.txtPagosP.ReadOnly = True
        Me.txtPagosP.Size = New System.Drawing.Size(122, 20)
        Me.txtPagosP.TabIndex = 4324351
        Me.txtPagosP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(331, 12)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx6.TabIndex = 4324350
        Me.LabelEx6.Text = "Cobros Previstos"
        '
        'txtCobroP
        '
        Me.txtCobroP.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCobroP.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCobroP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCobroP.CbBuscarEntidad = Nothing
        Me.txtCobroP.CbBuscarPosicion = 0
        Me.txtCobroP.CbDecimals = CType(2, Byte)
        Me.txtCobroP.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCobroP.CbEsRequerido = False
        Me.txtCobroP.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtCobroP.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCobroP.CbUserValues = Nothing
        Me.txtCobroP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCobroP.ForeColor = System.Drawing.Color.Red
        Me.txtCobroP.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCobroP.Location = New System.Drawing.Point(439, 5)
        Me.txtCobroP.Name = "txtCobroP"
        Me.txtCobroP.ReadOnly = True
        Me.txtCobroP.Size = New System.Drawing.Size(122, 20)
        Me.txtCobroP.TabIndex = 4324349
        Me.txtCobroP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FeFinV
        '
        Me.FeFinV.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FeFinV.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FeFinV.ForeColorDisabled = System.Drawing.Color.Red
        Me.FeFinV.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FeFinV.Location = New System.Drawing.Point(140, 68)
        Me.FeFinV.Name = "FeFinV"
        Me.FeFinV.Size = New System.Drawing.Size(97, 20)
        Me.FeFinV.TabIndex = 2
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(7, 72)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx5.TabIndex = 4324348
        Me.LabelEx5.Text = "Fecha Fin"
        '
        'FeInicioV
        '
        Me.FeInicioV.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FeInicioV.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FeInicioV.ForeColorDisabled = System.Drawing.Color.Red
        Me.FeInicioV.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FeInicioV.Location = New System.Drawing.Point(140, 42)
        Me.FeInicioV.Name = "FeInicioV"
        Me.FeInicioV.Size = New System.Drawing.Size(97, 20)
        Me.FeInicioV.TabIndex = 1
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(7, 46)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx4.TabIndex = 4324346
        Me.LabelEx4.Text = "Fecha Inicio"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(7, 17)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx16.TabIndex = 4324344
        Me.LabelEx16.Text = "Banco Propio"
        '
        'cmbBancoPropio
        '
        Me.cmbBancoPropio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBancoPropio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBancoPropio.BackColor = System.Drawing.Color.White
        Me.cmbBancoPropio.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbBancoPropio.CbBuscarEntidad = Nothing
        Me.cmbBancoPropio.CbBuscarPosicion = 0
        Me.cmbBancoPropio.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbBancoPropio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBancoPropio.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbBancoPropio.ForeColor = System.Drawing.Color.Black
        Me.cmbBancoPropio.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbBancoPropio.FormattingEnabled = True
        Me.cmbBancoPropio.Location = New System.Drawing.Point(93, 14)
        Me.cmbBancoPropio.Name = "cmbBancoPropio"
        Me.cmbBancoPropio.Size = New System.Drawing.Size(225, 21)
        Me.cmbBancoPropio.TabIndex = 0
        Me.cmbBancoPropio.Text = "NO DEFINIDO"
        '
        'BtnFiltrar
        '
        Me.BtnFiltrar.Location = New System.Drawing.Point(242, 68)
        Me.BtnFiltrar.Name = "BtnFiltrar"
        Me.BtnFiltrar.Size = New System.Drawing.Size(76, 21)
        Me.BtnFiltrar.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnFiltrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrar.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnFiltrar.TabIndex = 3
        Me.BtnFiltrar.Tag = "CfgContador"
        Me.BtnFiltrar.Values.Text = "Buscar"
        '
        'GroupBox0
        '
        Me.GroupBox0.Controls.Add(Me.Btn_Filtro)
        Me.GroupBox0.Location = New System.Drawing.Point(773, 122)
        Me.GroupBox0.Name = "GroupBox0"
        Me.GroupBox0.Size = New System.Drawing.Size(105, 52)
        Me.GroupBox0.TabIndex = 4324323
        Me.GroupBox0.TabStop = False
        Me.GroupBox0.Text = "Acción"
        Me.GroupBox0.Visible = False
        '
        'Btn_Filtro
        '
        Me.Btn_Filtro.Location = New System.Drawing.Point(14, 19)
        Me.Btn_Filtro.Name = "Btn_Filtro"
        Me.Btn_Filtro.Size = New System.Drawing.Size(77, 21)
        Me.Btn_Filtro.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Filtro.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Filtro.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Filtro.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Filtro.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Filtro.TabIndex = 4324331
        Me.Btn_Filtro.Values.Text = "Filtro"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_1)
        Me.UiTabPage2.Controls.Add(Me.chkCuadre_6)
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_5)
        Me.UiTabPage2.Controls.Add(Me.Btn_Cancel)
        Me.UiTabPage2.Controls.Add(Me.Btn_Ok)
        Me.UiTabPage2.Controls.Add(Me.txtidcmb)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.GroupBox2)
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_7)
        Me.UiTabPage2.Controls.Add(Me.Btn_BuscarPersonal)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx14)
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_0)
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx13)
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_4)
        Me.UiTabPage2.Controls.Add(Me.LabelEx12)
        Me.UiTabPage2.Controls.Add(Me.txtCuadre_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx2)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(931, 101)
        Me.UiTabPage2.TabIndex = 1
        Me.UiTabPage2.Tag = "300"
        Me.UiTabPage2.Text = "Movimiento de Cuadre"
        '
        'txtCuadre_1
        '
        Me.txtCuadre_1.BackColor = System.Drawing.Color.White
        Me.txtCuadre_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuadre_1.CbBuscarEntidad = Nothing
        Me.txtCuadre_1.CbBuscarPosicion = 0
        Me.txtCuadre_1.CbDecimals = CType(2, Byte)
        Me.txtCuadre_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCuadre_1.CbEsRequerido = False
        Me.txtCuadre_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtCuadre_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtCuadre_1.CbUserValues = Nothing
        Me.txtCuadre_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_1.ForeColor = System.Drawing.Color.Black
        Me.txtCuadre_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_1.Location = New System.Drawing.Point(8, 18)
        Me.txtCuadre_1.Name = "txtCuadre_1"
        Me.txtCuadre_1.Size = New System.Drawing.Size(335, 20)
        Me.txtCuadre_1.TabIndex = 0
        '
        'chkCuadre_6
        '
        Me.chkCuadre_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.chkCuadre_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.chkCuadre_6.BackColor = System.Drawing.Color.White
        Me.chkCuadre_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.chkCuadre_6.CbBuscarEntidad = "CfgBanco"
        Me.chkCuadre_6.CbBuscarPosicion = 0
        Me.chkCuadre_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.chkCuadre_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCuadre_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkCuadre_6.ForeColor = System.Drawing.Color.Black
        Me.chkCuadre_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.chkCuadre_6.FormattingEnabled = True
        Me.chkCuadre_6.Location = New System.Drawing.Point(349, 51)
        Me.chkCuadre_6.Name = "chkCuadre_6"
        Me.chkCuadre_6.Size = New System.Drawing.Size(216, 21)
        Me.chkCuadre_6.TabIndex = 4
        Me.chkCuadre_6.Text = "NO DEFINIDO"
        '
        'txtCuadre_5
        '
        Me.txtCuadre_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuadre_5.CbBuscarEntidad = Nothing
        Me.txtCuadre_5.CbBuscarPosicion = 0
        Me.txtCuadre_5.CbDecimals = CType(2, Byte)
        Me.txtCuadre_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCuadre_5.CbEsRequerido = False
        Me.txtCuadre_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtCuadre_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCuadre_5.CbUserValues = Nothing
        Me.txtCuadre_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_5.ForeColor = System.Drawing.Color.Red
        Me.txtCuadre_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_5.Location = New System.Drawing.Point(37, 51)
        Me.txtCuadre_5.Name = "txtCuadre_5"
        Me.txtCuadre_5.ReadOnly = True
        Me.txtCuadre_5.Size = New System.Drawing.Size(306, 20)
        Me.txtCuadre_5.TabIndex = 4324327
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(828, 74)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(61, 21)
        Me.Btn_Cancel.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancel.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Cancel.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancel.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancel.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Cancel.TabIndex = 4324322
        Me.Btn_Cancel.Tag = "CfgContador"
        Me.Btn_Cancel.Values.Text = "Cancelar"
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Location = New System.Drawing.Point(763, 74)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(61, 21)
        Me.Btn_Ok.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Ok.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Ok.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Ok.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Ok.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Ok.TabIndex = 4324321
        Me.Btn_Ok.Tag = "CfgContador"
        Me.Btn_Ok.Values.Text = "Aceptar"
        '
        'txtidcmb
        '
        Me.txtidcmb.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidcmb.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidcmb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidcmb.CbBuscarEntidad = Nothing
        Me.txtidcmb.CbBuscarPosicion = 0
        Me.txtidcmb.CbDecimals = CType(2, Byte)
        Me.txtidcmb.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidcmb.CbEsRequerido = False
        Me.txtidcmb.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtidcmb.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtidcmb.CbUserValues = Nothing
        Me.txtidcmb.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidcmb.ForeColor = System.Drawing.Color.Red
        Me.txtidcmb.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidcmb.Location = New System.Drawing.Point(511, 52)
        Me.txtidcmb.Name = "txtidcmb"
        Me.txtidcmb.ReadOnly = True
        Me.txtidcmb.Size = New System.Drawing.Size(32, 20)
        Me.txtidcmb.TabIndex = 4324354
        Me.txtidcmb.Visible = False
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(572, 4)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx17.TabIndex = 4324353
        Me.LabelEx17.Text = "Observaciones"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btn_DEL)
        Me.GroupBox2.Controls.Add(Me.Btn_MOD)
        Me.GroupBox2.Controls.Add(Me.Btn_ADD)
        Me.GroupBox2.Location = New System.Drawing.Point(881, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(39, 85)
        Me.GroupBox2.TabIndex = 4324334
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cuadre"
        Me.GroupBox2.Visible = False
        '
        'Btn_DEL
        '
        Me.Btn_DEL.Location = New System.Drawing.Point(14, 56)
        Me.Btn_DEL.Name = "Btn_DEL"
        Me.Btn_DEL.Size = New System.Drawing.Size(77, 21)
        Me.Btn_DEL.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_DEL.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_DEL.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_DEL.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_DEL.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_DEL.TabIndex = 4324330
        Me.Btn_DEL.Values.Text = "Eliminar"
        '
        'Btn_MOD
        '
        Me.Btn_MOD.Location = New System.Drawing.Point(14, 36)
        Me.Btn_MOD.Name = "Btn_MOD"
        Me.Btn_MOD.Size = New System.Drawing.Size(77, 21)
        Me.Btn_MOD.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_MOD.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_MOD.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_MOD.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_MOD.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_MOD.TabIndex = 4324329
        Me.Btn_MOD.Values.Text = "Modificar"
        '
        'Btn_ADD
        '
        Me.Btn_ADD.Location = New System.Drawing.Point(14, 16)
        Me.Btn_ADD.Name = "Btn_ADD"
        Me.Btn_ADD.Size = New System.Drawing.Size(77, 21)
        Me.Btn_ADD.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_ADD.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_ADD.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_ADD.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_ADD.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_ADD.TabIndex = 4324328
        Me.Btn_ADD.Values.Text = "Nuevo"
        '
        'txtCuadre_7
        '
        Me.txtCuadre_7.BackColor = System.Drawing.Color.White
        Me.txtCuadre_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuadre_7.CbBuscarEntidad = Nothing
        Me.txtCuadre_7.CbBuscarPosicion = 0
        Me.txtCuadre_7.CbDecimals = CType(2, Byte)
        Me.txtCuadre_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCuadre_7.CbEsRequerido = False
        Me.txtCuadre_7.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtCuadre_7.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtCuadre_7.CbUserValues = Nothing
        Me.txtCuadre_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_7.ForeColor = System.Drawing.Color.Black
        Me.txtCuadre_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_7.Location = New System.Drawing.Point(571, 18)
        Me.txtCuadre_7.Multiline = True
        Me.txtCuadre_7.Name = "txtCuadre_7"
        Me.txtCuadre_7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCuadre_7.Size = New System.Drawing.Size(318, 54)
        Me.txtCuadre_7.TabIndex = 5
        '
        'Btn_BuscarPersonal
        '
        Me.Btn_BuscarPersonal.Location = New System.Drawing.Point(8, 51)
        Me.Btn_BuscarPersonal.Name = "Btn_BuscarPersonal"
        Me.Btn_BuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.Btn_BuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_BuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("Btn_BuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_BuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_BuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_BuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_BuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_BuscarPersonal.TabIndex = 3
        Me.Btn_BuscarPersonal.Tag = "personal"
        Me.Btn_BuscarPersonal.Values.Text = ""
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(349, 38)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx15.TabIndex = 4324351
        Me.LabelEx15.Text = "Banco Propio"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(451, 22)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx14.TabIndex = 4324349
        Me.LabelEx14.Text = "€"
        '
        'txtCuadre_0
        '
        Me.txtCuadre_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuadre_0.CbBuscarEntidad = Nothing
        Me.txtCuadre_0.CbBuscarPosicion = 0
        Me.txtCuadre_0.CbDecimals = CType(2, Byte)
        Me.txtCuadre_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCuadre_0.CbEsRequerido = False
        Me.txtCuadre_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtCuadre_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtCuadre_0.CbUserValues = Nothing
        Me.txtCuadre_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_0.ForeColor = System.Drawing.Color.Red
        Me.txtCuadre_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_0.Location = New System.Drawing.Point(8, 18)
        Me.txtCuadre_0.Name = "txtCuadre_0"
        Me.txtCuadre_0.ReadOnly = True
        Me.txtCuadre_0.Size = New System.Drawing.Size(32, 20)
        Me.txtCuadre_0.TabIndex = 4324323
        '
        'txtCuadre_3
        '
        Me.txtCuadre_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtCuadre_3.Location = New System.Drawing.Point(468, 18)
        Me.txtCuadre_3.Name = "txtCuadre_3"
        Me.txtCuadre_3.Size = New System.Drawing.Size(97, 20)
        Me.txtCuadre_3.TabIndex = 2
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(463, 4)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx13.TabIndex = 4324348
        Me.LabelEx13.Text = "Fecha Movimiento"
        '
        'txtCuadre_4
        '
        Me.txtCuadre_4.BackColor = System.Drawing.Color.White
        Me.txtCuadre_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuadre_4.CbBuscarEntidad = Nothing
        Me.txtCuadre_4.CbBuscarPosicion = 0
        Me.txtCuadre_4.CbDecimals = CType(2, Byte)
        Me.txtCuadre_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCuadre_4.CbEsRequerido = False
        Me.txtCuadre_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtCuadre_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtCuadre_4.CbUserValues = Nothing
        Me.txtCuadre_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_4.ForeColor = System.Drawing.Color.Black
        Me.txtCuadre_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_4.Location = New System.Drawing.Point(46, 51)
        Me.txtCuadre_4.Name = "txtCuadre_4"
        Me.txtCuadre_4.Size = New System.Drawing.Size(29, 20)
        Me.txtCuadre_4.TabIndex = 4324325
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(346, 4)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx12.TabIndex = 4324332
        Me.LabelEx12.Text = "Importe"
        '
        'txtCuadre_2
        '
        Me.txtCuadre_2.BackColor = System.Drawing.Color.White
        Me.txtCuadre_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtCuadre_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCuadre_2.CbBuscarEntidad = Nothing
        Me.txtCuadre_2.CbBuscarPosicion = 0
        Me.txtCuadre_2.CbDecimals = CType(2, Byte)
        Me.txtCuadre_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtCuadre_2.CbEsRequerido = False
        Me.txtCuadre_2.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtCuadre_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtCuadre_2.CbUserValues = Nothing
        Me.txtCuadre_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtCuadre_2.ForeColor = System.Drawing.Color.Black
        Me.txtCuadre_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtCuadre_2.Location = New System.Drawing.Point(349, 18)
        Me.txtCuadre_2.Name = "txtCuadre_2"
        Me.txtCuadre_2.Size = New System.Drawing.Size(102, 20)
        Me.txtCuadre_2.TabIndex = 1
        Me.txtCuadre_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(35, 38)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx3.TabIndex = 4324328
        Me.LabelEx3.Text = "Personal"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(7, 4)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx2.TabIndex = 4324329
        Me.LabelEx2.Text = "Descripción"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(931, 101)
        Me.ShapeContainer1.TabIndex = 4324363
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 325
        Me.LineShape1.X2 = 325
        Me.LineShape1.Y1 = 9
        Me.LineShape1.Y2 = 94
        '
        'Btn_PartesDel
        '
        Me.Btn_PartesDel.Location = New System.Drawing.Point(413, 0)
        Me.Btn_PartesDel.Name = "Btn_PartesDel"
        Me.Btn_PartesDel.Size = New System.Drawing.Size(86, 24)
        Me.Btn_PartesDel.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesDel.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesDel.StateCommon.Back.Image = My.Resources.Resources.document_delete2
        Me.Btn_PartesDel.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_PartesDel.StateCommon.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.Btn_PartesDel.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesDel.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesDel.StatePressed.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.StatePressed.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesDel.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesDel.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesDel.TabIndex = 41
        Me.Btn_PartesDel.Values.Text = "Eliminar"
        '
        'Btn_PartesMod
        '
        Me.Btn_PartesMod.Location = New System.Drawing.Point(316, 0)
        Me.Btn_PartesMod.Name = "Btn_PartesMod"
        Me.Btn_PartesMod.Size = New System.Drawing.Size(86, 24)
        Me.Btn_PartesMod.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesMod.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesMod.StateCommon.Back.Image = My.Resources.Resources.document_edit2
        Me.Btn_PartesMod.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_PartesMod.StateCommon.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.Btn_PartesMod.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesMod.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesMod.StatePressed.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.StatePressed.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesMod.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesMod.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesMod.TabIndex = 40
        Me.Btn_PartesMod.Values.Text = "Modificar"
        '
        'Btn_PartesAdd
        '
        Me.Btn_PartesAdd.Location = New System.Drawing.Point(218, 0)
        Me.Btn_PartesAdd.Name = "Btn_PartesAdd"
        Me.Btn_PartesAdd.Size = New System.Drawing.Size(86, 24)
        Me.Btn_PartesAdd.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_PartesAdd.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_PartesAdd.StateCommon.Back.Image = My.Resources.Resources.document_new2
        Me.Btn_PartesAdd.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_PartesAdd.StateCommon.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.Btn_PartesAdd.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_PartesAdd.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_PartesAdd.StatePressed.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.StatePressed.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Btn_PartesAdd.StateTracking.Back.Color1 = System.Drawing.Color.Azure
        Me.Btn_PartesAdd.StateTracking.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.Btn_PartesAdd.TabIndex = 39
        Me.Btn_PartesAdd.Values.Text = "Nuevo"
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
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'EA_PrevTesoreria_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Margen
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.KeyPreview = True
        Me.Name = "EA_PrevTesoreria_T_General"
        Me.Text = "EA_PrevTesoreria_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFiltrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox0.ResumeLayout(False)
        CType(Me.Btn_Filtro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.Btn_Cancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Ok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Btn_DEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_MOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_ADD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_BuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesMod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_PartesAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnFiltrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox0 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Filtro As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents cmbBancoPropio As CLPComboBox.ComboBoxEx
    Friend WithEvents FeFinV As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents FeInicioV As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtOtrosGastos As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtSegSocial As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtNominas As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtPagosP As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents txtCobroP As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents txtMovCuadre As CLPTextBox.TextBoxEx
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents chkCuadre_6 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtCuadre_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtidcmb As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_DEL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_MOD As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_ADD As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtCuadre_7 As CLPTextBox.TextBoxEx
    Friend WithEvents Btn_BuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents Btn_Ok As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Cancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents txtCuadre_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtCuadre_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtCuadre_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents txtCuadre_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents txtCuadre_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Btn_PartesDel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesMod As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_PartesAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
