Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtmatanexo_21 = New CLPTextBox.TextBoxEx
        Me.chkmatanexo_23 = New CLPCheckBox.CheckBoxEx
        Me.chkmatanexo_22 = New CLPCheckBox.CheckBoxEx
        Me.BtnSubFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMrpFamilia = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMtrTipo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.subfamilia_1 = New CLPTextBox.TextBoxEx
        Me.mtrfamilia_1 = New CLPTextBox.TextBoxEx
        Me.mtrtipo_1 = New CLPTextBox.TextBoxEx
        Me.txtmatanexo_3 = New CLPTextBox.TextBoxEx
        Me.txtmatanexo_18 = New CLPTextBox.TextBoxEx
        Me.txtmatanexo_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx86 = New CLPLabel.LabelEx
        Me.LabelEx85 = New CLPLabel.LabelEx
        Me.LabelEx84 = New CLPLabel.LabelEx
        Me.LabelEx83 = New CLPLabel.LabelEx
        Me.LabelEx82 = New CLPLabel.LabelEx
        Me.LabelEx81 = New CLPLabel.LabelEx
        Me.LabelEx79 = New CLPLabel.LabelEx
        Me.txtmatanexo_15 = New CLPTextBox.TextBoxEx
        Me.txtmatanexo_13 = New CLPTextBox.TextBoxEx
        Me.LabelEx78 = New CLPLabel.LabelEx
        Me.LabelEx76 = New CLPLabel.LabelEx
        Me.LabelEx75 = New CLPLabel.LabelEx
        Me.LabelEx74 = New CLPLabel.LabelEx
        Me.LabelEx72 = New CLPLabel.LabelEx
        Me.LabelEx71 = New CLPLabel.LabelEx
        Me.txtmatanexo_20 = New CLPTextBox.TextBoxEx
        Me.LabelIva = New CLPLabel.LabelEx
        Me.txtmatanexo_16 = New CLPTextBox.TextBoxEx
        Me.cmbmatanexo_4 = New CLPComboBox.ComboBoxEx
        Me.cmbmatanexo_6 = New CLPComboBox.ComboBoxEx
        Me.cmbmatanexo_5 = New CLPComboBox.ComboBoxEx
        Me.LabelEx45 = New CLPLabel.LabelEx
        Me.txtmatanexo_19 = New CLPTextBox.TextBoxEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.LabelEx80 = New CLPLabel.LabelEx
        Me.proveedor3_1 = New CLPTextBox.TextBoxEx
        Me.txtmatanexo_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.txtmatanexo_17 = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.txtmatanexo_12 = New CLPTextBox.TextBoxEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.txtmatanexo_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.txtmatanexo_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.txtmatanexo_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.txtmatanexo_7 = New CLPTextBox.TextBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.txtmatanexo_1 = New CLPTextBox.TextBoxEx
        Me.cmbmatanexo_11 = New CLPComboBox.ComboBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.txtmatanexo_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx90 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.txtrlmatpro_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx97 = New CLPLabel.LabelEx
        Me.LabelEx89 = New CLPLabel.LabelEx
        Me.txtrlmatpro_3 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarProveedor_Material = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx73 = New CLPLabel.LabelEx
        Me.proveedor_1 = New CLPTextBox.TextBoxEx
        Me.txtrlmatpro_2 = New CLPTextBox.TextBoxEx
        Me.txtrlmatpro_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx88 = New CLPLabel.LabelEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.txtrlmatpro_4 = New CLPTextBox.TextBoxEx
        Me.txtrlmatpro_1 = New CLPTextBox.TextBoxEx
        Me.txtrlmatpro_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtmatalmacen_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.chkmatalmacen_9 = New CLPCheckBox.CheckBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.Almacen_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.chkmatalmacen_8 = New CLPCheckBox.CheckBoxEx
        Me.chkmatalmacen_7 = New CLPCheckBox.CheckBoxEx
        Me.chkmatalmacen_6 = New CLPCheckBox.CheckBoxEx
        Me.chkmatalmacen_5 = New CLPCheckBox.CheckBoxEx
        Me.almacen_1 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarAlmacen_Material = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx77 = New CLPLabel.LabelEx
        Me.txtmatalmacen_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx98 = New CLPLabel.LabelEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.txtmatalmacen_4 = New CLPTextBox.TextBoxEx
        Me.txtmatalmacen_3 = New CLPTextBox.TextBoxEx
        Me.txtmatalmacen_1 = New CLPTextBox.TextBoxEx
        Me.txtmatalmacen_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage6 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage7 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage8 = New Janus.Windows.UI.Tab.UITabPage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnKitVenta = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btnproveedortaller = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnTalla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMTHerramientaBuscar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMTNuevo = New System.Windows.Forms.ToolStripMenuItem
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.text_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.text_4 = New CLPComboBox.ComboBoxEx
        Me.UiTabPage9 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtrlmatcli_13 = New CLPTextBox.TextBoxEx
        Me.lbldescsigno = New CLPLabel.LabelEx
        Me.lbldesc = New CLPLabel.LabelEx
        Me.LabelEx44 = New CLPLabel.LabelEx
        Me.txtrlmatcli_8 = New CLPDateTimePicker.DateTimePickerEx
        Me.proveedor_2 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_10 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_12 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_11 = New CLPTextBox.TextBoxEx
        Me.LabelEx43 = New CLPLabel.LabelEx
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelEx55 = New CLPLabel.LabelEx
        Me.txtTotalVenta = New CLPTextBox.TextBoxEx
        Me.txtTotalGenerico = New CLPTextBox.TextBoxEx
        Me.txtTotalProveedor = New CLPTextBox.TextBoxEx
        Me.txtPrecioVenta = New CLPTextBox.TextBoxEx
        Me.txtPrecioGenerico = New CLPTextBox.TextBoxEx
        Me.txtPrecioProveedor = New CLPTextBox.TextBoxEx
        Me.RbtnVenta = New System.Windows.Forms.RadioButton
        Me.RbtnProveedor = New System.Windows.Forms.RadioButton
        Me.tIncProveedor = New CLPTextBox.TextBoxEx
        Me.tIncVenta = New CLPTextBox.TextBoxEx
        Me.RbtnGenerico = New System.Windows.Forms.RadioButton
        Me.tIncGenerico = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_9 = New CLPTextBox.TextBoxEx
        Me.lblProveedor = New CLPLabel.LabelEx
        Me.LabelEx29 = New CLPLabel.LabelEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.txtrlmatcli_5 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_7 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.LabelEx96 = New CLPLabel.LabelEx
        Me.Cliente_1 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx93 = New CLPLabel.LabelEx
        Me.txtrlmatcli_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx94 = New CLPLabel.LabelEx
        Me.LabelEx95 = New CLPLabel.LabelEx
        Me.LabelEx91 = New CLPLabel.LabelEx
        Me.txtrlmatcli_6 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_3 = New CLPTextBox.TextBoxEx
        Me.txtrlmatcli_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx92 = New CLPLabel.LabelEx
        Me.txtrlmatcli_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage10 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.txtmatalternativo_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.txtmatalternativo_3 = New CLPTextBox.TextBoxEx
        Me.txtmatalternativo_2 = New CLPTextBox.TextBoxEx
        Me.txtmatalternativo_1 = New CLPTextBox.TextBoxEx
        Me.txtmatalternativo_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage11 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.txtmatidioma_3 = New CLPTextBox.TextBoxEx
        Me.cmbmatidioma_2 = New CLPComboBox.ComboBoxEx
        Me.txtmatidioma_1 = New CLPTextBox.TextBoxEx
        Me.txtmatidioma_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage12 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx38 = New CLPLabel.LabelEx
        Me.LabelEx37 = New CLPLabel.LabelEx
        Me.txtmatespecificacion_3 = New CLPTextBox.TextBoxEx
        Me.txtmatespecificacion_2 = New CLPTextBox.TextBoxEx
        Me.txtmatespecificacion_1 = New CLPTextBox.TextBoxEx
        Me.txtmatespecificacion_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage13 = New Janus.Windows.UI.Tab.UITabPage
        Me.text_5 = New CLPCheckBox.CheckBoxEx
        Me.text_6 = New CLPCheckBox.CheckBoxEx
        Me.text_7 = New CLPCheckBox.CheckBoxEx
        Me.text_8 = New CLPCheckBox.CheckBoxEx
        Me.text_9 = New CLPCheckBox.CheckBoxEx
        Me.UiTabPage14 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtmatestructura_5 = New CLPTextBox.TextBoxEx
        Me.txtmatestructura_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.LabelEx57 = New CLPLabel.LabelEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.cmbmatestructura_3 = New CLPComboBox.ComboBoxEx
        Me.txtmatestructura_2 = New CLPTextBox.TextBoxEx
        Me.txtmatestructura_1 = New CLPTextBox.TextBoxEx
        Me.txtmatestructura_0 = New CLPTextBox.TextBoxEx
        Me.BtnCaracteristicasMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMCarMat = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TLSNueva = New System.Windows.Forms.ToolStripMenuItem
        Me.TLSEliminar = New System.Windows.Forms.ToolStripMenuItem
        Me.TLSEditar = New System.Windows.Forms.ToolStripMenuItem
        Me.TLSRefrescar = New System.Windows.Forms.ToolStripMenuItem
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.BtnGenerarReferencia = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage15 = New Janus.Windows.UI.Tab.UITabPage
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtmattalcol_14 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_13 = New CLPTextBox.TextBoxEx
        Me.talla_2 = New CLPTextBox.TextBoxEx
        Me.talla_1 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_2 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_7 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_6 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_5 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx46 = New CLPLabel.LabelEx
        Me.cmbmattalcol_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx42 = New CLPLabel.LabelEx
        Me.LabelEx41 = New CLPLabel.LabelEx
        Me.LabelEx56 = New CLPLabel.LabelEx
        Me.LabelEx47 = New CLPLabel.LabelEx
        Me.LabelEx40 = New CLPLabel.LabelEx
        Me.LabelEx39 = New CLPLabel.LabelEx
        Me.txtmattalcol_1 = New CLPTextBox.TextBoxEx
        Me.txtmattalcol_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage16 = New Janus.Windows.UI.Tab.UITabPage
        Me.mtrtipo_2 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_8 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_7 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_6 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx53 = New CLPLabel.LabelEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.LabelEx52 = New CLPLabel.LabelEx
        Me.BtnmtrtipoPartidas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.proveedortaller_1 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_4 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtmatpartida_2 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_1 = New CLPTextBox.TextBoxEx
        Me.txtmatpartida_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx49 = New CLPLabel.LabelEx
        Me.LabelEx54 = New CLPLabel.LabelEx
        Me.LabelEx50 = New CLPLabel.LabelEx
        Me.LabelEx48 = New CLPLabel.LabelEx
        Me.BtnGenerarCodeBar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage17 = New Janus.Windows.UI.Tab.UITabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BtnGenEti = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TxtFinEti = New CLPTextBox.TextBoxEx
        Me.TxtIniEti = New CLPTextBox.TextBoxEx
        Me.RBFinEti = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.txtmatetiquetas_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx60 = New CLPLabel.LabelEx
        Me.LabelEx59 = New CLPLabel.LabelEx
        Me.txtmatetiquetas_2 = New CLPTextBox.TextBoxEx
        Me.txtmatetiquetas_1 = New CLPTextBox.TextBoxEx
        Me.txtmatetiquetas_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx58 = New CLPLabel.LabelEx
        Me.btnEt73 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt72 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt71 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt63 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt62 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt61 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt53 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt52 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt51 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt43 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt42 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt41 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt33 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt32 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt31 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt23 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt22 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt21 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt13 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt12 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEt11 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LabelEx61 = New CLPLabel.LabelEx
        Me.chkmattalcol_15 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_16 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_17 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_18 = New CLPCheckBox.CheckBoxEx
        Me.chkmattalcol_19 = New CLPCheckBox.CheckBoxEx
        Me.txtmattalcol_8 = New CLPTextBox.TextBoxEx
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.talla_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx62 = New CLPLabel.LabelEx
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMrpFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage3.SuspendLayout()
        CType(Me.BtnBuscarProveedor_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage4.SuspendLayout()
        CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnKitVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btnproveedortaller, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMTHerramientaBuscar.SuspendLayout()
        Me.UiTabPage9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.UiTabPage10.SuspendLayout()
        Me.UiTabPage11.SuspendLayout()
        Me.UiTabPage12.SuspendLayout()
        Me.UiTabPage14.SuspendLayout()
        CType(Me.BtnCaracteristicasMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCarMat.SuspendLayout()
        CType(Me.BtnGenerarReferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage15.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage16.SuspendLayout()
        CType(Me.BtnmtrtipoPartidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGenerarCodeBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage17.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BtnGenEti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEt11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnGenerarReferencia)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx33)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ShapeContainer5)
        Me.SplitContainer2.SplitterDistance = 120
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 613)
        Me.SplitContainer3.SplitterDistance = 220
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 220)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 220)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage15)
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Controls.Add(Me.UiTabPage4)
        Me.JTab.Controls.Add(Me.UiTabPage5)
        Me.JTab.Controls.Add(Me.UiTabPage6)
        Me.JTab.Controls.Add(Me.UiTabPage7)
        Me.JTab.Controls.Add(Me.UiTabPage8)
        Me.JTab.Controls.Add(Me.UiTabPage9)
        Me.JTab.Controls.Add(Me.UiTabPage10)
        Me.JTab.Controls.Add(Me.UiTabPage11)
        Me.JTab.Controls.Add(Me.UiTabPage12)
        Me.JTab.Controls.Add(Me.UiTabPage13)
        Me.JTab.Controls.Add(Me.UiTabPage14)
        Me.JTab.Controls.Add(Me.UiTabPage16)
        Me.JTab.Controls.Add(Me.UiTabPage17)
        Me.JTab.Size = New System.Drawing.Size(972, 389)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage15, Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage5, Me.UiTabPage6, Me.UiTabPage7, Me.UiTabPage8, Me.UiTabPage9, Me.UiTabPage10, Me.UiTabPage11, Me.UiTabPage12, Me.UiTabPage13, Me.UiTabPage14, Me.UiTabPage16, Me.UiTabPage17})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Visible = False
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage17, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage16, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage14, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage13, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage12, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage11, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage10, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage9, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage8, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage7, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage6, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage5, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage15, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(892, 362)
        Me.btnCancelar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnCancelar.StateNormal.Border.Rounding = 4
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(819, 362)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(735, 362)
        Me.btnNuevaRela.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNuevaRela.StateNormal.Border.Rounding = 4
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.BtnGenerarCodeBar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.BtnCaracteristicasMaterial)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnAvisos, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnAceptar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnCerrar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnNuevo, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEditar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEliminar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimirCuadricula, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimir, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnGuardar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.BtnCaracteristicasMaterial, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.BtnGenerarCodeBar, 0)
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnImprimirCuadricula
        '
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
