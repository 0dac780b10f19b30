''' <summary>
''' The projects' record form (PREPryGestion's PryGestion_F_General) as the main window opens it from its list, and the action
''' forms of the treasury menu: other expenses (PREOtrosGastos), the quarter's VAT forecast (PREPrevIva), the treasury forecast (PREPrevTesoreria), the internal hourly cost (EvdeLia); the fixed assets' (PREInmovilizado) and loans' (EvdeLia) record forms;
''' the work reports' new task type (PREPartesTrabajo2's AddTipTarea); work orders: the record form (PREOrdenTrabajo), the quick work order (PRECrearOrdenTrabajo), work
''' orders to delivery notes (PREEAOrdenTrabajoAlbaran, NEGPrilaLin.OrdenTrabajoAlbaran); the loans' returns (PREDevolucion); all lines of a sales order to a project (PREAsignacionProyectos' frmAllToPry).
''' </summary>
<Collection("BaseDatosProyectos")>
Public Class ProyectosTests
    ''' <summary>
    ''' One BaseDatosProyectos instance is shared by every test class in the "BaseDatosProyectos"
    ''' collection, so rows a test inserts stay in the database for the tests that follow. That is
    ''' why tests seed under their own ids (7050, 7053, 7060, 7100, 7200…) and read counts or MAX
    ''' values at run time instead of fixed totals.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosProyectos

    ''' <summary>
    ''' xUnit passes the collection fixture in here. The tests use it for the permission table
    ''' (Seguridad) and for direct SQL (Ejecutar, Consultar).
    ''' </summary>
    Public Sub New(ByVal bd As BaseDatosProyectos)
        mBD = bd
    End Sub

    ' The record form as the main window opens it from its list.
    Private Function Abrir(Of T As PREFormFicha.FormFicha)(ByVal ficha As T, ByVal id As Integer) As T
        ' State and record id are set before CargaFormulario, so the load works in modify mode on
        ' that row. The fixture's permission table is passed fresh on each call, with a DataTable
        ' named after the security table.
        ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ' Show followed by DoEvents lets the queued Load and painting messages run, so the boxes
        ' hold the loaded record before the caller reads them. Returning T keeps the caller's
        ' concrete form type, so members such as tablaRel or TDBGridBTN need no cast.
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    ' The form's control of that name (its designer field).
    Private Shared Function Caja(ByVal f As Form, ByVal nombre As String) As Control
        ' Designer controls declared WithEvents are exposed in VB as properties over a hidden
        ' field, so they are found with GetProperty, public or not. An unknown name makes
        ' GetProperty return Nothing, and the GetValue call then throws.
        Return CType(f.GetType.GetProperty(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(f), Control)
    End Function

    ' December 2026 in the period's two date boxes.
    Private Shared Sub Diciembre(ByVal f As Form, ByVal desde As String, ByVal hasta As String)
        ' From 1 December to 31 December 2026, the period the seeded payroll and invoices fall in
        ' for the treasury and hourly-cost tests.
        CType(Caja(f, desde), DateTimePicker).Value = New Date(2026, 12, 1)
        CType(Caja(f, hasta), DateTimePicker).Value = New Date(2026, 12, 31)
    End Sub

    Private Shared Sub Pulsar(ByVal f As Form, ByVal boton As String)
        ' Calls the protected Control.OnClick through reflection, so the form's Click handlers run
        ' as if clicked. This works on any control, including the grid-shaped TDBGridBTN, and does
        ' not need it to be on screen.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Caja(f, boton), {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ProyectoGrabaUnClienteYCalculaSuEstadistica()
        ' A project of its own (other areas' seeds link their documents to projects 1 and 2): a sales line of 1210 and a
        ' purchase line of 400 linked to it, and two work reports of 6 and 4 hours.
        For Each sql As String In {"INSERT INTO PryGestion (idPryGestion, Nombre, NumOficial, FechaInicio, FechaFinPrevista, idTipPryGestion, DesarrolloBase, Bloqueado, idTipEstadoPry) VALUES (@p0, @p1, @p2, '2026-01-10', '2026-06-30', 1, 0, 0, 1)",
                                   "INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Total, idPryGestion) VALUES (@p0, @p2, '2026-01-15', 2, 1210, @p0)",
                                   "INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, DesLinea, Total) VALUES (@p0, @p0, @p1, 1210)",
                                   "INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, Descripcion, Total) VALUES (@p0 + 10, 7000, @p1, 400)",
                                   "INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idFaVentaLin) VALUES (@p0 + 10, @p0, 1, @p0)",
                                   "INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idFaCompraLin) VALUES (@p0 + 11, @p0, 1, @p0 + 10)",
                                   "INSERT INTO ParteTrabajo (idParteTrabajo, Horas, idPryGestion, Fecha, idPersonal, idTipTarea, idTarea) VALUES (@p0 + 10, '6', @p0, '2026-01-12', 1, 1, 1)",
                                   "INSERT INTO ParteTrabajo (idParteTrabajo, Horas, idPryGestion, Fecha, idPersonal, idTipTarea, idTarea) VALUES (@p0 + 11, '4', @p0, '2026-01-13', 1, 1, 1)"}
            ' Every statement gets the same three arguments: @p0 = 7050, @p1 = "Obra de prueba",
            ' @p2 = "PRY-7050". Statements that do not use some of them just ignore them. Derived
            ' ids such as @p0 + 10 = 7060 and @p0 + 11 = 7061 keep the line, relation and report
            ' rows apart. The purchase line hangs from purchase invoice 7000.
            BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, sql, 7050, "Obra de prueba", "PRY-7050")
        Next
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPryGestion.PryGestion_F_General, 7050)
                     Assert.Equal("Obra de prueba", Caja(ficha, "text_5").Text)
                     ' The customers relation is the one active on opening, so NuevaRelacion and
                     ' GrabarRelacion below act on RlPryCli.
                     Assert.Equal("rlprycli", ficha.tablaRel)
                     ' A new customer row: its id box and, beside it, the name the search shows (not saved).
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtrlprycli_2").Text = "2"
                     ' Only the id box feeds the saved row. The name box is filled the way the
                     ' search would fill it.
                     Caja(ficha, "cliente_1").Text = "Ana Torres"
                     ficha.GrabarRelacion()
                     ' Sales lines 1210, purchase lines 400, 10 hours of work reports.
                     Pulsar(ficha, "BtnMostarEstadistica")
                     ' The statistic is sales minus purchases, 1210 − 400 = 810, and the hours are
                     ' 6 + 4 = 10. Both are compared as the exact text the boxes show.
                     Assert.Equal("810", Caja(ficha, "txtTotFL").Text)
                     Assert.Equal("10", Caja(ficha, "txtHorasImputadas").Text)
                     ficha.Close()
                 End Sub)
        ' Checked in the database after the form has closed: exactly one RlPryCli row links
        ' project 7050 and customer 2, so the save did not duplicate it.
        Assert.Equal(1, CInt(BaseDatosProyectos.Dato("SELECT COUNT(*) FROM RlPryCli WHERE idPryGestion = @p0 AND idCliente = @p1", 7050, 2)))
    End Sub

    <Fact>
    Public Sub OtrosGastosGrabaUnGastoNuevo()
        EnHiloUI(Sub()
                     Dim f As New PREOtrosGastos.EA_OtrosGastos_T_General
                     f.Show()
                     Application.DoEvents()
                     Pulsar(f, "BtnNewGasto")
                     ' The proposed id is MAX(idOtrosGastos) + 1, read from the database while the
                     ' form is open. Earlier tests that added expenses move this value, so it is
                     ' not fixed.
                     Assert.Equal(CStr(CInt(BaseDatosProyectos.Dato("SELECT MAX(idOtrosGastos) FROM OtrosGastos")) + 1), Caja(f, "txtOtrosGastos_0").Text)
                     Caja(f, "txtOtrosGastos_1").Text = "Gestoría"
                     ' Typed with a decimal comma, as a user enters it. The saved Importe must
                     ' come back as 120.5.
                     Caja(f, "txtOtrosGastos_2").Text = "120,5"
                     Caja(f, "txtOtrosGastos_4").Text = "1"
                     Caja(f, "txtOtrosGastos_6").Text = "1"
                     Pulsar(f, "BtnNewGastoOK")
                     f.Close()
                 End Sub)
        ' The row is found by its description because the id is not carried out of the form.
        Assert.Equal(120.5, CDbl(BaseDatosProyectos.Dato("SELECT Importe FROM OtrosGastos WHERE desOtrosGastos = @p0", "Gestoría")))
    End Sub
    <Fact>
    Public Sub PrevisionIvaDelTrimestreSeGuardaComoOtroGasto()
        ' The VAT to pay is sales VAT less purchase VAT: the third quarter holds only a purchase invoice (420 to deduct),
        ' the fourth the seeded and earlier tests' invoices.
        Dim aPagar As Double = CDbl(BaseDatosProyectos.Dato("SELECT SUM(IvaEuros) FROM FaVenta WHERE Fecha BETWEEN '2026-10-01' AND '2026-12-31'")) -
                               CDbl(BaseDatosProyectos.Dato("SELECT SUM(IvaEuros) FROM FaCompra WHERE Fecha BETWEEN '2026-10-01' AND '2026-12-31'"))
        ' A positive amount is needed because the button that saves it as an expense is only
        ' expected to be enabled for a positive total.
        Assert.True(aPagar > 0)
        EnHiloUI(Sub()
                     Dim f As New PREPrevIva.EA_PrevIva_T_General
                     f.Show()
                     Application.DoEvents()
                     Caja(f, "cmbTrimestre").Text = "3er TRIMESTRE"
                     Caja(f, "cmbAnyo").Text = "2026"
                     Pulsar(f, "Btn_Calcular")
                     ' The third quarter yields 0 − 420 = −420. With a negative total,
                     ' BtnOtrosGastos stays disabled.
                     Assert.Equal("-420", Caja(f, "txtTotal").Text)
                     Assert.False(Caja(f, "BtnOtrosGastos").Enabled)
                     Caja(f, "cmbTrimestre").Text = "4º TRIMESTRE"
                     Pulsar(f, "Btn_Calcular")
                     ' Compared to two decimal places, since the box shows the amount rounded
                     ' while aPagar is the raw difference of sums.
                     Assert.Equal(aPagar, CDbl(Caja(f, "txtTotal").Text), 2)
                     Assert.True(Caja(f, "BtnOtrosGastos").Enabled)
                     ' BtnOtrosGastos prepares the expense and Btn_ok saves it. The row is then
                     ' looked up by the "IVA DEL 4º TRIMESTRE" description prefix.
                     Pulsar(f, "BtnOtrosGastos")
                     Pulsar(f, "Btn_ok")
                     f.Close()
                 End Sub)
        Assert.Equal(aPagar, CDbl(BaseDatosProyectos.Dato("SELECT Importe FROM OtrosGastos WHERE desOtrosGastos LIKE @p0", "IVA DEL 4º TRIMESTRE%")), 2)
    End Sub
    <Fact>
    Public Sub PrevisionTesoreriaSumaCobrosPagosYNominasDelBanco()
        EnHiloUI(Sub()
                     Dim f As New PREPrevTesoreria.EA_PrevTesoreria_T_General
                     f.Show()
                     Application.DoEvents()
                     Caja(f, "cmbBancoPropio").Text = "Banco Norte"
                     Diciembre(f, "FeInicioV", "FeFinV")
                     Pulsar(f, "BtnFiltrar")
                     ' All three figures are compared as exact text, so the boxes must show whole
                     ' numbers with no thousands point or decimals for the December 2026 range and
                     ' the "Banco Norte" bank.
                     Assert.Equal("1210", Caja(f, "txtCobroP").Text)
                     Assert.Equal("484", Caja(f, "txtPagosP").Text)
                     Assert.Equal("1500", Caja(f, "txtNominas").Text)
                     f.Close()
                 End Sub)
    End Sub
    <Fact>
    Public Sub PrevisionTesoreriaCuentaUnCobroConSuBancoPropio()
        ' A collection as the collection form (PREGstCobro) and the generated ones (NEGPrilaLin) store it: the company bank in idBancoPropio.
        BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, "INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaVencimiento, idCliente, RazonSocial, idBancoPropio, idTipSituacionCobro, Importe) VALUES (7060, -1, '15/03/2027', 1, @p0, 1, 0, 333)", "Construcciones Lema")
        EnHiloUI(Sub()
                     Dim f As New PREPrevTesoreria.EA_PrevTesoreria_T_General
                     f.Show()
                     Application.DoEvents()
                     Caja(f, "cmbBancoPropio").Text = "Banco Norte"
                     ' Both ends on 15 March 2027, so the one-day range picks up the inserted due
                     ' date, whose Importe is 333.
                     CType(Caja(f, "FeInicioV"), DateTimePicker).Value = New Date(2027, 3, 15)
                     CType(Caja(f, "FeFinV"), DateTimePicker).Value = New Date(2027, 3, 15)
                     Pulsar(f, "BtnFiltrar")
                     Assert.Equal("333", Caja(f, "txtCobroP").Text)
                     f.Close()
                 End Sub)
    End Sub
    <Fact>
    Public Sub ContratoDeMantenimientoMuestraSusHorasRestantesAlEntrarEnSuFila()
        For Each sql As String In {"INSERT INTO PryGestion (idPryGestion, Nombre, NumOficial, FechaInicio, idTipPryGestion, DesarrolloBase, Bloqueado, idTipEstadoPry) VALUES (@p0, @p1, @p2, '2026-01-10', 1, 0, 0, 1)",
                                   "INSERT INTO PryContratoMantenimiento (idPryContratoMantenimiento, idPryGestion, Horas, HorasGastadas) VALUES (@p0, @p0, 40, 12.5)",
                                   "INSERT INTO PryContratoMantenimiento (idPryContratoMantenimiento, idPryGestion, Horas, HorasGastadas) VALUES (@p0 + 1, @p0, 20, 5)"}
            ' Each statement gets @p0 = 7061, @p1 = "Mantenimiento", @p2 = "PRY-7061". The
            ' contracts are 7061 (40 hours, 12.5 spent) and 7062 (20 hours, 5 spent).
            BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, sql, 7061, "Mantenimiento", "PRY-7061")
        Next
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREPryGestion.PryGestion_F_General, 7061)
                     ' Row 3 of the relation button grid, clicked, switches the form to the
                     ' maintenance contracts relation, as the tablaRel check confirms.
                     ficha.TDBGridBTN.Row = 3
                     Pulsar(ficha, "TDBGridBTN")
                     Assert.Equal("prycontratomantenimiento", ficha.tablaRel)
                     ' The second contract's row entered: 20 hours less 5 spent, with no HorasRestantes stored.
                     ficha.TDBGrid1.Row = 1
                     Assert.Equal("15,00", Caja(ficha, "txtprycontratomantenimiento_5").Text)
                     ficha.Close()
                 End Sub)
    End Sub
    <Fact>
    Public Sub CosteHoraInternoDeUnPeriodo()
        EnHiloUI(Sub()
                     Dim f As New EvdeLia.EA_CosteHoraInterno_T_General
                     f.Show()
                     Application.DoEvents()
                     Caja(f, "CmbFiltro_0").Text = "C.H.I. Entre 2 Fechas"
                     Diciembre(f, "txtFiltro_1", "txtFiltro_2")
                     Pulsar(f, "BtnFiltro")
                     ' (1800 salaries + 300 social security + 1250 expenses) / (1 worker * 1756 hours).
                     Assert.Equal("1250", Caja(f, "txtFormula_2").Text)
                     Assert.Equal(1.9077, CDbl(Caja(f, "txtFormula_5").Text), 4)
                     ' A year later: no contract covers it and the December 2026 payslip is not in it.
                     CType(Caja(f, "txtFiltro_1"), DateTimePicker).Value = New Date(2027, 12, 1)
                     CType(Caja(f, "txtFiltro_2"), DateTimePicker).Value = New Date(2027, 12, 31)
                     Pulsar(f, "BtnFiltro")
                     ' Both boxes are compared in one array assertion, so a failure reports the
                     ' two values together.
                     Assert.Equal({"0", "1"}, {Caja(f, "txtFormula_0").Text, Caja(f, "txtFormula_3").Text})
                     f.Close()
                 End Sub)
    End Sub
    <Fact>
    Public Sub InmovilizadoGrabaSuCompra()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREInmovilizado.Inmovilizado_F_General, 2)
                     ' Asset 2 comes from the seed data, and its purchases relation (InmAnexo) is
                     ' the one active on opening.
                     Assert.Equal("Furgoneta de reparto", Caja(ficha, "text_2").Text)
                     Assert.Equal("inmanexo", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtinmanexo_2").Text = "1"
                     Caja(ficha, "proveedor_1").Text = "Suministros Norte"
                     ' Supplier id 1 and a purchase of 1000. The supplier name box only mirrors
                     ' the search, and the saved Compra is checked after the form has closed.
                     Caja(ficha, "txtinmanexo_7").Text = "1000"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(1000.0, CDbl(BaseDatosProyectos.Dato("SELECT Compra FROM InmAnexo WHERE idInmovilizado = @p0", 2)))
    End Sub
    ' A new asset's purchase from Ferreteria Sur: the receipt button lists its receipts (PBuscar_alcompracabproveedor); the
    ' one chosen is saved and shown again by its number.
    <Fact>
    Public Sub InmovilizadoNuevoTomaElAlbaranDeSuProveedor()
        BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, "INSERT INTO Inmovilizado (idInmovilizado, Referencia, Nombre) VALUES (7053, 'SN-7053', 'Carretilla')")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREInmovilizado.Inmovilizado_F_General, 7053)
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtinmanexo_2").Text = "2"
                     ' Elegir opens the receipt search from its button and picks the row with id
                     ' 3. The id box and the number box next to it must both be filled from that
                     ' choice.
                     Elegir(ficha, "BtnBuscarAlCompra", 3)
                     Assert.Equal({"3", "AC00003"}, {Caja(ficha, "txtinmanexo_5").Text, Caja(ficha, "alcompracab_1").Text})
                     ficha.GrabarRelacion()
                     ficha.Close()
                     ' The form is opened again on the same asset, so the number must come back
                     ' from the saved id and not from what was left in the box.
                     ficha = Abrir(New PREInmovilizado.Inmovilizado_F_General, 7053)
                     Assert.Equal("AC00003", Caja(ficha, "alcompracab_1").Text)
                     ficha.Close()
                 End Sub)
        Assert.Equal(3, CInt(BaseDatosProyectos.Dato("SELECT idAlCompraCab FROM InmAnexo WHERE idInmovilizado = @p0", 7053)))
    End Sub
    ' A new asset's purchase from Ferreteria Sur: the invoice button lists only its invoices (PBuscar_facompraprov); the
    ' one chosen is saved.
    <Fact>
    Public Sub InmovilizadoNuevoTomaLaFacturaDeSuProveedor()
        BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, "INSERT INTO Inmovilizado (idInmovilizado, Referencia, Nombre) VALUES (7054, 'SN-7054', 'Taladro')")
        ' The ids the invoice search listed are carried out of the UI call in this local and
        ' checked once it has returned.
        Dim listadas As Integer() = Nothing
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREInmovilizado.Inmovilizado_F_General, 7054)
                     ficha.NuevaRelacion()
                     ' Supplier 2 is set before the search, because the search is expected to list
                     ' only that supplier's invoices.
                     Caja(ficha, "txtinmanexo_2").Text = "2"
                     listadas = Elegir(ficha, "BtnBuscarFaCompra_Inm", 1)
                     Assert.Equal({"1", "FC00001"}, {Caja(ficha, "txtinmanexo_6").Text, Caja(ficha, "facompra_1").Text})
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' Each listed invoice must belong to supplier 2, the one typed in the row. Then the chosen
        ' invoice 1 must be the one saved.
        Assert.All(listadas, Sub(id) Assert.Equal(2, CInt(BaseDatosProyectos.Dato("SELECT idProveedor FROM FaCompra WHERE idFaCompra = @p0", id))))
        Assert.Equal(1, CInt(BaseDatosProyectos.Dato("SELECT idFaCompra FROM InmAnexo WHERE idInmovilizado = @p0", 7054)))
    End Sub
    <Fact>
    Public Sub PrestamoMuestraCabeceraYLineas()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New EvdeLia.Prestamo_F_General, 1)
                     Assert.Equal("PRS-0001", Caja(ficha, "text_1").Text)
                     Assert.Equal("prsanexo", ficha.tablaRel)
                     ' Row 1 of the relation button grid switches the loan to its lines, whose
                     ' boxes are the txtprslinea_ ones.
                     ficha.TDBGridBTN.Row = 1
                     Pulsar(ficha, "TDBGridBTN")
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtprslinea_5").Text = "Andamio"
                     Caja(ficha, "txtprslinea_6").Text = "3"
                     ' After each value is set, a key release is raised on the box so the line's
                     ' amounts recompute, as they would while typing. Setting Text alone is not
                     ' enough for that.
                     Tecla(ficha, "txtprslinea_6")
                     Caja(ficha, "txtprslinea_7").Text = "12"
                     Tecla(ficha, "txtprslinea_7")
                     Pulsar(ficha, "btnAceptar")
                     ' The seeded line (2 x 12) and the new one (3 x 12), 21 % VAT.
                     Assert.Equal(60.0, CDbl(Caja(ficha, "text_9").Text))
                     Assert.Equal(72.6, CDbl(Caja(ficha, "text_19").Text))
                     ficha.Close()
                 End Sub)
        ' The new line is saved with its 3 lent still in deposit, as the returns and notes (PREDevolucion) read it.
        Assert.Equal(3.0, CDbl(BaseDatosProyectos.Dato("SELECT CantPteServir FROM PrsLinea WHERE idPrsLinea = (SELECT MAX(idPrsLinea) FROM PrsLinea WHERE idPrestamo = 1)")))
    End Sub

    Private Shared Sub Tecla(ByVal f As Form, ByVal nombre As String)
        ' Raises KeyUp on the named control with the 0 key through the protected OnKeyUp, so
        ' key-release handlers run after Text was set directly. ImportesTests does the same inline
        ' with the 4 key.
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Caja(f, nombre), {New KeyEventArgs(Keys.D0)})
    End Sub
    <Fact>
    Public Sub PartesDeTrabajoYTipoDeTareaNuevo()
        EnHiloUI(Sub()
                     Dim f As New PREPartesTrabajo2.AddTipTarea
                     f.Show()
                     Application.DoEvents()
                     Caja(f, "txt_TipTarea_1").Text = "Pintura"
                     ' The new task type is saved from its own small form in a first UI call,
                     ' before the reports list is opened.
                     Pulsar(f, "Btn_okNewTipTarea")
                 End Sub)
        Dim avisos As New List(Of String)
        Dim filas As Integer
        Dim grabada As Boolean
        EnHiloUI(Sub()
                     ' The list of every report (EXEC ... RB4, the option as a bare word).
                     Dim f As New PREPartesTrabajo2.PREPartesTrabajo2
                     f.Show()
                     Application.DoEvents()
                     ' The grid's data source holds one row per ParteTrabajo row, since its count
                     ' must equal COUNT(*) of the whole table.
                     filas = CType(CType(Caja(f, "GC"), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Rows.Count
                     ' A new line with no employee is not saved: the grid keeps it open.
                     Dim vista = CType(CType(Caja(f, "GC"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                     vista.AddNewRow()
                     vista.SetRowCellValue(vista.FocusedRowHandle, "Horas", 2)
                     ' UpdateCurrentRow returns False when the row fails validation.
                     ' CancelUpdateCurrentRow then discards the unsaved new row so that closing
                     ' the form leaves nothing pending.
                     grabada = vista.UpdateCurrentRow()
                     vista.CancelUpdateCurrentRow()
                     f.Close()
                 End Sub, avisos)
        Assert.Equal(CInt(BaseDatosProyectos.Dato("SELECT COUNT(*) FROM ParteTrabajo")), filas)
        Assert.False(grabada)
        ' The first captured message comes from the grid's row validation. The last assertion
        ' shows that saving a task type also creates a task "NO DEFINIDO" under it.
        Assert.StartsWith("GV_ValidateRow:", avisos.First())
        Assert.Equal("NO DEFINIDO", BaseDatosProyectos.Dato("SELECT Tarea.desTarea FROM Tarea INNER JOIN TipTarea ON Tarea.idTipTarea = TipTarea.idTipTarea WHERE TipTarea.desTipTarea = @p0", "Pintura"))
    End Sub
    ''' <summary>10,5 hours on a new work report line, then its column widened: 8 hours and 2,5 of overtime. A saved line
    ''' of 7,5 hours whose date is changed keeps its 7,5 hours.</summary>
    <Fact>
    Public Sub PartesDeTrabajoHorasConDecimalesPasanEnterasAExtra()
        Dim horas As Double() = Nothing
        EnHiloUI(Sub()
                     Dim f As New PREPartesTrabajo2.PREPartesTrabajo2
                     f.Show()
                     Application.DoEvents()
                     Dim vista = CType(CType(Caja(f, "GC"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                     vista.AddNewRow()
                     ' Hours are set as the text "10,5", as typed. Horas and TotalHorasExtra are
                     ' read while the row is still unsaved, and the cancel below keeps it out of
                     ' the database.
                     vista.SetRowCellValue(vista.FocusedRowHandle, "Horas", "10,5")
                     vista.Columns("Horas").Width += 20
                     horas = {CDbl(vista.GetRowCellValue(vista.FocusedRowHandle, "Horas")), CDbl(vista.GetRowCellValue(vista.FocusedRowHandle, "TotalHorasExtra"))}
                     vista.CancelUpdateCurrentRow()
                     f.Close()
                 End Sub)
        Assert.Equal({8.0, 2.5}, horas)
        ' Dato is used for an INSERT here, and its result is ignored. Row 7100 has 7.5 hours, 0
        ' overtime and the date 2 February 2026.
        BaseDatosProyectos.Dato("INSERT INTO ParteTrabajo (idParteTrabajo, Horas, idPryGestion, Fecha, idPersonal, idTipTarea, idTarea, TotalHorasExtra) VALUES (7100, 7.5, 1, '2026-02-02', 1, 1, 1, 0)")
        EnHiloUI(Sub()
                     Dim f As New PREPartesTrabajo2.PREPartesTrabajo2
                     f.Show()
                     Application.DoEvents()
                     Dim vista = CType(CType(Caja(f, "GC"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                     ' Single throws unless exactly one grid row has id 7100, so the row must be
                     ' listed once.
                     vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).Single(Function(i) CInt(vista.GetRowCellValue(i, "idParteTrabajo")) = 7100)
                     ' The DataRow is put into edit before the date changes, and UpdateCurrentRow
                     ' then saves it. The database must still hold 7.5 hours and 0 overtime
                     ' afterwards.
                     vista.GetDataRow(vista.FocusedRowHandle).BeginEdit()
                     vista.SetRowCellValue(vista.FocusedRowHandle, "Fecha", New Date(2026, 2, 3))
                     vista.UpdateCurrentRow()
                     f.Close()
                 End Sub)
        Assert.Equal({7.5, 0.0}, {CDbl(BaseDatosProyectos.Dato("SELECT Horas FROM ParteTrabajo WHERE idParteTrabajo = 7100")), CDbl(BaseDatosProyectos.Dato("SELECT TotalHorasExtra FROM ParteTrabajo WHERE idParteTrabajo = 7100"))})
    End Sub
    ''' <summary>Ticks the action form's rows whose column has one of the values.</summary>
    Private Shared Sub Marcar(ByVal f As Form, ByVal columna As String, ByVal ParamArray ids() As Integer)
        ' Walks the row handles 0 to RowCount − 1. It only ticks Seleccion on rows whose value is
        ' among ids, and leaves the other rows untouched. CInt throws if the column is empty on
        ' some row.
        Dim vista = CType(CType(Caja(f, "GC"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        For h As Integer = 0 To vista.RowCount - 1
            If ids.Contains(CInt(vista.GetRowCellValue(h, columna))) Then vista.SetRowCellValue(h, "Seleccion", True)
        Next
    End Sub

    <Fact>
    Public Sub OrdenDeTrabajoGrabaUnaLineaDeMaterial()
        EnHiloUI(Sub()
                     ' Work order 2 comes from the seed data, and its header number is "OT00002".
                     Dim ficha = Abrir(New PREOrdenTrabajo.OrdenTrabajo_F_General, 2)
                     Assert.Equal("OT00002", Caja(ficha, "text_1").Text)
                     ficha.TDBGridBTN.Row = 1
                     ' The same protected OnClick call as Pulsar, made on the grid field directly.
                     ' Row 1 switches the form to the order's lines.
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha.TDBGridBTN, {EventArgs.Empty})
                     Assert.Equal("ordentrabajolin", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' Material 2 with 4 units at 0,3 each makes a line total of 4 × 0,3 = 1,20.
                     ' The key release on the quantity box triggers that calculation before
                     ' btnAceptar saves.
                     Caja(ficha, "txtOrdenTrabajoLin_5").Text = "2"
                     Caja(ficha, "txtOrdenTrabajoLin_7").Text = "Tornillo M8"
                     Caja(ficha, "txtOrdenTrabajoLin_8").Text = "4"
                     Caja(ficha, "txtOrdenTrabajoLin_9").Text = "0,3"
                     Caja(ficha, "txtOrdenTrabajoLin_22").Text = "1"
                     Tecla(ficha, "txtOrdenTrabajoLin_8")
                     Pulsar(ficha, "btnAceptar")
                     ' The seeded line of 12 and the new one of 1.20: the header follows the stored lines.
                     Assert.Equal(13.2, CDbl(Caja(ficha, "text_17").Text))
                     ' The sales-order search button is enabled only once the text_12 check box is
                     ' ticked.
                     Assert.False(Caja(ficha, "btnBuscarPedidoVenta").Enabled)
                     CType(Caja(ficha, "text_12"), CheckBox).Checked = True
                     Assert.True(Caja(ficha, "btnBuscarPedidoVenta").Enabled)
                     ficha.Close()
                 End Sub)
        Assert.Equal(1.2, CDbl(BaseDatosProyectos.Dato("SELECT Total FROM OrdenTrabajoLin WHERE idOrdenTrabajo = 2 AND idMaterial = 2")))
    End Sub

    <Fact>
    Public Sub OrdenDeTrabajoNuevaTomaSuNumeroDelContador()
        EnHiloUI(Sub()
                     Dim ficha As New PREOrdenTrabajo.OrdenTrabajo_F_General
                     ' For a new order no idTabla is set. The header number must start with "OT",
                     ' and text_24 must read 7000.
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.StartsWith("OT", Caja(ficha, "text_1").Text)
                     Assert.Equal("7000", Caja(ficha, "text_24").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub OrdenRapidaPideClienteYGrabaOrdenYAnexo()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim f As New PRECrearOrdenTrabajo.frmCrearOrdenTrabajo
                     f.Show()
                     Application.DoEvents()
                     Caja(f, "txtOrdenTrabajoAnexo_2").Text = "Pantalla rota"
                     ' The first accept has only the fault text filled in, so it must raise one
                     ' message naming the missing customer ("- Cliente."). The second accept,
                     ' after the customer boxes are filled, must save without any further message,
                     ' which keeps the message count at 1.
                     Pulsar(f, "TBtnAceptar")
                     Caja(f, "text_3").Text = "2000"
                     Caja(f, "text_4").Text = "Talleres Ruiz"
                     Caja(f, "text_5").Text = "Talleres Ruiz S.L."
                     Caja(f, "text_6").Text = "2000"
                     Pulsar(f, "TBtnAceptar")
                 End Sub, avisos)
        Assert.Equal(1, avisos.Count)
        Assert.Contains("- Cliente.", avisos(0))
        ' The saved order is found through customer 2000, and its OrdenTrabajoAnexo row must carry
        ' the fault text.
        Dim id As Integer = CInt(BaseDatosProyectos.Dato("SELECT idOrdenTrabajo FROM OrdenTrabajo WHERE idCliente = 2000"))
        Assert.StartsWith("OT", CStr(BaseDatosProyectos.Dato("SELECT NumOficial FROM OrdenTrabajo WHERE idOrdenTrabajo = @p0", id)))
        Assert.Equal("Pantalla rota", BaseDatosProyectos.Dato("SELECT Averia FROM OrdenTrabajoAnexo WHERE idOrdenTrabajo = @p0", id))
    End Sub

    <Fact>
    Public Sub OrdenesDeTrabajoAAlbaranesUnoPorOrden()
        Dim antes As Integer = CInt(BaseDatosProyectos.Dato("SELECT COUNT(*) FROM AlVenta"))
        ' Messages are captured with a Mensajes scope instead of EnHiloUI here. The form is
        ' disposed before the messages are checked, but inside that scope.
        Using avisos As New Mensajes
            Using f As New PREEAOrdenTrabajoAlbaran.EA_OrdenTrabajoAlbaran_T_General
                f.Show()
                ' With nothing ticked, the process must only warn ("Debe seleccionar alguna
                ' línea"), and the AlVenta count must stay the same.
                f.EjecutarProceso("ActualizarDatos")
                Assert.Equal(antes, CInt(BaseDatosProyectos.Dato("SELECT COUNT(*) FROM AlVenta")))
                ' Ticking order 1 gives exactly one new delivery note. That note holds both of the
                ' order's lines (1 and 2), and the order's state must become 2.
                Marcar(f, "idOrdenTrabajo", 1)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Assert.Contains(avisos.Textos, Function(t) t.Contains("Debe seleccionar alguna línea"))
        End Using
        Assert.Equal(antes + 1, CInt(BaseDatosProyectos.Dato("SELECT COUNT(*) FROM AlVenta")))
        Assert.Equal(2, CInt(BaseDatosProyectos.Dato("SELECT COUNT(*) FROM AlVentaLin WHERE idOrdenTrabajoLin IN (1, 2)")))
        Assert.Equal(2, CInt(BaseDatosProyectos.Dato("SELECT idTipEstadoOrdenTrabajo FROM OrdenTrabajo WHERE idOrdenTrabajo = 1")))
    End Sub

    <Fact>
    Public Sub OrdenSinMaterialEnCabeceraPasaAAlbaranYMueveElStock()
        ' Order 2, as made on screen, has no header material; its line takes 8 of material 1 from warehouse 1.
        Dim stock As Double = CDbl(BaseDatosProyectos.Dato("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 AND idAlmacen = 1"))
        Using avisos As New Mensajes
            Using f As New PREEAOrdenTrabajoAlbaran.EA_OrdenTrabajoAlbaran_T_General
                f.Show()
                Marcar(f, "idOrdenTrabajo", 2)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            ' Passing the joined message texts as the assertion message shows any unexpected
            ' warning if this fails.
            Assert.True(avisos.Textos.Count = 0, String.Join("|", avisos.Textos))
        End Using
        ' The line's 8 units leave warehouse 1. The latest stock movement line for material 1 must
        ' also be in warehouse 1.
        Assert.Equal(stock - 8, CDbl(BaseDatosProyectos.Dato("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 AND idAlmacen = 1")))
        Assert.Equal(1, CInt(BaseDatosProyectos.Dato("SELECT idAlmacen FROM HisMovMatLinea WHERE idHisMovMatLinea = (SELECT MAX(idHisMovMatLinea) FROM HisMovMatLinea WHERE idMaterial = 1)")))
    End Sub

    ' On a month-first (en-US) machine the delivery note made from a work order, and its stock movement, are dated today.
    <Fact>
    Public Sub OrdenPasaAAlbaranConLaFechaDeHoyEnUnEquipoConElMesDelante()
        mBD.Ejecutar("INSERT INTO OrdenTrabajo VALUES (7201, 'OT07201', '03/12/2026', 2, 'Ana Torres', 'Ana Torres Gil', 0, '', '', '', NULL, '', 0, 0, 1, 0, 0, 1.5, 0, 0, 1.5, 1, 0.32, 1.82, 7000, 1, NULL, 0)")
        mBD.Ejecutar("INSERT INTO OrdenTrabajoLin VALUES (7201, 7201, '03/12/2026', NULL, NULL, 1, NULL, 'Tuerca M8', 1, 1.5, 1.5, 0, 0, 1.5, 15, 1, 0, NULL, '', '', NULL, 1, 1)")
        EnHiloUI(Sub()
                     ' The culture is switched on the thread that runs the form, so any date text
                     ' the process builds or parses follows month-first rules.
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     Using f As New PREEAOrdenTrabajoAlbaran.EA_OrdenTrabajoAlbaran_T_General
                         f.Show()
                         Marcar(f, "idOrdenTrabajo", 7201)
                         f.EjecutarProceso("ActualizarDatos")
                     End Using
                 End Sub)
        Dim alb As DataRow = mBD.Consultar("SELECT AlVenta.Fecha, HisMovMat.Fecha FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta INNER JOIN HisMovMat ON HisMovMat.idAlVenta = AlVenta.idAlVenta WHERE AlVentaLin.idOrdenTrabajoLin = 7201").Rows(0)
        Assert.Equal({Today, Today}, {CDate(alb(0)), CDate(alb(1))})
    End Sub

    ''' <summary>
    ''' Runs the loans' returns process for one line. It picks the option by its radio button name,
    ''' writes the form's non-public idCliente field directly (0 unless given), and ticks the line.
    ''' This helper does not switch threads itself, so callers call it directly or inside EnHiloUI.
    ''' </summary>
    Private Shared Sub Devolucion(ByVal opcion As String, ByVal idPrsLinea As Integer, Optional ByVal idCliente As Integer = 0)
        Using f As New PREDevolucion.EA_Devolucion_T_General
            f.Show()
            Application.DoEvents()
            CType(Caja(f, opcion), RadioButton).Checked = True
            ' idCliente is a plain field, not a designer control, so it is reached with GetField
            ' instead of Caja's GetProperty.
            f.GetType.GetField("idCliente", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, idCliente)
            Marcar(f, "idPrsLinea", idPrsLinea)
            f.EjecutarProceso("ActualizarDatos")
        End Using
    End Sub

    <Fact>
    Public Sub PrestamoAAlbaranDejaSuLineaServida()
        Devolucion("rbAlbaran", 1)
        Assert.Equal(2, CInt(BaseDatosProyectos.Dato("SELECT idTipEstadoPrsLinea FROM PrsLinea WHERE idPrsLinea = 1")))
        Assert.Equal(0.0, CDbl(BaseDatosProyectos.Dato("SELECT CantPteServir FROM PrsLinea WHERE idPrsLinea = 1")))
    End Sub

    <Fact>
    Public Sub TraspasoDePrestamoTomaElContadorDePrestamos()
        BaseDatosPruebas.Ejecutar(BaseDatosProyectos.BaseDatos, "INSERT INTO PrsLinea (idPrsLinea, idPrestamo, Orden, idMaterial, idAlmacen, DesLinea, Cantidad, PreUni, SubTotal, Total, idTipEstadoPrsLinea, CantPteServir, CantTrasDev) VALUES (@p0, 2, 2, 1, 1, @p1, 1, 5, 5, 5, 1, 1, 0)", 7100, "Escalera")
        Dim antes As Integer = CInt(BaseDatosProyectos.Dato("SELECT MAX(idPrestamo) FROM Prestamo"))
        Devolucion("rbTraspaso", 7100, 1)
        ' The loan the transfer creates is the one above the earlier MAX(idPrestamo) for customer
        ' 1. Its number must come from the loans' "PRS-" counter.
        Assert.StartsWith("PRS-", CStr(BaseDatosProyectos.Dato("SELECT NumOficial FROM Prestamo WHERE idPrestamo > @p0 AND idCliente = 1", antes)))
    End Sub

    ' On a month-first (en-US) machine the loan a transfer makes is dated today.
    <Fact>
    Public Sub TraspasoDePrestamoLlevaLaFechaDeHoyEnUnEquipoConElMesDelante()
        mBD.Ejecutar("INSERT INTO PrsLinea (idPrsLinea, idPrestamo, Orden, idMaterial, idAlmacen, DesLinea, Cantidad, PreUni, SubTotal, Total, idTipEstadoPrsLinea, CantPteServir, CantTrasDev) VALUES (7200, 2, 3, 1, 1, 'Escalera', 1, 5, 5, 5, 1, 1, 0)")
        Dim antes As Integer = CInt(BaseDatosProyectos.Dato("SELECT MAX(idPrestamo) FROM Prestamo"))
        EnHiloUI(Sub()
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     Devolucion("rbTraspaso", 7200, 1)
                 End Sub)
        Assert.Equal(Today, CDate(BaseDatosProyectos.Dato("SELECT Fecha FROM Prestamo WHERE idPrestamo > @p0 AND idCliente = 1", antes)))
    End Sub

    <Fact>
    Public Sub DevolverPrestamoDevuelveLaLineaAlAlmacen()
        Dim stock As Double = CDbl(BaseDatosProyectos.Dato("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 AND idAlmacen = 1"))
        Using avisos As New Mensajes
            Using f As New PREDevolucion.EA_Devolucion_T_General
                f.Show()
                Application.DoEvents()
                CType(Caja(f, "rbDevolver"), RadioButton).Checked = True
                f.EjecutarProceso("ActualizarDatos")
                Marcar(f, "idPrsLinea", 2)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Assert.Contains(avisos.Textos, Function(t) t.Contains("Debe seleccionar alguna fila"))
        End Using
        Assert.Equal(4.0, CDbl(BaseDatosProyectos.Dato("SELECT CantTrasDev FROM PrsLinea WHERE idPrsLinea = 2")))
        Assert.Equal(stock + 4, CDbl(BaseDatosProyectos.Dato("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 AND idAlmacen = 1")))
        Assert.Equal("DEVUELTO", BaseDatosProyectos.Dato("SELECT Destino FROM PrsSeguimiento WHERE idPrsLinea = 2"))
    End Sub
    <Fact>
    Public Sub AsignarTodasLasLineasDelPedidoAUnProyectoUnaVez()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     ' The same order is assigned twice, each time with a new form on sales order
                     ' 2 and its PedVenta / PedVentaLinea tables, to project 2.
                     For Each vez In {1, 2}
                         Dim f As New PREAsignacionProyectos.frmAllToPry(2, "PedVenta", "PedVentaLinea")
                         f.Show()
                         Caja(f, "txtIdPry").Text = "2"
                         Pulsar(f, "TBtnAceptar")
                         f.Close()
                     Next
                 End Sub, avisos)
        Assert.Equal(3.0, CDbl(BaseDatosProyectos.Dato("SELECT Cantidad FROM RlPryPre WHERE idPedVentaLinea = 3 AND idPryGestion = 2")))
        Assert.Equal(1, avisos.Count)
        Assert.Contains("asociada a un proyecto / obra anteriormente", avisos(0))
    End Sub
End Class
