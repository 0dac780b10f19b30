''' <summary>A new line linked to the line it comes from through its search: the invoice line's Alb. button
''' (PBuscar_alventalin, the invoice client's note lines) and the note line's order-line button (PBuscar_pedventalinea).</summary>
Partial Public Class FacturasTests

    <Fact>
    Public Sub LineaNuevaDeFacturaSeUneALaLineaDeAlbaranElegida()
        ' Invoice 2530 for client 2000 is created with its two lines, and a note for the same
        ' client is added next to it.
        FacturaDeDosLineas(2530)
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente) VALUES (2530, 'AV02530', '2026-12-15', 2000)")
        ' The note line is left at state 0.
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, DesLinea, Cantidad, PreUni, Total, idTipEstadoAlVentaLin) VALUES (2530, 2530, 'Martillo', 1, 10, 10, 0)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(New PREFaVenta.FaVenta_F_General, 2530, mBD.Seguridad())
                     ficha.NuevaRelacion()
                     ' Picks row 2530 in the search opened by the invoice line's Alb. button.
                     Elegir(ficha, "BtnBuscarAlVenta", 2530)
                     For Each par In {("txtfaventalin_5", "Martillo"), ("txtfaventalin_6", "1"), ("txtfaventalin_7", "10"), ("txtfaventalin_8", "10"), ("txtfaventalin_13", "10")}
                         ficha.JTab.TabPages("faventalin").Controls(par.Item1).Text = par.Item2
                     Next
                     ' btnAceptar accepts the line, and MetodoBotonAceptar then saves the record
                     ' before the form closes.
                     ficha.btnAceptar.PerformClick()
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                 End Sub)
        ' The saved Martillo line must carry the chosen note line's id.
        Assert.Equal(2530.0, BaseDatosAlbaranes.Numero("SELECT idAlVentaLin FROM FaVentaLin WHERE idFaVenta = 2530 AND DesLinea = 'Martillo'"))
    End Sub
End Class

Partial Public Class AlVentaTests

    <Fact>
    Public Sub LineaNuevaDeAlbaranSeUneALaLineaDePedidoElegida()
        ' The order line sits on order 2000 with 4 of 4 still pending.
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, idMaterial, DesLinea, Cantidad, CantServida, CantPteServir) VALUES (2540, 2000, 2, 'Tornillo M8', 4, 0, 4)")
        ' Stays -1 unless the form gets as far as reading the new line's id, so the cleanup delete
        ' then matches nothing.
        Dim idLinea As Integer = -1
        Try
            EnHiloUI(Sub()
                         Dim ficha = Abrir(New PREAlVenta.AlVenta_F_General, 2, mBD.Seguridad())
                         ficha.NuevaRelacion()
                         ' idTablaRel, read right after NuevaRelacion, is the new line's id. It is
                         ' used to find the line and to delete it afterwards.
                         idLinea = CInt(ficha.idTablaRel)
                         ElegirEnFicha(ficha, "BtnBuscarPedVentaLinea", 2540)
                         ' Values are typed with decimal commas, so 4 x 0,3 gives the 1,2 entered
                         ' as the line's amounts.
                         For Each par In {("txtalventalin_3", "2"), ("txtalventalin_5", "Tornillo M8"), ("txtalventalin_6", "4"), ("txtalventalin_7", "0,3"), ("txtalventalin_8", "1,2"), ("txtalventalin_13", "1,2"), ("txtalventalin_19", "1")}
                             ficha.JTab.TabPages("alventalin").Controls(par.Item1).Text = par.Item2
                         Next
                         ' GrabarRelacion saves the new line itself.
                         ficha.GrabarRelacion()
                         ficha.Close()
                     End Sub)
            Assert.Equal(2540.0, BaseDatosAlbaranes.Numero("SELECT idPedVentaLinea FROM AlVentaLin WHERE idAlVentaLin = " & idLinea))
        Finally
            ' The Finally block removes both rows even when the assertion fails, leaving the
            ' shared database as it was for the other tests.
            mBD.Ejecutar("DELETE FROM AlVentaLin WHERE idAlVentaLin = " & idLinea)
            mBD.Ejecutar("DELETE FROM PedVentaLinea WHERE idPedVentaLinea = 2540")
        End Try
    End Sub
End Class
