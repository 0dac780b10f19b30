Imports PRECliente

''' <summary>The customers' record form (037 Cliente_F_General) as the main window opens it from the list.</summary>
<Collection("BaseDatosCobros")>
Public Class ClienteTests
    Private ReadOnly mBD As BaseDatosCobros

    Public Sub New(ByVal bd As BaseDatosCobros)
        mBD = bd
    End Sub

    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    <Fact>
    Public Sub FichaMuestraCabeceraYBancosDelCliente()
        EnHiloUI(Sub()
                     Dim ficha As New Cliente_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 1
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("Construcciones Lema", Caja(ficha, "text_1").Text)
                     Assert.Equal("clianexo", ficha.tablaRel)
                     Assert.Equal("B15000001", Caja(ficha, "txtclianexo_3").Text)

                     ficha.TDBGridBTN.Row = 3
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha.TDBGridBTN, {EventArgs.Empty})
                     Assert.Equal("clibanco", ficha.tablaRel)
                     Assert.Equal("0200051332", Caja(ficha, "txtclibanco_5").Text)
                     ficha.Close()
                 End Sub)
    End Sub
End Class

''' <summary>A billable concept's record form (001 CntFacturable_F_General), as its list opens it.</summary>
<Collection("BaseDatosCobros")>
Public Class CntFacturableTests
    Private ReadOnly mBD As BaseDatosCobros

    Public Sub New(ByVal bd As BaseDatosCobros)
        mBD = bd
    End Sub

    <Fact>
    Public Sub FichaGrabaElPrecioDelConcepto()
        EnHiloUI(Sub()
                     Dim ficha As New EvdeLia.CntFacturable_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 2
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Assert.Equal("Desplazamiento", ficha.Controls.Find("text_1", True).Single().Text)
                     ficha.Controls.Find("text_2", True).Single().Text = "18"
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        Assert.Equal(18.0, CDbl(BaseDatosCobros.Valor("SELECT Precio FROM CntFacturable WHERE idCntFacturable = 2")))
    End Sub
End Class

''' <summary>
''' A collection's record (029 GstCobro_F_General), a catalogue's record (036 Catalogo_F_General) and the C19 folder
''' (080 PRERutaC19).
''' </summary>
<Collection("BaseDatosCobros")>
Public Class FichasCobroTests
    Private ReadOnly mBD As BaseDatosCobros

    Public Sub New(ByVal bd As BaseDatosCobros)
        mBD = bd
    End Sub

    <Fact>
    Public Sub CobroMuestraSuFacturaYElBancoDeGestion()
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM GstCobro")
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idTipFormaPago, idCliente, RazonSocial, idCliBanco, BancoCliente, idBancoPropio, idTipSituacionCobro, Importe, NumFactura, ImporteFactura) VALUES (1, 1, '05/11/2026', '10/12/2026', 2, 1, 'Construcciones Lema S.L.', 1, 'Banco Norte', 1, 0, 605, 'FV-0001', 1210)")
        EnHiloUI(Sub()
                     Dim ficha As New PREGstCobro.GstCobro_F_General
                     ficha.estadoPrincipal = PREFormFichaSimple.FormFichaSimple.tipestadoPrincipal.modificar
                     ficha.idTabla = 1
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Application.DoEvents()
                     Assert.Equal("FV-0001", ficha.Controls.Find("text_15", True).Single().Text)
                     Assert.Equal("1.210,00", ficha.Controls.Find("text_16", True).Single().Text)
                     Assert.Equal("Banco Norte", ficha.Controls.Find("text_17", True).Single().Text)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CatalogoListaLosClientesSinElCatalogo()
        EnHiloUI(Sub()
                     Dim ficha As New PRECatalogo.Catalogo_F_General
                     ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                     ficha.idTabla = 1
                     ficha.CargaFormulario(mBD.Seguridad(), 1)
                     ficha.Show()
                     Assert.Equal("catanexo", ficha.tablaRel)
                     ficha.TDBGridBTN.Row = 2
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ficha.TDBGridBTN, {EventArgs.Empty})
                     Assert.Equal("norlcatclli", ficha.tablaRel)
                     Assert.Equal("Ana Torres", ficha.TDBGrid1.Columns("Nombre").CellText(0))
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub RutaCuaderno19SeGuardaEnLaContabilidadDeLaEmpresa()
        EnHiloUI(Sub()
                     Using f As New PRECuadernillo19.PRERutaC19
                         f.Show()
                         f.Controls.Find("TxtRutaC19", True).Single().Text = "/srv/remesas"
                         CType(f.Controls.Find("TBtnGuardar", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     End Using
                 End Sub)
        Assert.Equal("/srv/remesas", BaseDatosCobros.Valor("SELECT DirRutaCuaderno19 FROM EmpContabilidad WHERE idEmpContabilidad = 1").ToString)
    End Sub
End Class
