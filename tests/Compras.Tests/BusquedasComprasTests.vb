''' <summary>The purchases' searches on new rows: a supplier's material (PBuscar_matpro) and the receipt line of a
''' purchase invoice line (PBuscar_alcompralin).</summary>
Partial Public Class ComprasTests

    ' A search closed with no material leaves the row without one (no price looked up); the one chosen brings its cost.
    <Fact>
    Public Sub MaterialNuevoDelProveedorSeEligeConSuPrecio()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREProveedor.Proveedor_F_General)(2)
                     Pestana(f, 5)
                     Assert.Equal("rlmatpro", f.tablaRel)
                     f.NuevaRelacion()
                     ' The timer ticks on the UI thread while the search is open and closes each
                     ' FRMBuscar it finds, so the search ends with nothing chosen. Using disposes
                     ' the timer once the click returns.
                     Using reloj As New Timer With {.Interval = 200}
                         AddHandler reloj.Tick, Sub() Application.OpenForms.OfType(Of PREHerramientaBuscar.FRMBuscar)().ToList().ForEach(Sub(d) d.Close())
                         reloj.Start()
                         CType(Caja(f, "BtnBuscarMaterial"), Button).PerformClick()
                     End Using
                     Assert.Equal("", Caja(f, "txtrlmatpro_1").Text)
                     ElegirEnFicha(f, "BtnBuscarMaterial", 2)
                     ' Material 2, chosen this time, fills its name and this supplier's price of
                     ' 0,1.
                     Assert.Equal({"Tornillo M8", "0,1"}, {Caja(f, "material_1").Text, Caja(f, "txtrlmatpro_3").Text})
                     f.GrabarRelacion()
                     f.Close()
                 End Sub)
        Assert.Equal(0.1, CDbl(mBD.Consultar("SELECT Precio FROM RlMatPro WHERE idProveedor = 2 AND idMaterial = 2").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub LineaNuevaDeFacturaDeCompraSeUneALaLineaDeAlbaranElegida()
        ' Receipt 4530 with one line of 5 at 0,1 (0,5), for the invoice line's search to find. The
        ' Finally below removes both rows.
        mBD.Ejecutar("INSERT INTO AlCompraCab (idAlCompraCab, NumOficial, Fecha, idProveedor, RazonSocial) VALUES (4530, 'AC04530', '2026-12-15', 2, 'Ferreteria Sur S.A.')")
        mBD.Ejecutar("INSERT INTO AlCompraLin (idAlCompraLin, idAlCompraCab, DesLinea, Cantidad, PreUni, Total, idTipEstadoAlCompraLin) VALUES (4530, 4530, 'Tornillo M8', 5, 0.1, 0.5, 0)")
        Try
            EnHiloUI(Sub()
                         Dim f = Ficha(Of PREFaCompra.FaCompra_F_General)(1)
                         f.NuevaRelacion()
                         Elegir(f, "BtnBuscarAlCompra", 4530)
                         ' Each pair is a box name and its text, filling the line as the receipt
                         ' line would.
                         For Each par In {("txtfacompralin_5", "Tornillo M8"), ("txtfacompralin_6", "5"), ("txtfacompralin_7", "0,1"), ("txtfacompralin_8", "0,5"), ("txtfacompralin_13", "0,5")}
                             Caja(f, par.Item1).Text = par.Item2
                         Next
                         f.GrabarRelacion()
                         f.Close()
                     End Sub)
            ' The saved invoice line keeps the id of the receipt line chosen in the search.
            Assert.Equal(4530, CInt(mBD.Consultar("SELECT idAlCompraLin FROM FaCompraLin WHERE idFaCompra = 1 AND DesLinea = 'Tornillo M8'").Rows(0)(0)))
        Finally
            ' Child rows are deleted first: the invoice line, then the receipt line, then its
            ' header. This way no row is left pointing at a removed one.
            mBD.Ejecutar("DELETE FROM FaCompraLin WHERE idAlCompraLin = 4530")
            mBD.Ejecutar("DELETE FROM AlCompraLin WHERE idAlCompraLin = 4530")
            mBD.Ejecutar("DELETE FROM AlCompraCab WHERE idAlCompraCab = 4530")
        End Try
    End Sub
End Class
