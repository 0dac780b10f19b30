Partial Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Public WithEvents GC As DevExpress.XtraGrid.GridControl
    Public WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LV As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents JTab As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents GBSifth As System.Windows.Forms.GroupBox
    Friend WithEvents BtnSifth_InicioDiaTurno As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnSifth_BorrarVenta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBorrarLinea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCobrar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBuscarClientes As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBuscarArticulos As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnControl As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnShift As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtTotal As CLPTextBox.TextBoxEx
    Friend WithEvents GBControl As System.Windows.Forms.GroupBox
    Friend WithEvents BtnControl_TraspasoTiendas As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnControl_RecepcionMercancias As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnControl_DiaroCaja As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnControl_ArqueoCierre As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnControl_DesgloseVenta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTotalPta As CLPTextBox.TextBoxEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnConfiguracion As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnSalida As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnEntrada As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents txtRazonSocial As CLPTextBox.TextBoxEx
    Friend WithEvents txtNombre As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCliente_AlVenta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtContador As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents cmbTipIva As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents btnAceptar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCancelar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtCaducidad As CLPTextBox.TextBoxEx

    'Requerido por el Diseñador de Windows Forms: la venta (pestaña TPV), la configuración y el movimiento de caja.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnEntrada = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnSalida = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TbtnDevolucion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnConfiguracion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnAcercaDe = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.JTab = New Janus.Windows.UI.Tab.UITab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GBSifth = New System.Windows.Forms.GroupBox
        Me.BtnSifth_InicioDiaTurno = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnSifth_BorrarVenta = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnVendedorNuevo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBControl = New System.Windows.Forms.GroupBox
        Me.BtnControl_TraspasoTiendas = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnControl_RecepcionMercancias = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnControl_DiaroCaja = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnControl_ArqueoCierre = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnControl_DesgloseVenta = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnBorrarLinea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnCobrar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnBuscarClientes = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnBuscarArticulos = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnControl = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnShift = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnVale = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnVerVales = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnDevolucion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTotal = New CLPTextBox.TextBoxEx
        Me.txtTotalPta = New CLPTextBox.TextBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.txt_ImpVale = New CLPTextBox.TextBoxEx
        Me.idPersonal = New CLPTextBox.TextBoxEx
        Me.desPersonal = New CLPTextBox.TextBoxEx
        Me.TxtEstadoTurno = New CLPTextBox.TextBoxEx
        Me.LblEstadoAbierta = New CLPLabel.LabelEx
        Me.LblEstadoCerrada = New CLPLabel.LabelEx
        Me.GBVendedor = New System.Windows.Forms.GroupBox
        Me.LblVendedor = New CLPLabel.LabelEx
        Me.LblApertura = New CLPLabel.LabelEx
        Me.LblCierre = New CLPLabel.LabelEx
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.GBInfo = New System.Windows.Forms.GroupBox
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnCerrarInfo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TextBoxEx1 = New CLPTextBox.TextBoxEx
        Me.TextBoxEx2 = New CLPTextBox.TextBoxEx
        Me.TextBoxEx3 = New CLPTextBox.TextBoxEx
        Me.TextBoxEx10 = New CLPTextBox.TextBoxEx
        Me.TextBoxEx11 = New CLPTextBox.TextBoxEx
        Me.TextBoxEx12 = New CLPTextBox.TextBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txtNombre = New CLPTextBox.TextBoxEx
        Me.txtRazonSocial = New CLPTextBox.TextBoxEx
        Me.BtnBuscarCliente_AlVenta = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx46 = New CLPLabel.LabelEx
        Me.txtContador = New CLPTextBox.TextBoxEx
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.cmbTipIva = New CLPComboBox.ComboBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.txtCaducidad = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.txtNombreTienda = New CLPTextBox.TextBoxEx
        Me.btnAceptar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBTipMovimiento = New System.Windows.Forms.GroupBox
        Me.rbEntrada = New System.Windows.Forms.RadioButton
        Me.rbSalida = New System.Windows.Forms.RadioButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.txtCantMovimiento = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.txtMotivo = New CLPTextBox.TextBoxEx
        Me.lblFormaPago = New CLPLabel.LabelEx
        Me.cmbTipFormaPago = New CLPComboBox.ComboBoxEx
        Me.lblConceptoCobro = New CLPLabel.LabelEx
        Me.cmbTipConceptoCobro = New CLPComboBox.ComboBoxEx
        Me.lblConceptoPago = New CLPLabel.LabelEx
        Me.cmbTipConceptoPago = New CLPComboBox.ComboBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.btnAceptarMovimiento = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnCancelarMovimiento = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SuspendLayout()
        '
        'KryptonPanelToolBarFicha: entrada y salida de caja, devolución de la línea, configuración, acerca de
        '
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(1000, 36)
        Colocar(Me.TBtnEntrada, "TBtnEntrada", "ENTRADA", Me.KryptonPanelToolBarFicha, 4, 4, 110, 28)
        Colocar(Me.TBtnSalida, "TBtnSalida", "SALIDA", Me.KryptonPanelToolBarFicha, 118, 4, 110, 28)
        Colocar(Me.TbtnDevolucion, "TbtnDevolucion", "Devolver línea", Me.KryptonPanelToolBarFicha, 232, 4, 120, 28)
        Colocar(Me.TBtnConfiguracion, "TBtnConfiguracion", "Configuración", Me.KryptonPanelToolBarFicha, 356, 4, 120, 28)
        Colocar(Me.TBtnAcercaDe, "TBtnAcercaDe", "Acerca de", Me.KryptonPanelToolBarFicha, 480, 4, 100, 28)
        '
        'JTab: TPV, CONFIGURACION y MOVIMIENTO, buscadas por su clave
        '
        Me.JTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JTab.Name = "JTab"
        Me.UiTabPage1.Key = "TPV" : Me.UiTabPage1.Name = "UiTabPage1" : Me.UiTabPage1.Text = "TPV"
        Me.UiTabPage2.Key = "CONFIGURACION" : Me.UiTabPage2.Name = "UiTabPage2" : Me.UiTabPage2.Text = "CONFIGURACIÓN"
        Me.UiTabPage3.Key = "MOVIMIENTO" : Me.UiTabPage3.Name = "UiTabPage3" : Me.UiTabPage3.Text = "MOVIMIENTO"
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3})
        '
        'Pestaña TPV: arriba las líneas del ticket, abajo los botones de la venta y el total
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 600)
        Me.SplitContainer1.SplitterDistance = 330
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.UiTabPage1.Controls.Add(Me.SplitContainer1)
        Me.GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GC.Name = "GC"
        Me.GC.MainView = Me.GV
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LV})
        Me.GV.GridControl = Me.GC
        Me.GV.Name = "GV"
        Me.GV.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.LV.GridControl = Me.GC
        Me.SplitContainer1.Panel1.Controls.Add(Me.GC)
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Size = New System.Drawing.Size(1000, 266)
        Me.SplitContainer2.SplitterDistance = 560
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer3.Size = New System.Drawing.Size(560, 266)
        Me.SplitContainer3.SplitterDistance = 84
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Panel1.Controls.Add(Me.PanelControl1)
        Colocar(Me.btnBuscarArticulos, "btnBuscarArticulos", "Artículos", Me.PanelControl1, 4, 4, 100, 34)
        Colocar(Me.btnBuscarClientes, "btnBuscarClientes", "Clientes", Me.PanelControl1, 108, 4, 100, 34)
        Colocar(Me.btnBorrarLinea, "btnBorrarLinea", "Borrar línea", Me.PanelControl1, 212, 4, 100, 34)
        Colocar(Me.btnVale, "btnVale", "Vale", Me.PanelControl1, 316, 4, 100, 34)
        Colocar(Me.btnVerVales, "btnVerVales", "Ver vales", Me.PanelControl1, 420, 4, 100, 34)
        Colocar(Me.BtnShift, "BtnShift", "Turno", Me.PanelControl1, 4, 42, 100, 34)
        Me.BtnShift.Tag = "GBSifth"
        Colocar(Me.BtnControl, "BtnControl", "Control", Me.PanelControl1, 108, 42, 100, 34)
        Me.BtnControl.Tag = "GBControl"
        Colocar(Me.KryptonButton3, "KryptonButton3", "Ocultar", Me.PanelControl1, 212, 42, 100, 34)
        Colocar(Me.BtnDevolucion, "BtnDevolucion", "Devolución", Me.PanelControl1, 316, 42, 100, 34)
        Colocar(Me.BtnVendedorNuevo, "BtnVendedorNuevo", "Vendedor", Me.PanelControl1, 420, 42, 100, 34)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Panel2.Controls.Add(Me.PanelControl2)
        Colocar(Me.GBSifth, "GBSifth", "Turno", Me.PanelControl2, 4, 0, 250, 90)
        Colocar(Me.BtnSifth_InicioDiaTurno, "BtnSifth_InicioDiaTurno", "Inicio día / turno", Me.GBSifth, 6, 16, 238, 32)
        Colocar(Me.BtnSifth_BorrarVenta, "BtnSifth_BorrarVenta", "Borrar venta", Me.GBSifth, 6, 52, 238, 32)
        Me.GBSifth.Visible = False
        Colocar(Me.GBControl, "GBControl", "Control", Me.PanelControl2, 258, 0, 290, 130)
        Colocar(Me.BtnControl_DiaroCaja, "BtnControl_DiaroCaja", "Diario de caja", Me.GBControl, 6, 16, 136, 32)
        Colocar(Me.BtnControl_ArqueoCierre, "BtnControl_ArqueoCierre", "Arqueo y cierre", Me.GBControl, 146, 16, 136, 32)
        Colocar(Me.BtnControl_DesgloseVenta, "BtnControl_DesgloseVenta", "Desglose venta", Me.GBControl, 6, 52, 136, 32)
        Colocar(Me.BtnControl_RecepcionMercancias, "BtnControl_RecepcionMercancias", "Recepción mercancía", Me.GBControl, 146, 52, 136, 32)
        Colocar(Me.BtnControl_TraspasoTiendas, "BtnControl_TraspasoTiendas", "Traspaso tiendas", Me.GBControl, 6, 88, 136, 32)
        Me.GBControl.Visible = False
        Colocar(Me.Label1, "Label1", "TOTAL €", Me.SplitContainer2.Panel2, 8, 8, 90, 24)
        Colocar(Me.txtTotal, "txtTotal", "0", Me.SplitContainer2.Panel2, 100, 4, 160, 30)
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.ReadOnly = True
        Colocar(Me.Label2, "Label2", "Pesetas", Me.SplitContainer2.Panel2, 8, 42, 90, 20)
        Colocar(Me.txtTotalPta, "txtTotalPta", "0", Me.SplitContainer2.Panel2, 100, 40, 160, 22)
        Me.txtTotalPta.ReadOnly = True
        Colocar(Me.LabelEx7, "LabelEx7", "Importe vale", Me.SplitContainer2.Panel2, 8, 70, 90, 20)
        Colocar(Me.txt_ImpVale, "txt_ImpVale", "", Me.SplitContainer2.Panel2, 100, 68, 160, 22)
        Colocar(Me.Label3, "Label3", "Vendedor", Me.SplitContainer2.Panel2, 8, 98, 90, 20)
        Colocar(Me.idPersonal, "idPersonal", "", Me.SplitContainer2.Panel2, 100, 96, 40, 22)
        Me.idPersonal.ReadOnly = True
        Colocar(Me.desPersonal, "desPersonal", "", Me.SplitContainer2.Panel2, 144, 96, 200, 22)
        Me.desPersonal.ReadOnly = True
        Colocar(Me.Label4, "Label4", "Turno", Me.SplitContainer2.Panel2, 8, 126, 90, 20)
        Colocar(Me.TxtEstadoTurno, "TxtEstadoTurno", "", Me.SplitContainer2.Panel2, 100, 124, 24, 22)
        Colocar(Me.LblEstadoAbierta, "LblEstadoAbierta", "ABIERTO", Me.SplitContainer2.Panel2, 130, 126, 100, 20)
        Colocar(Me.LblEstadoCerrada, "LblEstadoCerrada", "CERRADO", Me.SplitContainer2.Panel2, 130, 126, 100, 20)
        Colocar(Me.btnCobrar, "btnCobrar", "COBRAR", Me.SplitContainer2.Panel2, 270, 4, 140, 58)
        Me.btnCobrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        '
        'GBVendedor: la lista del personal para elegir el vendedor del turno
        '
        Colocar(Me.GBVendedor, "GBVendedor", "Vendedor", Me, 200, 120, 560, 300)
        Colocar(Me.LblVendedor, "LblVendedor", "Seleccione el vendedor", Me.GBVendedor, 8, 16, 400, 20)
        Colocar(Me.LblApertura, "LblApertura", "Seleccione el vendedor que abre la caja", Me.GBVendedor, 8, 16, 400, 20)
        Colocar(Me.LblCierre, "LblCierre", "Seleccione el vendedor que cierra la caja", Me.GBVendedor, 8, 16, 400, 20)
        Colocar(Me.GridControl1, "GridControl1", "", Me.GBVendedor, 8, 40, 544, 250)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.LayoutView1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.GBVendedor.Visible = False
        '
        'GBInfo: el estado del programa (Acerca de)
        '
        Colocar(Me.GBInfo, "GBInfo", "Acerca de", Me, 300, 120, 380, 240)
        Colocar(Me.LabelEx13, "LabelEx13", "Programa", Me.GBInfo, 8, 20, 110, 20)
        Colocar(Me.TextBoxEx1, "TextBoxEx1", "TPV", Me.GBInfo, 120, 18, 240, 20)
        Colocar(Me.LabelEx14, "LabelEx14", "Versión", Me.GBInfo, 8, 44, 110, 20)
        Colocar(Me.TextBoxEx2, "TextBoxEx2", Application.ProductVersion, Me.GBInfo, 120, 42, 240, 20)
        Colocar(Me.LabelEx20, "LabelEx20", "Tienda", Me.GBInfo, 8, 68, 110, 20)
        Colocar(Me.TextBoxEx3, "TextBoxEx3", "", Me.GBInfo, 120, 66, 240, 20)
        Colocar(Me.LabelEx21, "LabelEx21", "Equipo", Me.GBInfo, 8, 92, 110, 20)
        Colocar(Me.TextBoxEx10, "TextBoxEx10", Environment.MachineName, Me.GBInfo, 120, 90, 240, 20)
        Colocar(Me.LabelEx22, "LabelEx22", "Usuario", Me.GBInfo, 8, 116, 110, 20)
        Colocar(Me.TextBoxEx11, "TextBoxEx11", Environment.UserName, Me.GBInfo, 120, 114, 240, 20)
        Colocar(Me.LabelEx23, "LabelEx23", "Fecha", Me.GBInfo, 8, 140, 110, 20)
        Colocar(Me.TextBoxEx12, "TextBoxEx12", Today.ToShortDateString, Me.GBInfo, 120, 138, 240, 20)
        Colocar(Me.Label5, "Label5", "", Me.GBInfo, 8, 164, 10, 10)
        Colocar(Me.Label6, "Label6", "", Me.GBInfo, 20, 164, 10, 10)
        Colocar(Me.KryptonPanel2, "KryptonPanel2", "", Me.GBInfo, 8, 184, 360, 44)
        Colocar(Me.btnCerrarInfo, "btnCerrarInfo", "Cerrar", Me.KryptonPanel2, 250, 6, 100, 30)
        Me.GBInfo.Visible = False
        '
        'Pestaña CONFIGURACION: cliente por defecto, contador, IVA, caducidad de los vales y tienda (CFGTPV)
        '
        Colocar(Me.LabelEx2, "LabelEx2", "Cliente", Me.UiTabPage2, 12, 20, 130, 20)
        Colocar(Me.txtNombre, "txtNombre", "", Me.UiTabPage2, 150, 18, 200, 22)
        Colocar(Me.txtRazonSocial, "txtRazonSocial", "", Me.UiTabPage2, 354, 18, 250, 22)
        Colocar(Me.BtnBuscarCliente_AlVenta, "BtnBuscarCliente_AlVenta", "...", Me.UiTabPage2, 608, 16, 30, 26)
        Colocar(Me.LabelEx46, "LabelEx46", "Contador", Me.UiTabPage2, 12, 52, 130, 20)
        Colocar(Me.txtContador, "txtContador", "", Me.UiTabPage2, 150, 50, 200, 22)
        Colocar(Me.BtnBuscarCfgContador, "BtnBuscarCfgContador", "...", Me.UiTabPage2, 354, 48, 30, 26)
        Colocar(Me.LabelEx16, "LabelEx16", "Tipo IVA", Me.UiTabPage2, 12, 84, 130, 20)
        Colocar(Me.cmbTipIva, "cmbTipIva", "", Me.UiTabPage2, 150, 82, 200, 22)
        Colocar(Me.LabelEx5, "LabelEx5", "Caducidad vale (días)", Me.UiTabPage2, 12, 116, 130, 20)
        Colocar(Me.txtCaducidad, "txtCaducidad", "", Me.UiTabPage2, 150, 114, 80, 22)
        Colocar(Me.LabelEx6, "LabelEx6", "Nombre tienda", Me.UiTabPage2, 12, 148, 130, 20)
        Colocar(Me.txtNombreTienda, "txtNombreTienda", "", Me.UiTabPage2, 150, 146, 200, 22)
        Colocar(Me.btnAceptar, "btnAceptar", "Aceptar", Me.UiTabPage2, 150, 186, 100, 32)
        Colocar(Me.btnCancelar, "btnCancelar", "Cancelar", Me.UiTabPage2, 254, 186, 100, 32)
        '
        'Pestaña MOVIMIENTO: entrada o salida de caja
        '
        Colocar(Me.GBTipMovimiento, "GBTipMovimiento", "Tipo", Me.UiTabPage3, 12, 10, 260, 48)
        Colocar(Me.rbEntrada, "rbEntrada", "Entrada", Me.GBTipMovimiento, 10, 18, 100, 22)
        Colocar(Me.rbSalida, "rbSalida", "Salida", Me.GBTipMovimiento, 130, 18, 100, 22)
        Colocar(Me.LabelEx1, "LabelEx1", "Cantidad", Me.UiTabPage3, 12, 70, 130, 20)
        Colocar(Me.txtCantMovimiento, "txtCantMovimiento", "", Me.UiTabPage3, 150, 68, 120, 22)
        Colocar(Me.LabelEx4, "LabelEx4", "Motivo", Me.UiTabPage3, 12, 100, 130, 20)
        Colocar(Me.txtMotivo, "txtMotivo", "", Me.UiTabPage3, 150, 98, 300, 22)
        Colocar(Me.lblFormaPago, "lblFormaPago", "Forma de pago", Me.UiTabPage3, 12, 130, 130, 20)
        Colocar(Me.cmbTipFormaPago, "cmbTipFormaPago", "", Me.UiTabPage3, 150, 128, 200, 22)
        Colocar(Me.lblConceptoCobro, "lblConceptoCobro", "Concepto cobro", Me.UiTabPage3, 12, 160, 130, 20)
        Colocar(Me.cmbTipConceptoCobro, "cmbTipConceptoCobro", "", Me.UiTabPage3, 150, 158, 200, 22)
        Colocar(Me.lblConceptoPago, "lblConceptoPago", "Concepto pago", Me.UiTabPage3, 12, 160, 130, 20)
        Colocar(Me.cmbTipConceptoPago, "cmbTipConceptoPago", "", Me.UiTabPage3, 150, 158, 200, 22)
        Colocar(Me.LabelEx3, "LabelEx3", "", Me.UiTabPage3, 12, 190, 300, 20)
        Colocar(Me.btnAceptarMovimiento, "btnAceptarMovimiento", "Aceptar", Me.UiTabPage3, 150, 220, 100, 32)
        Colocar(Me.btnCancelarMovimiento, "btnCancelarMovimiento", "Cancelar", Me.UiTabPage3, 254, 220, 100, 32)
        '
        'AlVenta_F_TPV
        '
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.JTab)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.GBVendedor.BringToFront()
        Me.GBInfo.BringToFront()
        Me.KeyPreview = True
        Me.Name = "AlVenta_F_TPV"
        Me.Text = "TPV"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>Pone el control en su contenedor con su nombre, texto, posición y tamaño.</summary>
    Private Sub Colocar(ByVal ctrl As System.Windows.Forms.Control, ByVal nombre As String, ByVal texto As String, ByVal padre As System.Windows.Forms.Control, ByVal x As Integer, ByVal y As Integer, ByVal ancho As Integer, ByVal alto As Integer)
        ctrl.Name = nombre
        ctrl.Text = texto
        ctrl.Location = New System.Drawing.Point(x, y)
        ctrl.Size = New System.Drawing.Size(ancho, alto)
        padre.Controls.Add(ctrl)
    End Sub
End Class
