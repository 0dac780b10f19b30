Partial Class FRMAccesos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMAccesos))
        Me.krNavAccesos = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.krControlAccesos = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.rbUsuario = New System.Windows.Forms.RadioButton
        Me.rbTodoElGrupo = New System.Windows.Forms.RadioButton
        Me.lblUsuariosGrupoAccesos = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbUsuariosGrupoAccesos = New CLPComboBox.ComboBoxEx
        Me.cmbGruposAccesos = New CLPComboBox.ComboBoxEx
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TRProgramas = New System.Windows.Forms.TreeView
        Me.TDBGPermisos = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.krGestionUsuariosGrupos = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.KrEliiminarGrupo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.krModificarGrupo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KrNuevoGrupo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbGruposGestion = New CLPComboBox.ComboBoxEx
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.TDBGUsuariosGrupo = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KrCancelarGrupo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KrAceptarGrupo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmbDepartamento = New CLPComboBox.ComboBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txtIDGrupo = New CLPTextBox.TextBoxEx
        Me.txtNombreGrupo = New CLPTextBox.TextBoxEx
        Me.btnVerTodas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnOcultarTodas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnVerUna = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnOcultarUna = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TDBGUsuariosLibres = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.KrSeguridadGeneral = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.KREliminarUsuario = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KRModificarUsuario = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KRNuevoUsuario = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.gbUsuarios = New System.Windows.Forms.GroupBox
        Me.GCUsuarios = New DevExpress.XtraGrid.GridControl
        Me.GVUsuarios = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.txtPersonal = New CLPTextBox.TextBoxEx
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Text_3 = New CLPTextBox.TextBoxEx
        Me.Text_0 = New CLPTextBox.TextBoxEx
        Me.KRCancelarUsuario = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtRepetirPass = New CLPTextBox.TextBoxEx
        Me.KRAceptarUsuario = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.Text_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.Text_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.Text_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.gbAgendas = New System.Windows.Forms.GroupBox
        Me.gcAgenda = New DevExpress.XtraGrid.GridControl
        Me.gvAgenda = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        CType(Me.krNavAccesos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krNavAccesos.SuspendLayout()
        CType(Me.krControlAccesos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krControlAccesos.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.TDBGPermisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krGestionUsuariosGrupos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krGestionUsuariosGrupos.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.KrEliiminarGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krModificarGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrNuevoGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.TDBGUsuariosGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrCancelarGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrAceptarGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnVerTodas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOcultarTodas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnVerUna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOcultarUna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGUsuariosLibres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrSeguridadGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrSeguridadGeneral.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.KREliminarUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KRModificarUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KRNuevoUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.gbUsuarios.SuspendLayout()
        CType(Me.GCUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KRCancelarUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KRAceptarUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAgendas.SuspendLayout()
        CType(Me.gcAgenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAgenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'krNavAccesos
        '
        Me.krNavAccesos.Bar.CheckButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.BreadCrumb
        Me.krNavAccesos.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.krNavAccesos.Button.CloseButton.UniqueName = "9AF91CDFA4AD4A6D9AF91CDFA4AD4A6D"
        Me.krNavAccesos.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.krNavAccesos.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavAccesos.Button.ContextButton.UniqueName = "5EBAA2991E694DE15EBAA2991E694DE1"
        Me.krNavAccesos.Button.NextButton.UniqueName = "904F942A67634BE6904F942A67634BE6"
        Me.krNavAccesos.Button.PreviousButton.UniqueName = "E057D5F18E6741F6E057D5F18E6741F6"
        Me.krNavAccesos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.krNavAccesos.Location = New System.Drawing.Point(0, 0)
        Me.krNavAccesos.Name = "krNavAccesos"
        Me.krNavAccesos.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarRibbonTabGroup
        Me.krNavAccesos.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.TabHighProfile
        Me.krNavAccesos.Pages.Add(Me.krControlAccesos)
        Me.krNavAccesos.Pages.Add(Me.krGestionUsuariosGrupos)
        Me.krNavAccesos.Pages.Add(Me.KrSeguridadGeneral)
        Me.krNavAccesos.SelectedIndex = 2
        Me.krNavAccesos.Size = New System.Drawing.Size(887, 713)
        Me.krNavAccesos.TabIndex = 0
        Me.krNavAccesos.Text = "KryptonNavigator1"
        '
        'krControlAccesos
        '
        Me.krControlAccesos.Controls.Add(Me.SplitContainer1)
        Me.krControlAccesos.ImageSmall = CType(resources.GetObject("krControlAccesos.ImageSmall"), System.Drawing.Image)
        Me.krControlAccesos.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krControlAccesos.Name = "krControlAccesos"
        Me.krControlAccesos.Size = New System.Drawing.Size(885, 687)
        Me.krControlAccesos.Text = "Control de Accesos"
        Me.krControlAccesos.UniqueName = "16E0328B354749DA16E0328B354749DA"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.rbUsuario)
        Me.SplitContainer1.Panel1.Controls.Add(Me.rbTodoElGrupo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblUsuariosGrupoAccesos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbUsuariosGrupoAccesos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbGruposAccesos)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(885, 687)
        Me.SplitContainer1.SplitterDistance = 55
        Me.SplitContainer1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(335, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Seleccione a quien desea dar seguridad"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbUsuario
        '
        Me.rbUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbUsuario.ForeColor = System.Drawing.Color.Gray
        Me.rbUsuario.Location = New System.Drawing.Point(444, 22)
        Me.rbUsuario.Name = "rbUsuario"
        Me.rbUsuario.Size = New System.Drawing.Size(141, 26)
        Me.rbUsuario.TabIndex = 4
        Me.rbUsuario.Text = "Seleccione Usuario"
        Me.rbUsuario.UseVisualStyleBackColor = True
        '
        'rbTodoElGrupo
        '
        Me.rbTodoElGrupo.Checked = True
        Me.rbTodoElGrupo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTodoElGrupo.ForeColor = System.Drawing.Color.Black
        Me.rbTodoElGrupo.Location = New System.Drawing.Point(338, 22)
        Me.rbTodoElGrupo.Name = "rbTodoElGrupo"
        Me.rbTodoElGrupo.Size = New System.Drawing.Size(112, 26)
        Me.rbTodoElGrupo.TabIndex = 4
        Me.rbTodoElGrupo.TabStop = True
        Me.rbTodoElGrupo.Text = "Todo el Grupo"
        Me.rbTodoElGrupo.UseVisualStyleBackColor = True
        '
        'lblUsuariosGrupoAccesos
        '
        Me.lblUsuariosGrupoAccesos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuariosGrupoAccesos.Location = New System.Drawing.Point(577, 26)
        Me.lblUsuariosGrupoAccesos.Name = "lblUsuariosGrupoAccesos"
        Me.lblUsuariosGrupoAccesos.Size = New System.Drawing.Size(70, 18)
        Me.lblUsuariosGrupoAccesos.TabIndex = 3
        Me.lblUsuariosGrupoAccesos.Text = "Usuarios : "
        Me.lblUsuariosGrupoAccesos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Seleccione Grupo : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbUsuariosGrupoAccesos
        '
        Me.cmbUsuariosGrupoAccesos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbUsuariosGrupoAccesos.BackColor = System.Drawing.Color.White
        Me.cmbUsuariosGrupoAccesos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbUsuariosGrupoAccesos.CbBuscarEntidad = Nothing
        Me.cmbUsuariosGrupoAccesos.CbBuscarPosicion = 0
        Me.cmbUsuariosGrupoAccesos.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayúscula
        Me.cmbUsuariosGrupoAccesos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUsuariosGrupoAccesos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbUsuariosGrupoAccesos.ForeColor = System.Drawing.Color.Black
        Me.cmbUsuariosGrupoAccesos.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbUsuariosGrupoAccesos.FormattingEnabled = True
        Me.cmbUsuariosGrupoAccesos.Location = New System.Drawing.Point(651, 23)
        Me.cmbUsuariosGrupoAccesos.Name = "cmbUsuariosGrupoAccesos"
        Me.cmbUsuariosGrupoAccesos.Size = New System.Drawing.Size(230, 21)
        Me.cmbUsuariosGrupoAccesos.TabIndex = 2
        '
        'cmbGruposAccesos
        '
        Me.cmbGruposAccesos.BackColor = System.Drawing.Color.White
        Me.cmbGruposAccesos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbGruposAccesos.CbBuscarEntidad = Nothing
        Me.cmbGruposAccesos.CbBuscarPosicion = 0
        Me.cmbGruposAccesos.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayúscula
        Me.cmbGruposAccesos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGruposAccesos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbGruposAccesos.ForeColor = System.Drawing.Color.Black
        Me.cmbGruposAccesos.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbGruposAccesos.FormattingEnabled = True
        Me.cmbGruposAccesos.Items.AddRange(New Object() {"DIRECCION", "ADMINISTRACION", "ENFERMERIA", "MEDICO"})
        Me.cmbGruposAccesos.Location = New System.Drawing.Point(119, 6)
        Me.cmbGruposAccesos.Name = "cmbGruposAccesos"
        Me.cmbGruposAccesos.Size = New System.Drawing.Size(210, 21)
        Me.cmbGruposAccesos.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TRProgramas)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TDBGPermisos)
        Me.SplitContainer2.Size = New System.Drawing.Size(885, 628)
        Me.SplitContainer2.SplitterDistance = 286
        Me.SplitContainer2.TabIndex = 0
        '
        'TRProgramas
        '
        Me.TRProgramas.BackColor = System.Drawing.Color.White
        Me.TRProgramas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TRProgramas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRProgramas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRProgramas.HideSelection = False
        Me.TRProgramas.Indent = 19
        Me.TRProgramas.ItemHeight = 20
        Me.TRProgramas.Location = New System.Drawing.Point(0, 0)
        Me.TRProgramas.Name = "TRProgramas"
        Me.TRProgramas.ShowNodeToolTips = True
        Me.TRProgramas.Size = New System.Drawing.Size(286, 628)
        Me.TRProgramas.TabIndex = 0
        '
        'TDBGPermisos
        '
        Me.TDBGPermisos.AllowArrows = False
        Me.TDBGPermisos.AllowColSelect = False
        Me.TDBGPermisos.AllowUpdate = False
        Me.TDBGPermisos.AllowUpdateOnBlur = False
        Me.TDBGPermisos.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGPermisos.CaptionHeight = 17
        Me.TDBGPermisos.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGPermisos.CellTipsDelay = 5
        Me.TDBGPermisos.ColumnFooters = True
        Me.TDBGPermisos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGPermisos.ExtendRightColumn = True
        Me.TDBGPermisos.FetchRowStyles = True
        Me.TDBGPermisos.FilterBar = True
        Me.TDBGPermisos.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGPermisos.Images.Add(CType(resources.GetObject("TDBGPermisos.Images"), System.Drawing.Image))
        Me.TDBGPermisos.LinesPerRow = 1
        Me.TDBGPermisos.Location = New System.Drawing.Point(0, 0)
        Me.TDBGPermisos.MaintainRowCurrency = True
        Me.TDBGPermisos.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGPermisos.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGPermisos.Name = "TDBGPermisos"
        Me.TDBGPermisos.PictureHeaderRow = CType(resources.GetObject("TDBGPermisos.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGPermisos.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGPermisos.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGPermisos.PreviewInfo.ZoomFactor = 75
        Me.TDBGPermisos.PrintInfo.PageSettings = CType(resources.GetObject("TDBGPermisos.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGPermisos.RowHeight = 15
        Me.TDBGPermisos.Size = New System.Drawing.Size(595, 628)
        Me.TDBGPermisos.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGPermisos.TabIndex = 14
        Me.TDBGPermisos.Text = "C1TrueDBGrid1"
        Me.TDBGPermisos.PropBag = resources.GetString("TDBGPermisos.PropBag")
        '
        'krGestionUsuariosGrupos
        '
        Me.krGestionUsuariosGrupos.Controls.Add(Me.SplitContainer3)
        Me.krGestionUsuariosGrupos.ImageSmall = CType(resources.GetObject("krGestionUsuariosGrupos.ImageSmall"), System.Drawing.Image)
        Me.krGestionUsuariosGrupos.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krGestionUsuariosGrupos.Name = "krGestionUsuariosGrupos"
        Me.krGestionUsuariosGrupos.Size = New System.Drawing.Size(885, 687)
        Me.krGestionUsuariosGrupos.Text = "Gestion Usuarios / Grupos"
        Me.krGestionUsuariosGrupos.UniqueName = "8701505F50804B108701505F50804B10"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer3.Panel1.Controls.Add(Me.KrEliiminarGrupo)
        Me.SplitContainer3.Panel1.Controls.Add(Me.krModificarGrupo)
        Me.SplitContainer3.Panel1.Controls.Add(Me.KrNuevoGrupo)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cmbGruposGestion)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(885, 687)
        Me.SplitContainer3.SplitterDistance = 35
        Me.SplitContainer3.TabIndex = 0
        '
        'KrEliiminarGrupo
        '
        Me.KrEliiminarGrupo.Location = New System.Drawing.Point(544, 7)
        Me.KrEliiminarGrupo.Name = "KrEliiminarGrupo"
        Me.KrEliiminarGrupo.Size = New System.Drawing.Size(87, 20)
        Me.KrEliiminarGrupo.TabIndex = 5
        Me.KrEliiminarGrupo.Values.Text = "Eliminar Grupo"
        '
        'krModificarGrupo
        '
        Me.krModificarGrupo.Location = New System.Drawing.Point(434, 7)
        Me.krModificarGrupo.Name = "krModificarGrupo"
        Me.krModificarGrupo.Size = New System.Drawing.Size(104, 20)
        Me.krModificarGrupo.TabIndex = 5
        Me.krModificarGrupo.Values.Text = "Modificar Grupo"
        '
        'KrNuevoGrupo
        '
        Me.KrNuevoGrupo.Location = New System.Drawing.Point(341, 7)
        Me.KrNuevoGrupo.Name = "KrNuevoGrupo"
        Me.KrNuevoGrupo.Size = New System.Drawing.Size(87, 20)
        Me.KrNuevoGrupo.TabIndex = 5
        Me.KrNuevoGrupo.Values.Text = "Nuevo Grupo"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Seleccione Grupo : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbGruposGestion
        '
        Me.cmbGruposGestion.BackColor = System.Drawing.Color.White
        Me.cmbGruposGestion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbGruposGestion.CbBuscarEntidad = Nothing
        Me.cmbGruposGestion.CbBuscarPosicion = 0
        Me.cmbGruposGestion.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayúscula
        Me.cmbGruposGestion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGruposGestion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbGruposGestion.ForeColor = System.Drawing.Color.Black
        Me.cmbGruposGestion.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbGruposGestion.FormattingEnabled = True
        Me.cmbGruposGestion.Items.AddRange(New Object() {"DIRECCION", "ADMINISTRACION", "ENFERMERIA", "MEDICO"})
        Me.cmbGruposGestion.Location = New System.Drawing.Point(120, 6)
        Me.cmbGruposGestion.Name = "cmbGruposGestion"
        Me.cmbGruposGestion.Size = New System.Drawing.Size(210, 21)
        Me.cmbGruposGestion.TabIndex = 2
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer5)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.TDBGUsuariosLibres)
        Me.SplitContainer4.Size = New System.Drawing.Size(885, 648)
        Me.SplitContainer4.SplitterDistance = 513
        Me.SplitContainer4.TabIndex = 0
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer6)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnVerTodas)
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnOcultarTodas)
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnVerUna)
        Me.SplitContainer5.Panel2.Controls.Add(Me.btnOcultarUna)
        Me.SplitContainer5.Size = New System.Drawing.Size(513, 648)
        Me.SplitContainer5.SplitterDistance = 457
        Me.SplitContainer5.TabIndex = 0
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.TDBGUsuariosGrupo)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.KrCancelarGrupo)
        Me.SplitContainer6.Panel2.Controls.Add(Me.KrAceptarGrupo)
        Me.SplitContainer6.Panel2.Controls.Add(Me.cmbDepartamento)
        Me.SplitContainer6.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer6.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer6.Panel2.Controls.Add(Me.txtIDGrupo)
        Me.SplitContainer6.Panel2.Controls.Add(Me.txtNombreGrupo)
        Me.SplitContainer6.Size = New System.Drawing.Size(457, 648)
        Me.SplitContainer6.SplitterDistance = 489
        Me.SplitContainer6.TabIndex = 0
        '
        'TDBGUsuariosGrupo
        '
        Me.TDBGUsuariosGrupo.AllowArrows = False
        Me.TDBGUsuariosGrupo.AllowColSelect = False
        Me.TDBGUsuariosGrupo.AllowUpdate = False
        Me.TDBGUsuariosGrupo.AllowUpdateOnBlur = False
        Me.TDBGUsuariosGrupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGUsuariosGrupo.CaptionHeight = 17
        Me.TDBGUsuariosGrupo.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGUsuariosGrupo.CellTipsDelay = 5
        Me.TDBGUsuariosGrupo.ColumnFooters = True
        Me.TDBGUsuariosGrupo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGUsuariosGrupo.ExtendRightColumn = True
        Me.TDBGUsuariosGrupo.FetchRowStyles = True
        Me.TDBGUsuariosGrupo.FilterBar = True
        Me.TDBGUsuariosGrupo.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGUsuariosGrupo.Images.Add(CType(resources.GetObject("TDBGUsuariosGrupo.Images"), System.Drawing.Image))
        Me.TDBGUsuariosGrupo.LinesPerRow = 1
        Me.TDBGUsuariosGrupo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGUsuariosGrupo.MaintainRowCurrency = True
        Me.TDBGUsuariosGrupo.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGUsuariosGrupo.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGUsuariosGrupo.Name = "TDBGUsuariosGrupo"
        Me.TDBGUsuariosGrupo.PictureHeaderRow = CType(resources.GetObject("TDBGUsuariosGrupo.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGUsuariosGrupo.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGUsuariosGrupo.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGUsuariosGrupo.PreviewInfo.ZoomFactor = 75
        Me.TDBGUsuariosGrupo.PrintInfo.PageSettings = CType(resources.GetObject("TDBGUsuariosGrupo.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGUsuariosGrupo.RowHeight = 15
        Me.TDBGUsuariosGrupo.Size = New System.Drawing.Size(457, 489)
        Me.TDBGUsuariosGrupo.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGUsuariosGrupo.TabIndex = 3
        Me.TDBGUsuariosGrupo.Text = "C1TrueDBGrid2"
        Me.TDBGUsuariosGrupo.PropBag = resources.GetString("TDBGUsuariosGrupo.PropBag")
        '
        'KrCancelarGrupo
        '
        Me.KrCancelarGrupo.Location = New System.Drawing.Point(341, 113)
        Me.KrCancelarGrupo.Name = "KrCancelarGrupo"
        Me.KrCancelarGrupo.Size = New System.Drawing.Size(104, 23)
        Me.KrCancelarGrupo.TabIndex = 110
        Me.KrCancelarGrupo.Values.Text = "Cancelar"
        '
        'KrAceptarGrupo
        '
        Me.KrAceptarGrupo.Location = New System.Drawing.Point(248, 113)
        Me.KrAceptarGrupo.Name = "KrAceptarGrupo"
        Me.KrAceptarGrupo.Size = New System.Drawing.Size(87, 23)
        Me.KrAceptarGrupo.TabIndex = 109
        Me.KrAceptarGrupo.Values.Text = "Aceptar"
        '
        'cmbDepartamento
        '
        Me.cmbDepartamento.BackColor = System.Drawing.Color.White
        Me.cmbDepartamento.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbDepartamento.CbBuscarEntidad = Nothing
        Me.cmbDepartamento.CbBuscarPosicion = 0
        Me.cmbDepartamento.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayúscula
        Me.cmbDepartamento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDepartamento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDepartamento.ForeColor = System.Drawing.Color.Black
        Me.cmbDepartamento.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbDepartamento.FormattingEnabled = True
        Me.cmbDepartamento.Items.AddRange(New Object() {"DIRECCION", "ADMINISTRACION", "ENFERMERIA", "MEDICO"})
        Me.cmbDepartamento.Location = New System.Drawing.Point(21, 75)
        Me.cmbDepartamento.Name = "cmbDepartamento"
        Me.cmbDepartamento.Size = New System.Drawing.Size(302, 21)
        Me.cmbDepartamento.TabIndex = 108
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(18, 59)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx1.TabIndex = 107
        Me.LabelEx1.Text = "Departamento"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(20, 11)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx2.TabIndex = 107
        Me.LabelEx2.Text = "Nombre Grupo"
        '
        'txtIDGrupo
        '
        Me.txtIDGrupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtIDGrupo.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtIDGrupo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIDGrupo.CbBuscarEntidad = Nothing
        Me.txtIDGrupo.CbBuscarPosicion = 0
        Me.txtIDGrupo.CbDecimals = CType(2, Byte)
        Me.txtIDGrupo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtIDGrupo.CbEsRequerido = False
        Me.txtIDGrupo.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtIDGrupo.CbTipoTexto = CLPTextBox.TipTexto.SinFormato
        Me.txtIDGrupo.CbUserValues = Nothing
        Me.txtIDGrupo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtIDGrupo.ForeColor = System.Drawing.Color.Red
        Me.txtIDGrupo.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtIDGrupo.Location = New System.Drawing.Point(383, 4)
        Me.txtIDGrupo.Name = "txtIDGrupo"
        Me.txtIDGrupo.ReadOnly = True
        Me.txtIDGrupo.Size = New System.Drawing.Size(34, 20)
        Me.txtIDGrupo.TabIndex = 105
        '
        'txtNombreGrupo
        '
        Me.txtNombreGrupo.BackColor = System.Drawing.Color.White
        Me.txtNombreGrupo.BackColorDisabled = System.Drawing.Color.White
        Me.txtNombreGrupo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNombreGrupo.CbBuscarEntidad = Nothing
        Me.txtNombreGrupo.CbBuscarPosicion = 0
        Me.txtNombreGrupo.CbDecimals = CType(2, Byte)
        Me.txtNombreGrupo.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNombreGrupo.CbEsRequerido = True
        Me.txtNombreGrupo.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtNombreGrupo.CbTipoTexto = CLPTextBox.TipTexto.Mayúscula
        Me.txtNombreGrupo.CbUserValues = Nothing
        Me.txtNombreGrupo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNombreGrupo.ForeColor = System.Drawing.Color.Black
        Me.txtNombreGrupo.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNombreGrupo.Location = New System.Drawing.Point(21, 27)
        Me.txtNombreGrupo.Name = "txtNombreGrupo"
        Me.txtNombreGrupo.Size = New System.Drawing.Size(407, 20)
        Me.txtNombreGrupo.TabIndex = 105
        '
        'btnVerTodas
        '
        Me.btnVerTodas.Location = New System.Drawing.Point(8, 303)
        Me.btnVerTodas.Name = "btnVerTodas"
        Me.btnVerTodas.Size = New System.Drawing.Size(37, 33)
        Me.btnVerTodas.StateCommon.Back.Image = CType(resources.GetObject("btnVerTodas.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnVerTodas.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnVerTodas.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.btnVerTodas.StateNormal.Back.Image = CType(resources.GetObject("btnVerTodas.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnVerTodas.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnVerTodas.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnVerTodas.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnVerTodas.StateNormal.Border.Rounding = 6
        Me.btnVerTodas.StateNormal.Border.Width = 2
        Me.btnVerTodas.TabIndex = 56
        Me.btnVerTodas.Values.Text = ""
        '
        'btnOcultarTodas
        '
        Me.btnOcultarTodas.Location = New System.Drawing.Point(8, 109)
        Me.btnOcultarTodas.Name = "btnOcultarTodas"
        Me.btnOcultarTodas.Size = New System.Drawing.Size(37, 33)
        Me.btnOcultarTodas.StateCommon.Back.Image = CType(resources.GetObject("btnOcultarTodas.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnOcultarTodas.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnOcultarTodas.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.btnOcultarTodas.StateNormal.Back.Image = CType(resources.GetObject("btnOcultarTodas.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnOcultarTodas.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnOcultarTodas.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnOcultarTodas.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnOcultarTodas.StateNormal.Border.Rounding = 6
        Me.btnOcultarTodas.StateNormal.Border.Width = 2
        Me.btnOcultarTodas.TabIndex = 57
        Me.btnOcultarTodas.Values.Text = ""
        '
        'btnVerUna
        '
        Me.btnVerUna.Location = New System.Drawing.Point(8, 264)
        Me.btnVerUna.Name = "btnVerUna"
        Me.btnVerUna.Size = New System.Drawing.Size(37, 33)
        Me.btnVerUna.StateCommon.Back.Image = CType(resources.GetObject("btnVerUna.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnVerUna.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnVerUna.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.btnVerUna.StateNormal.Back.Image = CType(resources.GetObject("btnVerUna.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnVerUna.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnVerUna.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnVerUna.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnVerUna.StateNormal.Border.Rounding = 9
        Me.btnVerUna.StateNormal.Border.Width = 2
        Me.btnVerUna.TabIndex = 54
        Me.btnVerUna.Values.Text = ""
        '
        'btnOcultarUna
        '
        Me.btnOcultarUna.Location = New System.Drawing.Point(8, 148)
        Me.btnOcultarUna.Name = "btnOcultarUna"
        Me.btnOcultarUna.Size = New System.Drawing.Size(37, 33)
        Me.btnOcultarUna.StateCommon.Back.Image = CType(resources.GetObject("btnOcultarUna.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnOcultarUna.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnOcultarUna.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnOcultarUna.StateNormal.Back.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.btnOcultarUna.StateNormal.Back.Image = CType(resources.GetObject("btnOcultarUna.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnOcultarUna.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnOcultarUna.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnOcultarUna.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnOcultarUna.StateNormal.Border.Rounding = 6
        Me.btnOcultarUna.StateNormal.Border.Width = 2
        Me.btnOcultarUna.TabIndex = 55
        Me.btnOcultarUna.Values.Text = ""
        '
        'TDBGUsuariosLibres
        '
        Me.TDBGUsuariosLibres.AllowArrows = False
        Me.TDBGUsuariosLibres.AllowColSelect = False
        Me.TDBGUsuariosLibres.AllowUpdate = False
        Me.TDBGUsuariosLibres.AllowUpdateOnBlur = False
        Me.TDBGUsuariosLibres.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.TDBGUsuariosLibres.CaptionHeight = 17
        Me.TDBGUsuariosLibres.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGUsuariosLibres.CellTipsDelay = 5
        Me.TDBGUsuariosLibres.ColumnFooters = True
        Me.TDBGUsuariosLibres.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGUsuariosLibres.ExtendRightColumn = True
        Me.TDBGUsuariosLibres.FetchRowStyles = True
        Me.TDBGUsuariosLibres.FilterBar = True
        Me.TDBGUsuariosLibres.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGUsuariosLibres.Images.Add(CType(resources.GetObject("TDBGUsuariosLibres.Images"), System.Drawing.Image))
        Me.TDBGUsuariosLibres.LinesPerRow = 1
        Me.TDBGUsuariosLibres.Location = New System.Drawing.Point(0, 0)
        Me.TDBGUsuariosLibres.MaintainRowCurrency = True
        Me.TDBGUsuariosLibres.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGUsuariosLibres.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGUsuariosLibres.Name = "TDBGUsuariosLibres"
        Me.TDBGUsuariosLibres.PictureHeaderRow = CType(resources.GetObject("TDBGUsuariosLibres.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGUsuariosLibres.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGUsuariosLibres.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGUsuariosLibres.PreviewInfo.ZoomFactor = 75
        Me.TDBGUsuariosLibres.PrintInfo.PageSettings = CType(resources.GetObject("TDBGUsuariosLibres.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGUsuariosLibres.RowHeight = 15
        Me.TDBGUsuariosLibres.Size = New System.Drawing.Size(368, 648)
        Me.TDBGUsuariosLibres.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGUsuariosLibres.TabIndex = 2
        Me.TDBGUsuariosLibres.Text = "C1TrueDBGrid3"
        Me.TDBGUsuariosLibres.PropBag = resources.GetString("TDBGUsuariosLibres.PropBag")
        '
        'KrSeguridadGeneral
        '
        Me.KrSeguridadGeneral.Controls.Add(Me.SplitContainer7)
        Me.KrSeguridadGeneral.ImageSmall = CType(resources.GetObject("KrSeguridadGeneral.ImageSmall"), System.Drawing.Image)
        Me.KrSeguridadGeneral.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrSeguridadGeneral.Name = "KrSeguridadGeneral"
        Me.KrSeguridadGeneral.Size = New System.Drawing.Size(885, 687)
        Me.KrSeguridadGeneral.Text = "Seguridad General"
        Me.KrSeguridadGeneral.UniqueName = "41402B88CCAC495B41402B88CCAC495B"
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.KREliminarUsuario)
        Me.SplitContainer7.Panel1.Controls.Add(Me.KRModificarUsuario)
        Me.SplitContainer7.Panel1.Controls.Add(Me.KRNuevoUsuario)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer8)
        Me.SplitContainer7.Size = New System.Drawing.Size(885, 687)
        Me.SplitContainer7.SplitterDistance = 40
        Me.SplitContainer7.TabIndex = 0
        '
        'KREliminarUsuario
        '
        Me.KREliminarUsuario.Location = New System.Drawing.Point(215, 11)
        Me.KREliminarUsuario.Name = "KREliminarUsuario"
        Me.KREliminarUsuario.Size = New System.Drawing.Size(93, 20)
        Me.KREliminarUsuario.TabIndex = 8
        Me.KREliminarUsuario.Values.Text = "Eliminar Usuario"
        '
        'KRModificarUsuario
        '
        Me.KRModificarUsuario.Location = New System.Drawing.Point(105, 11)
        Me.KRModificarUsuario.Name = "KRModificarUsuario"
        Me.KRModificarUsuario.Size = New System.Drawing.Size(104, 20)
        Me.KRModificarUsuario.TabIndex = 7
        Me.KRModificarUsuario.Values.Text = "Modificar Usuario"
        '
        'KRNuevoUsuario
        '
        Me.KRNuevoUsuario.Location = New System.Drawing.Point(12, 11)
        Me.KRNuevoUsuario.Name = "KRNuevoUsuario"
        Me.KRNuevoUsuario.Size = New System.Drawing.Size(87, 20)
        Me.KRNuevoUsuario.TabIndex = 6
        Me.KRNuevoUsuario.Values.Text = "Nuevo Usuario"
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.SplitContainer9)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.gbAgendas)
        Me.SplitContainer8.Size = New System.Drawing.Size(885, 643)
        Me.SplitContainer8.SplitterDistance = 430
        Me.SplitContainer8.TabIndex = 0
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.gbUsuarios)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.LabelEx7)
        Me.SplitContainer9.Panel2.Controls.Add(Me.txtPersonal)
        Me.SplitContainer9.Panel2.Controls.Add(Me.BtnBuscarPersonal)
        Me.SplitContainer9.Panel2.Controls.Add(Me.Text_3)
        Me.SplitContainer9.Panel2.Controls.Add(Me.Text_0)
        Me.SplitContainer9.Panel2.Controls.Add(Me.KRCancelarUsuario)
        Me.SplitContainer9.Panel2.Controls.Add(Me.txtRepetirPass)
        Me.SplitContainer9.Panel2.Controls.Add(Me.KRAceptarUsuario)
        Me.SplitContainer9.Panel2.Controls.Add(Me.LabelEx5)
        Me.SplitContainer9.Panel2.Controls.Add(Me.Text_2)
        Me.SplitContainer9.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer9.Panel2.Controls.Add(Me.Text_4)
        Me.SplitContainer9.Panel2.Controls.Add(Me.LabelEx6)
        Me.SplitContainer9.Panel2.Controls.Add(Me.Text_1)
        Me.SplitContainer9.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer9.Size = New System.Drawing.Size(430, 643)
        Me.SplitContainer9.SplitterDistance = 486
        Me.SplitContainer9.TabIndex = 0
        '
        'gbUsuarios
        '
        Me.gbUsuarios.Controls.Add(Me.GCUsuarios)
        Me.gbUsuarios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbUsuarios.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbUsuarios.Location = New System.Drawing.Point(0, 0)
        Me.gbUsuarios.Name = "gbUsuarios"
        Me.gbUsuarios.Size = New System.Drawing.Size(430, 486)
        Me.gbUsuarios.TabIndex = 35
        Me.gbUsuarios.TabStop = False
        Me.gbUsuarios.Text = "Usuarios"
        '
        'GCUsuarios
        '
        Me.GCUsuarios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCUsuarios.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GCUsuarios.EmbeddedNavigator.Name = ""
        Me.GCUsuarios.Location = New System.Drawing.Point(3, 17)
        Me.GCUsuarios.LookAndFeel.SkinName = "Coffee"
        Me.GCUsuarios.MainView = Me.GVUsuarios
        Me.GCUsuarios.Name = "GCUsuarios"
        Me.GCUsuarios.Size = New System.Drawing.Size(424, 466)
        Me.GCUsuarios.TabIndex = 34
        Me.GCUsuarios.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVUsuarios, Me.LV})
        '
        'GVUsuarios
        '
        Me.GVUsuarios.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVUsuarios.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVUsuarios.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVUsuarios.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.Empty.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVUsuarios.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.EvenRow.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.EvenRow.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVUsuarios.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVUsuarios.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVUsuarios.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVUsuarios.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GVUsuarios.Appearance.FixedLine.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVUsuarios.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVUsuarios.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.FocusedRow.Options.UseFont = True
        Me.GVUsuarios.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVUsuarios.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVUsuarios.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVUsuarios.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVUsuarios.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.GroupButton.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.GroupButton.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVUsuarios.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVUsuarios.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVUsuarios.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVUsuarios.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVUsuarios.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GVUsuarios.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.GroupRow.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.GroupRow.Options.UseFont = True
        Me.GVUsuarios.Appearance.GroupRow.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GVUsuarios.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GVUsuarios.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GVUsuarios.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVUsuarios.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVUsuarios.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GVUsuarios.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVUsuarios.Appearance.HorzLine.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.OddRow.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.OddRow.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVUsuarios.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GVUsuarios.Appearance.Preview.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.Preview.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.Row.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.Row.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GVUsuarios.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GVUsuarios.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVUsuarios.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GVUsuarios.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVUsuarios.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GVUsuarios.Appearance.SelectedRow.Options.UseFont = True
        Me.GVUsuarios.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GVUsuarios.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVUsuarios.Appearance.VertLine.Options.UseBackColor = True
        Me.GVUsuarios.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GVUsuarios.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVUsuarios.GridControl = Me.GCUsuarios
        Me.GVUsuarios.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GVUsuarios.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GVUsuarios.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GVUsuarios.Name = "GVUsuarios"
        Me.GVUsuarios.OptionsBehavior.AllowIncrementalSearch = True
        Me.GVUsuarios.OptionsBehavior.Editable = False
        Me.GVUsuarios.OptionsCustomization.AllowRowSizing = True
        Me.GVUsuarios.OptionsNavigation.EnterMoveNextColumn = True
        Me.GVUsuarios.OptionsPrint.AutoWidth = False
        Me.GVUsuarios.OptionsPrint.ExpandAllGroups = False
        Me.GVUsuarios.OptionsPrint.PrintDetails = True
        Me.GVUsuarios.OptionsPrint.PrintFilterInfo = True
        Me.GVUsuarios.OptionsPrint.UsePrintStyles = True
        Me.GVUsuarios.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GVUsuarios.OptionsSelection.MultiSelect = True
        Me.GVUsuarios.OptionsView.ColumnAutoWidth = False
        Me.GVUsuarios.OptionsView.EnableAppearanceEvenRow = True
        Me.GVUsuarios.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.GVUsuarios.OptionsView.RowAutoHeight = True
        Me.GVUsuarios.OptionsView.ShowAutoFilterRow = True
        Me.GVUsuarios.OptionsView.ShowChildrenInGroupPanel = True
        Me.GVUsuarios.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GVUsuarios.OptionsView.ShowFooter = True
        Me.GVUsuarios.OptionsView.ShowGroupedColumns = True
        Me.GVUsuarios.OptionsView.ShowGroupPanel = False
        Me.GVUsuarios.PaintStyleName = "MixedXP"
        Me.GVUsuarios.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GVUsuarios.ViewCaption = "Personal"
        '
        'LV
        '
        Me.LV.GridControl = Me.GCUsuarios
        Me.LV.Name = "LV"
        Me.LV.TemplateCard = Nothing
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(36, 76)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx7.TabIndex = 10193
        Me.LabelEx7.Text = "Personal"
        '
        'txtPersonal
        '
        Me.txtPersonal.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPersonal.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPersonal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPersonal.CbBuscarEntidad = Nothing
        Me.txtPersonal.CbBuscarPosicion = 0
        Me.txtPersonal.CbDecimals = CType(2, Byte)
        Me.txtPersonal.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPersonal.CbEsRequerido = False
        Me.txtPersonal.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtPersonal.CbTipoTexto = CLPTextBox.TipTexto.SinFormato
        Me.txtPersonal.CbUserValues = Nothing
        Me.txtPersonal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPersonal.ForeColor = System.Drawing.Color.Red
        Me.txtPersonal.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPersonal.Location = New System.Drawing.Point(36, 91)
        Me.txtPersonal.Name = "txtPersonal"
        Me.txtPersonal.ReadOnly = True
        Me.txtPersonal.Size = New System.Drawing.Size(255, 20)
        Me.txtPersonal.TabIndex = 5
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(7, 90)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 4
        Me.BtnBuscarPersonal.Tag = "prydependenciaspry"
        Me.BtnBuscarPersonal.Values.Text = ""
        '
        'Text_3
        '
        Me.Text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_3.CbBuscarEntidad = Nothing
        Me.Text_3.CbBuscarPosicion = 0
        Me.Text_3.CbDecimals = CType(2, Byte)
        Me.Text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_3.CbEsRequerido = False
        Me.Text_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.Text_3.CbTipoTexto = CLPTextBox.TipTexto.SinFormato
        Me.Text_3.CbUserValues = Nothing
        Me.Text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_3.ForeColor = System.Drawing.Color.Red
        Me.Text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_3.Location = New System.Drawing.Point(52, 91)
        Me.Text_3.Name = "Text_3"
        Me.Text_3.ReadOnly = True
        Me.Text_3.Size = New System.Drawing.Size(34, 20)
        Me.Text_3.TabIndex = 111
        '
        'Text_0
        '
        Me.Text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_0.CbBuscarEntidad = Nothing
        Me.Text_0.CbBuscarPosicion = 0
        Me.Text_0.CbDecimals = CType(2, Byte)
        Me.Text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_0.CbEsRequerido = False
        Me.Text_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.Text_0.CbTipoTexto = CLPTextBox.TipTexto.SinFormato
        Me.Text_0.CbUserValues = Nothing
        Me.Text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_0.ForeColor = System.Drawing.Color.Red
        Me.Text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_0.Location = New System.Drawing.Point(115, 91)
        Me.Text_0.Name = "Text_0"
        Me.Text_0.ReadOnly = True
        Me.Text_0.Size = New System.Drawing.Size(34, 20)
        Me.Text_0.TabIndex = 111
        '
        'KRCancelarUsuario
        '
        Me.KRCancelarUsuario.Location = New System.Drawing.Point(360, 114)
        Me.KRCancelarUsuario.Name = "KRCancelarUsuario"
        Me.KRCancelarUsuario.Size = New System.Drawing.Size(63, 20)
        Me.KRCancelarUsuario.TabIndex = 7
        Me.KRCancelarUsuario.Values.Text = "Cancelar"
        '
        'txtRepetirPass
        '
        Me.txtRepetirPass.BackColor = System.Drawing.Color.White
        Me.txtRepetirPass.BackColorDisabled = System.Drawing.Color.White
        Me.txtRepetirPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRepetirPass.CbBuscarEntidad = Nothing
        Me.txtRepetirPass.CbBuscarPosicion = 0
        Me.txtRepetirPass.CbDecimals = CType(2, Byte)
        Me.txtRepetirPass.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtRepetirPass.CbEsRequerido = False
        Me.txtRepetirPass.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtRepetirPass.CbTipoTexto = CLPTextBox.TipTexto.Mayúscula
        Me.txtRepetirPass.CbUserValues = Nothing
        Me.txtRepetirPass.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtRepetirPass.ForeColor = System.Drawing.Color.Black
        Me.txtRepetirPass.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtRepetirPass.Location = New System.Drawing.Point(210, 52)
        Me.txtRepetirPass.Name = "txtRepetirPass"
        Me.txtRepetirPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRepetirPass.Size = New System.Drawing.Size(161, 20)
        Me.txtRepetirPass.TabIndex = 3
        '
        'KRAceptarUsuario
        '
        Me.KRAceptarUsuario.Location = New System.Drawing.Point(292, 114)
        Me.KRAceptarUsuario.Name = "KRAceptarUsuario"
        Me.KRAceptarUsuario.Size = New System.Drawing.Size(63, 20)
        Me.KRAceptarUsuario.TabIndex = 6
        Me.KRAceptarUsuario.Values.Text = "Aceptar"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(210, 36)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx5.TabIndex = 115
        Me.LabelEx5.Text = "Repita Contraseña"
        '
        'Text_2
        '
        Me.Text_2.BackColor = System.Drawing.Color.White
        Me.Text_2.BackColorDisabled = System.Drawing.Color.White
        Me.Text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_2.CbBuscarEntidad = Nothing
        Me.Text_2.CbBuscarPosicion = 0
        Me.Text_2.CbDecimals = CType(2, Byte)
        Me.Text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_2.CbEsRequerido = False
        Me.Text_2.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.Text_2.CbTipoTexto = CLPTextBox.TipTexto.Mayúscula
        Me.Text_2.CbUserValues = Nothing
        Me.Text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_2.ForeColor = System.Drawing.Color.Black
        Me.Text_2.ForeColorDisabled = System.Drawing.Color.Black
        Me.Text_2.Location = New System.Drawing.Point(36, 52)
        Me.Text_2.Name = "Text_2"
        Me.Text_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Text_2.Size = New System.Drawing.Size(161, 20)
        Me.Text_2.TabIndex = 2
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(36, 36)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx3.TabIndex = 115
        Me.LabelEx3.Text = "Contraseña"
        '
        'Text_4
        '
        Me.Text_4.BackColor = System.Drawing.Color.White
        Me.Text_4.BackColorDisabled = System.Drawing.Color.White
        Me.Text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_4.CbBuscarEntidad = Nothing
        Me.Text_4.CbBuscarPosicion = 0
        Me.Text_4.CbDecimals = CType(2, Byte)
        Me.Text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_4.CbEsRequerido = False
        Me.Text_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.Text_4.CbTipoTexto = CLPTextBox.TipTexto.Mayúscula
        Me.Text_4.CbUserValues = Nothing
        Me.Text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_4.ForeColor = System.Drawing.Color.Black
        Me.Text_4.ForeColorDisabled = System.Drawing.Color.Black
        Me.Text_4.Location = New System.Drawing.Point(210, 14)
        Me.Text_4.Name = "Text_4"
        Me.Text_4.Size = New System.Drawing.Size(161, 20)
        Me.Text_4.TabIndex = 1
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(207, -2)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx6.TabIndex = 113
        Me.LabelEx6.Text = "Nombre corto"
        '
        'Text_1
        '
        Me.Text_1.BackColor = System.Drawing.Color.White
        Me.Text_1.BackColorDisabled = System.Drawing.Color.White
        Me.Text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_1.CbBuscarEntidad = Nothing
        Me.Text_1.CbBuscarPosicion = 0
        Me.Text_1.CbDecimals = CType(2, Byte)
        Me.Text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_1.CbEsRequerido = False
        Me.Text_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.Text_1.CbTipoTexto = CLPTextBox.TipTexto.Mayúscula
        Me.Text_1.CbUserValues = Nothing
        Me.Text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_1.ForeColor = System.Drawing.Color.Black
        Me.Text_1.ForeColorDisabled = System.Drawing.Color.Black
        Me.Text_1.Location = New System.Drawing.Point(36, 14)
        Me.Text_1.Name = "Text_1"
        Me.Text_1.Size = New System.Drawing.Size(161, 20)
        Me.Text_1.TabIndex = 0
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(36, -2)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx4.TabIndex = 113
        Me.LabelEx4.Text = "Usuario"
        '
        'gbAgendas
        '
        Me.gbAgendas.Controls.Add(Me.gcAgenda)
        Me.gbAgendas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbAgendas.Enabled = False
        Me.gbAgendas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAgendas.Location = New System.Drawing.Point(0, 0)
        Me.gbAgendas.Name = "gbAgendas"
        Me.gbAgendas.Size = New System.Drawing.Size(451, 643)
        Me.gbAgendas.TabIndex = 36
        Me.gbAgendas.TabStop = False
        Me.gbAgendas.Text = "Agendas visibles para el usuario "
        '
        'gcAgenda
        '
        Me.gcAgenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAgenda.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.gcAgenda.EmbeddedNavigator.Name = ""
        Me.gcAgenda.Location = New System.Drawing.Point(3, 17)
        Me.gcAgenda.LookAndFeel.SkinName = "Coffee"
        Me.gcAgenda.MainView = Me.gvAgenda
        Me.gcAgenda.Name = "gcAgenda"
        Me.gcAgenda.Size = New System.Drawing.Size(445, 623)
        Me.gcAgenda.TabIndex = 35
        Me.gcAgenda.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAgenda, Me.LayoutView1})
        '
        'gvAgenda
        '
        Me.gvAgenda.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvAgenda.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvAgenda.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvAgenda.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvAgenda.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvAgenda.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvAgenda.Appearance.Empty.Options.UseBackColor = True
        Me.gvAgenda.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvAgenda.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvAgenda.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvAgenda.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvAgenda.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvAgenda.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvAgenda.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvAgenda.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvAgenda.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvAgenda.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvAgenda.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvAgenda.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvAgenda.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvAgenda.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.gvAgenda.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvAgenda.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvAgenda.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.gvAgenda.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvAgenda.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvAgenda.Appearance.FocusedRow.Options.UseFont = True
        Me.gvAgenda.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvAgenda.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvAgenda.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvAgenda.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvAgenda.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvAgenda.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvAgenda.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvAgenda.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvAgenda.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvAgenda.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvAgenda.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvAgenda.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvAgenda.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvAgenda.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvAgenda.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvAgenda.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvAgenda.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gvAgenda.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvAgenda.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.gvAgenda.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvAgenda.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.GroupRow.Options.UseFont = True
        Me.gvAgenda.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvAgenda.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.gvAgenda.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.gvAgenda.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvAgenda.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvAgenda.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvAgenda.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.gvAgenda.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvAgenda.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvAgenda.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvAgenda.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvAgenda.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.gvAgenda.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvAgenda.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvAgenda.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAgenda.Appearance.OddRow.Options.UseForeColor = True
        Me.gvAgenda.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvAgenda.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvAgenda.Appearance.Preview.Options.UseBackColor = True
        Me.gvAgenda.Appearance.Preview.Options.UseForeColor = True
        Me.gvAgenda.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvAgenda.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.Row.Options.UseBackColor = True
        Me.gvAgenda.Appearance.Row.Options.UseForeColor = True
        Me.gvAgenda.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvAgenda.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvAgenda.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.gvAgenda.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.gvAgenda.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvAgenda.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvAgenda.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvAgenda.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvAgenda.Appearance.SelectedRow.Options.UseFont = True
        Me.gvAgenda.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvAgenda.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.gvAgenda.Appearance.VertLine.Options.UseBackColor = True
        Me.gvAgenda.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.gvAgenda.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvAgenda.GridControl = Me.gcAgenda
        Me.gvAgenda.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.gvAgenda.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.gvAgenda.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gvAgenda.Name = "gvAgenda"
        Me.gvAgenda.OptionsBehavior.AllowIncrementalSearch = True
        Me.gvAgenda.OptionsBehavior.Editable = False
        Me.gvAgenda.OptionsCustomization.AllowRowSizing = True
        Me.gvAgenda.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvAgenda.OptionsPrint.AutoWidth = False
        Me.gvAgenda.OptionsPrint.ExpandAllGroups = False
        Me.gvAgenda.OptionsPrint.PrintDetails = True
        Me.gvAgenda.OptionsPrint.PrintFilterInfo = True
        Me.gvAgenda.OptionsPrint.UsePrintStyles = True
        Me.gvAgenda.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvAgenda.OptionsSelection.MultiSelect = True
        Me.gvAgenda.OptionsView.ColumnAutoWidth = False
        Me.gvAgenda.OptionsView.EnableAppearanceEvenRow = True
        Me.gvAgenda.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
        Me.gvAgenda.OptionsView.RowAutoHeight = True
        Me.gvAgenda.OptionsView.ShowAutoFilterRow = True
        Me.gvAgenda.OptionsView.ShowChildrenInGroupPanel = True
        Me.gvAgenda.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.gvAgenda.OptionsView.ShowFooter = True
        Me.gvAgenda.OptionsView.ShowGroupedColumns = True
        Me.gvAgenda.OptionsView.ShowGroupPanel = False
        Me.gvAgenda.PaintStyleName = "MixedXP"
        Me.gvAgenda.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gvAgenda.ViewCaption = "Personal"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.gcAgenda
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Nothing
        '
        'FRMAccesos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(887, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.krNavAccesos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRMAccesos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FRMAccesos"
        CType(Me.krNavAccesos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavAccesos.ResumeLayout(False)
        CType(Me.krControlAccesos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krControlAccesos.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.TDBGPermisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krGestionUsuariosGrupos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krGestionUsuariosGrupos.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.KrEliiminarGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krModificarGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrNuevoGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.Panel2.PerformLayout()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.TDBGUsuariosGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrCancelarGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrAceptarGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnVerTodas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOcultarTodas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnVerUna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOcultarUna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGUsuariosLibres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrSeguridadGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrSeguridadGeneral.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.KREliminarUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KRModificarUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KRNuevoUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        Me.SplitContainer9.Panel2.PerformLayout()
        Me.SplitContainer9.ResumeLayout(False)
        Me.gbUsuarios.ResumeLayout(False)
        CType(Me.GCUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KRCancelarUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KRAceptarUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAgendas.ResumeLayout(False)
        CType(Me.gcAgenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAgenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
