''' <summary>
''' The record forms as the main window opens them from their lists (estado modificar, idTabla, CargaFormulario): the
''' customer (PRECliente's Cliente_F_General), the billable concept (EvdeLia's CntFacturable_F_General), the collection (PREGstCobro's
''' GstCobro_F_General), the catalogue (PRECatalogo's Catalogo_F_General), the payment term (PRECnPago's CnPago_F_General); and the C19 folder (PRECuadernillo19's PRERutaC19).
''' </summary>
<Collection("BaseDatosCobros")>
Public Class FichasTests
    ''' <summary>
    ''' xUnit injects the shared fixture, whose Seguridad() each form takes when it is opened.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosCobros

    Public Sub New(ByVal bd As BaseDatosCobros)
        mBD = bd
    End Sub

    <Fact>
    Public Sub FichaMuestraCabeceraYBancosDelCliente()
        EnHiloUI(Sub()
                     ' Opens customer 1. Its first relation shown is clianexo, and
                     ' MostrarRelacion(ficha, 3) then switches to clibanco.
                     Dim ficha = Abrir(New PRECliente.Cliente_F_General, 1, mBD.Seguridad())
                     Assert.Equal("Construcciones Lema", Caja(ficha, "text_1").Text)
                     Assert.Equal("clianexo", ficha.tablaRel)
                     Assert.Equal("B15000001", Caja(ficha, "txtclianexo_3").Text)
                     MostrarRelacion(ficha, 3)
                     Assert.Equal("clibanco", ficha.tablaRel)
                     Assert.Equal("0200051332", Caja(ficha, "txtclibanco_5").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    ' A client made with Nuevo (the form has no Activo box) is active: the quote's client search lists it.
    <Fact>
    Public Sub ClienteNuevoSaleEnLaBusquedaDeClientesActivos()
        EnHiloUI(Sub()
                     Dim ficha As New PRECliente.Cliente_F_General
                     ' The state is Nuevo before CargaFormulario is called, so the form opens for
                     ' a new customer rather than for record 1.
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Caja(ficha, "text_1").Text = "Ferreteria Pazos"
                     ' MetodoBotonAceptar saves the record. The search procedure is run only after
                     ' the lambda returns.
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        ' The new name must be among the Nombre values that PBuscar_clienteActivo returns.
        Assert.Contains("Ferreteria Pazos", BaseDatosCobros.Tabla("EXEC PBuscar_clienteActivo").Rows.Cast(Of DataRow).Select(Function(r) r("Nombre").ToString))
    End Sub

    ' The client's article prices: the supplier picked for the article gives its price less its discount (RlMatPro 2:
    ' supplier 2, 7 with 5 %).
    <Fact>
    Public Sub PrecioDelArticuloTomaElDelProveedorElegido()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PRECliente.Cliente_F_General, 1, mBD.Seguridad())
                     MostrarRelacion(ficha, 5)
                     Assert.Equal("rlmatcli", ficha.tablaRel)
                     ' A new row of the customer's article prices, for article 3, priced from a
                     ' supplier.
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtrlmatcli_1").Text = "3"
                     CType(Caja(ficha, "RbtnProveedor"), RadioButton).PerformClick()
                     Elegir(ficha, "BtnBuscarProveedor", 2)
                     ' Worked numbers: supplier 2's price is 7, and 7 less 5 % is 7 × 0.95 = 6.65,
                     ' the total shown.
                     Assert.Equal("7,00", Caja(ficha, "txtPrecioProveedor").Text)
                     Assert.Equal("6,65", Caja(ficha, "txtTotalProveedor").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CondicionDePagoGrabaLosDiasDeSuPeriodo()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PRECnPago.CnPago_F_General, 2, mBD.Seguridad())
                     Assert.Equal("cnpperiodo", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' Box 2 takes the period of 60 days, and box 4 takes 100.
                     Caja(ficha, "txtcnpperiodo_2").Text = "60"
                     Caja(ficha, "txtcnpperiodo_4").Text = "100"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' Ordering by idCnPPeriodo DESC reads the row just added for term 2.
        Assert.Equal(60.0, CDbl(BaseDatosCobros.Valor("SELECT Periodo FROM CnPPeriodo WHERE idCnPago = 2 ORDER BY idCnPPeriodo DESC")))
    End Sub

    <Fact>
    Public Sub FichaGrabaElPrecioDelConcepto()
        EnHiloUI(Sub()
                     ' Opens concept 3000. Its name box confirms the record loaded before the
                     ' price is changed to 18.
                     Dim ficha = Abrir(New EvdeLia.CntFacturable_F_General, 3000, mBD.Seguridad())
                     Assert.Equal("Desplazamiento", Caja(ficha, "text_1").Text)
                     Caja(ficha, "text_2").Text = "18"
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        Assert.Equal(18.0, CDbl(BaseDatosCobros.Valor("SELECT Precio FROM CntFacturable WHERE idCntFacturable = 3000")))
    End Sub

    <Fact>
    Public Sub CobroMuestraSuFacturaYElBancoDeGestion()
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM GstCobro")
        ' Builds a single collection whose invoice amount of 1210 the form shows as "1.210,00".
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idTipFormaPago, idCliente, RazonSocial, idCliBanco, BancoCliente, idBancoPropio, idTipSituacionCobro, Importe, NumFactura, ImporteFactura) VALUES (1, 3001, '05/11/2026', '10/12/2026', 2, 1, 'Construcciones Lema S.L.', 1, 'Banco Norte', 1, 0, 605, 'FV-0001', 1210)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREGstCobro.GstCobro_F_General, 1, mBD.Seguridad())
                     Assert.Equal("FV-0001", Caja(ficha, "text_15").Text)
                     Assert.Equal("1.210,00", Caja(ficha, "text_16").Text)
                     Assert.Equal("Banco Norte", Caja(ficha, "text_17").Text)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CatalogoListaLosClientesSinElCatalogo()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PRECatalogo.Catalogo_F_General, 1, mBD.Seguridad())
                     Assert.Equal("catanexo", ficha.tablaRel)
                     MostrarRelacion(ficha, 2)
                     Assert.Equal("norlcatclli", ficha.tablaRel)
                     ' Before the change, Ana Torres heads the grid of customers without this
                     ' catalogue.
                     Assert.Equal("Ana Torres", ficha.TDBGrid1.Columns("Nombre").CellText(0))

                     ' Ana Torres takes the catalogue: a new row of its clients, the client picked in the search.
                     MostrarRelacion(ficha, 1)
                     ficha.NuevaRelacion()
                     ' The customer's id is typed in the id box and its name in the name box.
                     Caja(ficha, "TxtRlCatCli_2").Text = "2"
                     Caja(ficha, "Cliente_1").Text = "Ana Torres"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(1, CInt(BaseDatosCobros.Valor("SELECT COUNT(*) FROM RlCatCli WHERE idCatalogo = 1 AND idCliente = 2")))
    End Sub

    <Fact>
    Public Sub PersonalDelClienteGrabaElEmpleadoElegido()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PRECliente.Cliente_F_General, 2, mBD.Seguridad())
                     MostrarRelacion(ficha, 4)
                     Assert.Equal("rlpercli", ficha.tablaRel)
                     ficha.NuevaRelacion()
                     ' Elegir picks staff member 8000. After the save, the relation grid shows
                     ' "Lucia".
                     Elegir(ficha, "BtnBuscarPersonal_CliPersonal", 8000)
                     ficha.GrabarRelacion()
                     Assert.Equal("Lucia", ficha.TDBGrid1.Columns("Nombre").CellText(0))
                     ficha.Close()
                 End Sub)
        Assert.Equal(8000, CInt(BaseDatosCobros.Valor("SELECT idPersonal FROM RlPerCli WHERE idCliente = 2")))
    End Sub

    <Fact>
    Public Sub PersonalDelClienteSinElegirNoTomaElIdDelCliente()
        ' idFila is set inside the lambda and read after EnHiloUI returns, to query the row that
        ' was saved.
        Dim idFila As Integer
        EnHiloUI(Sub()
                     ' RlPerCli is (idRlPerCli, idPersonal, idCliente): the customer's id goes to idCliente, not to the staff box.
                     Dim ficha = Abrir(New PRECliente.Cliente_F_General, 1, mBD.Seguridad())
                     MostrarRelacion(ficha, 4)
                     ficha.NuevaRelacion()
                     ' idTablaRel, read just after NuevaRelacion, gives the id of the new row.
                     idFila = CInt(ficha.idTablaRel)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' The customer's id 1 must land in idCliente.
        Assert.Equal(1, CInt(BaseDatosCobros.Valor("SELECT idCliente FROM RlPerCli WHERE idRlPerCli = " & idFila)))
        ' ISNULL maps a NULL idPersonal to 0, so both an empty value and a zero pass.
        Assert.Equal(0, CInt(BaseDatosCobros.Valor("SELECT ISNULL(idPersonal, 0) FROM RlPerCli WHERE idRlPerCli = " & idFila)))
    End Sub

    <Fact>
    Public Sub RutaCuaderno19SeGuardaEnLaContabilidadDeLaEmpresa()
        EnHiloUI(Sub()
                     Using f As New PRECuadernillo19.PRERutaC19
                         f.Show()
                         ' The folder path is typed and saved with TBtnGuardar.
                         f.Controls.Find("TxtRutaC19", True).Single().Text = "/srv/remesas"
                         CType(f.Controls.Find("TBtnGuardar", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     End Using
                 End Sub)
        ' The path is read back from the accounting row with id 1.
        Assert.Equal("/srv/remesas", BaseDatosCobros.Valor("SELECT DirRutaCuaderno19 FROM EmpContabilidad WHERE idEmpContabilidad = 1").ToString)
    End Sub
End Class
