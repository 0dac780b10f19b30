Imports System.Reflection

''' <summary>The quote's copy for another client (PREPresupuesto's ReplicarPresupuesto, record form and list) and its lines' kind.</summary>
Partial Public Class VentasTests

    ''' <summary>+ Utilidades, Copiar Presupuesto, another client: the copy of a quote with no validity date or address takes that
    ''' client's payment condition (3 % prompt payment, 1,5 % surcharge) from the record form and from the list; for a
    ''' client with none, its totals are worked out with no condition. A quote with no counter is copied from the list too.
    ''' A copy that fails once its row is reserved (the quote has no form of payment) leaves no half-made quote behind.</summary>
    <Fact>
    Public Sub LaCopiaParaOtroClienteTomaSuCondicionDePago()
        ' Condition 3100 carries a 3 % prompt-payment discount and a 1.5 % financial surcharge,
        ' and client 3100's CliAnexo row points at it, so every copy made for client 3100 must end
        ' up with both percentages.
        mBD.Ejecutar("INSERT INTO CnPago (idCnPago, Descripcion, DtoProntoPago, RecargoFinanciero) VALUES (3100, 'Pronto pago 3', 3, 1.5)")
        mBD.Ejecutar("INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, Activo) VALUES (3100, 'Talleres Ruiz', 'Talleres Ruiz S.L.', 1, 1)")
        mBD.Ejecutar("INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipIva, idTipFormaPago, idCnPago) VALUES (3100, 3100, 1, 1, 3100)")
        ' Quote 3100 takes quote 2's client, payment fields and totals, but has state 0, version 1
        ' and idCliDomicilio NULL, so each copy starts from a quote that has no address.
        mBD.Ejecutar("INSERT INTO Presupuesto (idPresupuesto, NumOficial, idCliente, Nombre, RazonSocial, idTipEstadoPresupuesto, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, Fecha, idCliDomicilio, DescProPagoPor, DescProPagoEur, Version) " &
                     "SELECT 3100, 'PRE-3100', idCliente, Nombre, RazonSocial, 0, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, Fecha, NULL, DescProPagoPor, DescProPagoEur, 1 FROM Presupuesto WHERE idPresupuesto = 2")
        mBD.Ejecutar("INSERT INTO PreLinea (idPreLinea, idPresupuesto, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPreLinea, NombreTarifa, SeguimientoPrecio, CantPtePedir, CantPedida, CantidadInterna) " &
                     "SELECT 3100, 3100, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPreLinea, NombreTarifa, SeguimientoPrecio, CantPtePedir, CantPedida, CantidadInterna FROM PreLinea WHERE idPreLinea = 3")
        ' Client 3101 gets no CliAnexo row, so it has no payment condition to hand on to its copy.
        mBD.Ejecutar("INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, Activo) VALUES (3101, 'Pinturas Vilar', 'Pinturas Vilar S.L.', 1, 1)")
        ' Four runs: each client first from the record form (False) and then from the list (True).
        ' Every run adds one quote, and the query after the run reads it as the row with the
        ' highest id.
        For Each cliente As Integer In {3100, 3101}
            For Each desdeLaLista As Boolean In {False, True}
                EnHiloUI(Sub()
                             If desdeLaLista Then
                                 Dim lista = AbrirLista(Of PREPresupuesto.Presupuesto_T_General)("Presupuesto_T_General", 1000, 1000)
                                 Enfocar(lista, "idPresupuesto", 3100)
                                 ' The third argument is the client the copy is made for, as the
                                 ' idCliente assertions below confirm for both clients.
                                 Llamar(lista, "ReplicarPresupuesto", True, False, cliente)
                                 lista.Close()
                             Else
                                 Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 3100)
                                 ' The record form gets the same arguments as the list, so both
                                 ' paths are checked against the same expected values.
                                 Llamar(ficha, "ReplicarPresupuesto", True, False, cliente)
                                 ficha.Close()
                             End If
                         End Sub, "Comprobar Datos Cliente")
                ' This reads the newest quote, so it only finds the copy if the copy was given an
                ' id above every existing one.
                Dim copia As DataRow = mBD.Consultar("SELECT idCliente, idCnPago, DescProPagoPor, DescProPagoEur, RecargFinanPor, BaseImponible, IvaEuros, RecargEquivEur, Total FROM Presupuesto WHERE idPresupuesto = (SELECT MAX(idPresupuesto) FROM Presupuesto)").Rows(0)
                If cliente = 3100 Then
                    Assert.Equal({3100, 3100}, {CInt(copia("idCliente")), CInt(copia("idCnPago"))})
                    ' The rounded 0.72 equals 3 % of 24, the prompt-payment percentage applied to
                    ' the amount worked out from the copied line. The 1.5 % surcharge is checked
                    ' as a percentage only.
                    Assert.Equal({3, 0.72, 1.5}, {CDbl(copia("DescProPagoPor")), Math.Round(CDbl(copia("DescProPagoEur")), 2), CDbl(copia("RecargFinanPor"))})
                Else
                    ' With no condition, idCnPago must hold 0, not NULL, because CInt on a DBNull
                    ' value throws.
                    Assert.Equal({3101, 0}, {CInt(copia("idCliente")), CInt(copia("idCnPago"))})
                    ' For client 3101 the total must be exactly base + VAT + equivalence surcharge
                    ' to the cent, with no prompt-payment or financial amount. For example, a base
                    ' of 20 with 4.2 of VAT gives 24.2.
                    Assert.Equal({0, 0, Math.Round(CDbl(copia("BaseImponible")) + CDbl(copia("IvaEuros")) + CDbl(copia("RecargEquivEur")), 2)}, {CDbl(copia("DescProPagoEur")), CDbl(copia("RecargFinanPor")), Math.Round(CDbl(copia("Total")), 2)})
                End If
            Next
        Next
        ' With no counter on quote 3100, the copy from the list must still create a quote for
        ' client 3100.
        mBD.Ejecutar("UPDATE Presupuesto SET idCfgContador = NULL WHERE idPresupuesto = 3100")
        EnHiloUI(Sub()
                     Dim lista = AbrirLista(Of PREPresupuesto.Presupuesto_T_General)("Presupuesto_T_General", 1000, 1000)
                     Enfocar(lista, "idPresupuesto", 3100)
                     Llamar(lista, "ReplicarPresupuesto", True, True, 3100)
                     lista.Close()
                 End Sub)
        Assert.Equal(3100, CInt(mBD.Valor("SELECT idCliente FROM Presupuesto WHERE idPresupuesto = (SELECT MAX(idPresupuesto) FROM Presupuesto)")))
        ' The counter is restored but the form of payment is cleared, so the next two copies fail
        ' after their new row has been reserved.
        mBD.Ejecutar("UPDATE Presupuesto SET idCfgContador = 1000, idTipFormaPago = NULL WHERE idPresupuesto = 3100")
        ' The highest id is taken before the failing copies. Any half-made quote left behind would
        ' raise it.
        Dim ultima As Integer = CInt(mBD.Valor("SELECT MAX(idPresupuesto) FROM Presupuesto"))
        EnHiloUI(Sub()
                     Dim lista = AbrirLista(Of PREPresupuesto.Presupuesto_T_General)("Presupuesto_T_General", 1000, 1000)
                     Enfocar(lista, "idPresupuesto", 3100)
                     Llamar(lista, "ReplicarPresupuesto", True, True, 3100)
                     lista.Close()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 3100)
                     Llamar(ficha, "ReplicarPresupuesto", True, True, 3100)
                     ficha.Close()
                 End Sub, "ReplicarPresupuesto")
        ' An unchanged maximum proves that both the list copy and the record-form copy removed the
        ' row they had reserved.
        Assert.Equal(ultima, CInt(mBD.Valor("SELECT MAX(idPresupuesto) FROM Presupuesto")))
    End Sub

    ''' <summary>A material line read back (its concept box holds the -1 the search leaves) shows Materiales.</summary>
    <Fact>
    Public Sub LaLineaDeMaterialLeidaSigueSiendoDeMaterial()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 1)
                     ' Metodo_TDBGridBTN_Click is a non-public method of the base FormFicha, found
                     ' by its exact (String, String) signature. The ("prelinea", "Lineas") pair
                     ' shows the lines tab, as the tab's button does.
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"prelinea", "Lineas"})
                     ' The concept option is ticked on purpose, so the assertion proves that
                     ' reading the row resets the choice to Materiales instead of leaving it as it
                     ' was.
                     CType(Caja(ficha, "RadioButConceptosFacturables"), RadioButton).Checked = True
                     ' RowColChange is called with null sender and arguments only to make the form
                     ' read the current line into its boxes again.
                     Llamar(ficha, "TDBGrid1_RowColChange_1", Nothing, Nothing)
                     Assert.Equal("-1", Caja(ficha, "txtprelinea_4").Text)
                     Assert.True(CType(Caja(ficha, "RadioButMaterial"), RadioButton).Checked)
                     ficha.Close()
                 End Sub)
    End Sub

End Class
