<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_DesgloseAlbaran_T_General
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
        Me.Asi_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.Asi_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.Asi_2 = New CLPTextBox.TextBoxEx()
        Me.pry_0 = New CLPTextBox.TextBoxEx()
        Me.pry_1 = New CLPTextBox.TextBoxEx()
        Me.Btn_BuscarPry = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rlaclpry_0 = New CLPTextBox.TextBoxEx()
        Me.TBDGPresupuesto = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.Btn_Add = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_clean = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtidlinea = New CLPTextBox.TextBoxEx()
        Me.Btn_BorrarAsig = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_BuscarPry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBDGPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Add, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_clean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_BorrarAsig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = CType(1, Janus.Windows.UI.AlphaMode)
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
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
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Visible = False
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.Btn_BorrarAsig)
        Me.UiTabPage1.Controls.Add(Me.Asi_0)
        Me.UiTabPage1.Controls.Add(Me.txtidlinea)
        Me.UiTabPage1.Controls.Add(Me.Btn_clean)
        Me.UiTabPage1.Controls.Add(Me.Btn_Add)
        Me.UiTabPage1.Controls.Add(Me.Btn_BuscarPry)
        Me.UiTabPage1.Controls.Add(Me.rlaclpry_0)
        Me.UiTabPage1.Controls.Add(Me.pry_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.TBDGPresupuesto)
        Me.UiTabPage1.Controls.Add(Me.pry_0)
        Me.UiTabPage1.Controls.Add(Me.Asi_2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.Asi_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Asignación"
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Asi_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Asi_2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.pry_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TBDGPresupuesto, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx3, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.pry_1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.rlaclpry_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_BuscarPry, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_Add, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_clean, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.txtidlinea, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Asi_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.Btn_BorrarAsig, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx4, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(665, 18)
        Me.GroupBox1.Visible = False
        '
        'Asi_0
        '
        Me.Asi_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Asi_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Asi_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Asi_0.CbBuscarEntidad = Nothing
        Me.Asi_0.CbBuscarPosicion = 0
        Me.Asi_0.CbDecimals = CType(2, Byte)
        Me.Asi_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Asi_0.CbEsRequerido = False
        Me.Asi_0.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.Asi_0.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.Asi_0.CbUserValues = Nothing
        Me.Asi_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Asi_0.ForeColor = System.Drawing.Color.Red
        Me.Asi_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.Asi_0.Location = New System.Drawing.Point(36, 26)
        Me.Asi_0.Name = "Asi_0"
        Me.Asi_0.ReadOnly = True
        Me.Asi_0.Size = New System.Drawing.Size(57, 20)
        Me.Asi_0.TabIndex = 21218
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx1.TabIndex = 21219
        Me.LabelEx1.Text = "Cantidad a Asignar"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(128, 10)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx2.TabIndex = 21221
        Me.LabelEx2.Text = "Cantidad Asignada"
        '
        'Asi_1
        '
        Me.Asi_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Asi_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Asi_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Asi_1.CbBuscarEntidad = Nothing
        Me.Asi_1.CbBuscarPosicion = 0
        Me.Asi_1.CbDecimals = CType(2, Byte)
        Me.Asi_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Asi_1.CbEsRequerido = False
        Me.Asi_1.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.Asi_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.Asi_1.CbUserValues = Nothing
        Me.Asi_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Asi_1.ForeColor = System.Drawing.Color.Red
        Me.Asi_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Asi_1.Location = New System.Drawing.Point(154, 26)
        Me.Asi_1.Name = "Asi_1"
        Me.Asi_1.ReadOnly = True
        Me.Asi_1.Size = New System.Drawing.Size(57, 20)
        Me.Asi_1.TabIndex = 21220
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(246, 10)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx3.TabIndex = 21223
        Me.LabelEx3.Text = "Cantidad por Asignada"
        '
        'Asi_2
        '
        Me.Asi_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Asi_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Asi_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Asi_2.CbBuscarEntidad = Nothing
        Me.Asi_2.CbBuscarPosicion = 0
        Me.Asi_2.CbDecimals = CType(2, Byte)
        Me.Asi_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Asi_2.CbEsRequerido = False
        Me.Asi_2.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.Asi_2.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.Asi_2.CbUserValues = Nothing
        Me.Asi_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Asi_2.ForeColor = System.Drawing.Color.Red
        Me.Asi_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Asi_2.Location = New System.Drawing.Point(280, 26)
        Me.Asi_2.Name = "Asi_2"
        Me.Asi_2.ReadOnly = True
        Me.Asi_2.Size = New System.Drawing.Size(57, 20)
        Me.Asi_2.TabIndex = 21222
        '
        'pry_0
        '
        Me.pry_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pry_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pry_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pry_0.CbBuscarEntidad = Nothing
        Me.pry_0.CbBuscarPosicion = 0
        Me.pry_0.CbDecimals = CType(2, Byte)
        Me.pry_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.pry_0.CbEsRequerido = False
        Me.pry_0.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.pry_0.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.pry_0.CbUserValues = Nothing
        Me.pry_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.pry_0.ForeColor = System.Drawing.Color.Red
        Me.pry_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.pry_0.Location = New System.Drawing.Point(79, 242)
        Me.pry_0.Name = "pry_0"
        Me.pry_0.ReadOnly = True
        Me.pry_0.Size = New System.Drawing.Size(25, 20)
        Me.pry_0.TabIndex = 21224
        '
        'pry_1
        '
        Me.pry_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pry_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pry_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pry_1.CbBuscarEntidad = Nothing
        Me.pry_1.CbBuscarPosicion = 0
        Me.pry_1.CbDecimals = CType(2, Byte)
        Me.pry_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.pry_1.CbEsRequerido = False
        Me.pry_1.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.pry_1.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.pry_1.CbUserValues = Nothing
        Me.pry_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.pry_1.ForeColor = System.Drawing.Color.Red
        Me.pry_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.pry_1.Location = New System.Drawing.Point(79, 242)
        Me.pry_1.Name = "pry_1"
        Me.pry_1.ReadOnly = True
        Me.pry_1.Size = New System.Drawing.Size(187, 20)
        Me.pry_1.TabIndex = 21225
        '
        'Btn_BuscarPry
        '
        Me.Btn_BuscarPry.Location = New System.Drawing.Point(45, 240)
        Me.Btn_BuscarPry.Name = "Btn_BuscarPry"
        Me.Btn_BuscarPry.Size = New System.Drawing.Size(25, 22)
        Me.Btn_BuscarPry.TabIndex = 21226
        Me.Btn_BuscarPry.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Btn_BuscarPry.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Btn_BuscarPry.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Btn_BuscarPry.Values.ImageStates.ImageDisabled = My.Resources.Resources.view15
        Me.Btn_BuscarPry.Values.ImageStates.ImageNormal = My.Resources.Resources.view15
        Me.Btn_BuscarPry.Values.ImageStates.ImagePressed = My.Resources.Resources.view15
        Me.Btn_BuscarPry.Values.ImageStates.ImageTracking = My.Resources.Resources.view15
        Me.Btn_BuscarPry.Values.Text = ""
        '
        'rlaclpry_0
        '
        Me.rlaclpry_0.BackColor = System.Drawing.Color.White
        Me.rlaclpry_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rlaclpry_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rlaclpry_0.CbBuscarEntidad = Nothing
        Me.rlaclpry_0.CbBuscarPosicion = 0
        Me.rlaclpry_0.CbDecimals = CType(2, Byte)
        Me.rlaclpry_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.rlaclpry_0.CbEsRequerido = False
        Me.rlaclpry_0.CbFormat = CLPTextBox.tbFormats.EnteroPositivo
        Me.rlaclpry_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.rlaclpry_0.CbUserValues = Nothing
        Me.rlaclpry_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.rlaclpry_0.ForeColor = System.Drawing.Color.Black
        Me.rlaclpry_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.rlaclpry_0.Location = New System.Drawing.Point(272, 242)
        Me.rlaclpry_0.Name = "rlaclpry_0"
        Me.rlaclpry_0.Size = New System.Drawing.Size(50, 20)
        Me.rlaclpry_0.TabIndex = 21227
        Me.rlaclpry_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TBDGPresupuesto
        '
        Me.TBDGPresupuesto.EmbeddedNavigator.ButtonStyle = CType(5, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.TBDGPresupuesto.EmbeddedNavigator.Name = ""
        Me.TBDGPresupuesto.Location = New System.Drawing.Point(12, 52)
        Me.TBDGPresupuesto.LookAndFeel.SkinName = "Coffee"
        Me.TBDGPresupuesto.MainView = Me.GridView1
        Me.TBDGPresupuesto.Name = "TBDGPresupuesto"
        Me.TBDGPresupuesto.Size = New System.Drawing.Size(638, 171)
        Me.TBDGPresupuesto.TabIndex = 21228
        Me.TBDGPresupuesto.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.LayoutView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridView1.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GridView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GridView1.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.BorderStyle = CType(6, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView1.GridControl = Me.TBDGPresupuesto
        Me.GridView1.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllGroups = False
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowChildrenInGroupPanel = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "MixedXP"
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.ViewCaption = "Personal"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.TBDGPresupuesto
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        '
        'Btn_Add
        '
        Me.Btn_Add.Location = New System.Drawing.Point(339, 242)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(62, 22)
        Me.Btn_Add.TabIndex = 21229
        Me.Btn_Add.Values.Text = "Asignar"
        '
        'Btn_clean
        '
        Me.Btn_clean.Location = New System.Drawing.Point(407, 242)
        Me.Btn_clean.Name = "Btn_clean"
        Me.Btn_clean.Size = New System.Drawing.Size(62, 22)
        Me.Btn_clean.TabIndex = 21230
        Me.Btn_clean.Values.Text = "Limpiar"
        '
        'txtidlinea
        '
        Me.txtidlinea.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidlinea.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtidlinea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidlinea.CbBuscarEntidad = Nothing
        Me.txtidlinea.CbBuscarPosicion = 0
        Me.txtidlinea.CbDecimals = CType(2, Byte)
        Me.txtidlinea.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtidlinea.CbEsRequerido = False
        Me.txtidlinea.CbFormat = CLPTextBox.tbFormats.Numeric
        Me.txtidlinea.CbTipoTexto = CLPTextBox.TipTexto.General
        Me.txtidlinea.CbUserValues = Nothing
        Me.txtidlinea.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtidlinea.ForeColor = System.Drawing.Color.Red
        Me.txtidlinea.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtidlinea.Location = New System.Drawing.Point(12, 26)
        Me.txtidlinea.Name = "txtidlinea"
        Me.txtidlinea.ReadOnly = True
        Me.txtidlinea.Size = New System.Drawing.Size(25, 20)
        Me.txtidlinea.TabIndex = 21231
        Me.txtidlinea.Visible = False
        '
        'Btn_BorrarAsig
        '
        Me.Btn_BorrarAsig.Location = New System.Drawing.Point(475, 242)
        Me.Btn_BorrarAsig.Name = "Btn_BorrarAsig"
        Me.Btn_BorrarAsig.Size = New System.Drawing.Size(71, 22)
        Me.Btn_BorrarAsig.TabIndex = 21232
        Me.Btn_BorrarAsig.Values.Text = "Desasignar"
        Me.Btn_BorrarAsig.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(76, 226)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx4.TabIndex = 21233
        Me.LabelEx4.Text = "Proyecto"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(269, 226)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx5.TabIndex = 21234
        Me.LabelEx5.Text = "Cantidad"
        '
        'EA_DesgloseAlbaran_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.AjustarSplitTabPage_si
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_DesgloseAlbaran_T_General"
        Me.Text = "EA_DesgloseAlbaran_T_General.vb"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_BuscarPry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBDGPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Add, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_clean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_BorrarAsig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnDesconectarDestino As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmbDestinos As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents Asi_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents Asi_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents Asi_2 As CLPTextBox.TextBoxEx
    Friend WithEvents Btn_BuscarPry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rlaclpry_0 As CLPTextBox.TextBoxEx
    Friend WithEvents pry_1 As CLPTextBox.TextBoxEx
    Friend WithEvents pry_0 As CLPTextBox.TextBoxEx
    Public WithEvents TBDGPresupuesto As DevExpress.XtraGrid.GridControl
    Public WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Btn_clean As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_Add As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtidlinea As CLPTextBox.TextBoxEx
    Public WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents Btn_BorrarAsig As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx

End Class
