Imports System.Reflection

''' <summary>A quote line made with the tab's "Nuevo reg." (PREPresupuesto's TBtnNuevo_Click, calcularAutoOrden).</summary>
Partial Public Class VentasTests

    ''' <summary>After a line of Orden 1, the line made with "Nuevo reg." is saved with Orden 2.</summary>
    <Fact>
    Public Sub LaLineaNuevaDelPresupuestoSigueElOrden()
        mBD.Ejecutar("INSERT INTO Presupuesto (idPresupuesto, NumOficial, idCliente, Nombre, RazonSocial, idTipEstadoPresupuesto, idTipFormaPago, idCnPago, idTipIva, idCfgContador, Fecha, Version) " &
                     "SELECT 3300, 'PRE-3300', idCliente, Nombre, RazonSocial, 0, idTipFormaPago, idCnPago, idTipIva, idCfgContador, Fecha, 1 FROM Presupuesto WHERE idPresupuesto = 2")
        mBD.Ejecutar("INSERT INTO PreLinea (idPreLinea, idPresupuesto, Orden, DesLinea, Cantidad, PreUni, Subtotal, Total, CantidadInterna) VALUES (3300, 3300, 1, 'Primera', 1, 10, 10, 10, 1)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 3300)
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"prelinea", "Lineas"})
                     ficha.btnNuevaRela.PerformClick()
                     Caja(ficha, "txtprelinea_5").Text = "Segunda"
                     Caja(ficha, "txtprelinea_6").Text = "2"
                     Caja(ficha, "txtprelinea_7").Text = "5"
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(2, CInt(mBD.Valor("SELECT Orden FROM PreLinea WHERE idPresupuesto = 3300 AND DesLinea = 'Segunda'")))
    End Sub

    ''' <summary>
    ''' C.P.V. and Precio Unit. are boxes of any text (Editable) on the line's FLOAT columns: they read a figure as the number
    ''' boxes do, "1.100" is 1100 and the numeric keypad's decimal key gives the comma, and the line is saved with them.
    ''' </summary>
    <Fact>
    Public Sub LaLineaDelPresupuestoLeeElPuntoDeMilesYLaTeclaDecimal()
        mBD.Ejecutar("INSERT INTO Presupuesto (idPresupuesto, NumOficial, idCliente, Nombre, RazonSocial, idTipEstadoPresupuesto, idTipFormaPago, idCnPago, idTipIva, idCfgContador, Fecha, Version) " &
                     "SELECT 3310, 'PRE-3310', idCliente, Nombre, RazonSocial, 0, idTipFormaPago, idCnPago, idTipIva, idCfgContador, Fecha, 1 FROM Presupuesto WHERE idPresupuesto = 2")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 3310)
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"prelinea", "Lineas"})
                     ficha.btnNuevaRela.PerformClick()
                     Caja(ficha, "txtprelinea_5").Text = "Tornillo M8"
                     Dim mensaje = GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
                     Dim teclear = Sub(caja As Control, teclas As String)
                                       caja.Focus()
                                       For Each c As Char In teclas
                                           ' "|" is the numeric keypad's decimal key: its key down, then the point it writes.
                                           If c = "|"c Then mensaje.Invoke(caja, {Message.Create(caja.Handle, &H100, New IntPtr(Keys.Decimal), IntPtr.Zero)}) : c = "."c
                                           mensaje.Invoke(caja, {Message.Create(caja.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
                                       Next
                                   End Sub
                     teclear(Caja(ficha, "txtprelinea_6"), "1.100")
                     teclear(Caja(ficha, "txtprelinea_7"), "1|25")
                     Caja(ficha, "txtprelinea_5").Focus()
                     Application.DoEvents()
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        Assert.Equal(1100.0, CDbl(mBD.Valor("SELECT Cantidad FROM PreLinea WHERE idPresupuesto = 3310")))
        Assert.Equal(1.25, CDbl(mBD.Valor("SELECT PreUni FROM PreLinea WHERE idPresupuesto = 3310")))
    End Sub

End Class
