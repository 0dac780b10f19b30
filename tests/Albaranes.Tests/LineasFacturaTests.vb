' Invoice lines updated (PREEAActualizarLineasFactura's EA_ActualizarLineasFactura_T_General, "Actualizar Facturas"): the sales invoice lines
' between two dates; a new quantity moves the stock and the movement, a new price recalculates the line and the
' invoice, both are recorded in FaVentaLinActualizada; a quantity the stock can't give is refused and told.
' The purchase invoice lines the same way (Compras). "Eliminar Líneas Facturas" (FrmEliminar) deletes the chosen lines, gives their stock back and recalculates the invoice.
<Collection("BaseDatosAlbaranes")>
Public Class LineasFacturaTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Opens the invoice-line form for one month: the dates run from the 1st to the 30th (all of
    ''' November by default, but only up to 30 December for month 12). The circuit's radio button,
    ''' RB_FV for sales by default or RB_FC for purchases, is clicked last, after both dates are
    ''' set.
    ''' </summary>
    Private Shared Function Abrir(Optional ByVal circuito As String = "RB_FV", Optional ByVal mes As Integer = 11) As PREEAActualizarLineasFactura.EA_ActualizarLineasFactura_T_General
        Dim f As New PREEAActualizarLineasFactura.EA_ActualizarLineasFactura_T_General
        f.Show()
        ' Controls.Find with True also searches nested containers, and (0) throws if no control
        ' has that name, so a renamed control fails here.
        CType(f.Controls.Find("FIni", True)(0), DateTimePicker).Value = New Date(2026, mes, 1)
        CType(f.Controls.Find("FFin", True)(0), DateTimePicker).Value = New Date(2026, mes, 30)
        CType(f.Controls.Find(circuito, True)(0), RadioButton).PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Scans every row of the GC grid's main view and, for each row whose key column (idFaVentaLin,
    ''' or idFaCompraLin for purchases) equals idLinea, writes valor into columna. If no row
    ''' matches, nothing is changed and no error is raised.
    ''' </summary>
    Private Shared Sub Cambiar(ByVal f As Form, ByVal idLinea As Integer, ByVal columna As String, ByVal valor As Double, Optional ByVal clave As String = "idFaVentaLin")
        Dim grid = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        For h As Integer = 0 To grid.RowCount - 1
            If CInt(grid.GetRowCellValue(h, clave)) = idLinea Then
                grid.SetRowCellValue(h, columna, valor)
                ' The changed row is also ticked in Seleccion, the column these tests use to mark
                ' rows for the process.
                grid.SetRowCellValue(h, "Seleccion", True)
            End If
        Next
    End Sub

    <Fact>
    Public Sub NuevaCantidadYPrecioSeGrabanYLaCantidadSinStockSeRechaza()
        ' The stock of material 1 in warehouse 1 is taken before the run, so the check below is
        ' relative and does not depend on the seeded figure.
        Dim stock = BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=1 AND idAlmacen=1")
        Using avisos As New Mensajes
            Using f = Abrir()
                Cambiar(f, 2, "Cantidad Nueva", 6)
                Cambiar(f, 2, "PreUni Nuevo", 1)
                Cambiar(f, 1, "Cantidad Nueva", 1000)
                ' The process is run inside the form's Using, so the form is disposed before the
                ' database is checked. The Mensajes capture stays open around it to collect the
                ' warning.
                f.EjecutarProceso("ActualizarFacturas")
            End Using
            Assert.Single(avisos.Textos)
            Assert.Contains("Llave inglesa", avisos.Textos(0))
        End Using
        Assert.Equal(6.0, BaseDatosAlbaranes.Numero("SELECT Cantidad FROM FaVentaLin WHERE idFaVentaLin=2"))
        Assert.Equal(6.0, BaseDatosAlbaranes.Numero("SELECT SubTotal FROM FaVentaLin WHERE idFaVentaLin=2"))
        Assert.Equal(1.0, BaseDatosAlbaranes.Numero("SELECT Cantidad FROM FaVentaLin WHERE idFaVentaLin=1"))
        ' Material 1's stock in warehouse 1 is expected to end 2 lower than it started.
        Assert.Equal(stock - 2, BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=1 AND idAlmacen=1"))
        Assert.Equal(6.0, BaseDatosAlbaranes.Numero("SELECT CantNueva FROM FaVentaLinActualizada WHERE idFaVentaLin=2"))
        Assert.Equal(18.0, BaseDatosAlbaranes.Numero("SELECT SubTotal FROM FaVenta WHERE idFaVenta=1"))
    End Sub

    ''' <summary>The purchases circuit (Compras): a purchase invoice line's new quantity brings that much more into the warehouse.</summary>
    <Fact>
    Public Sub EnComprasLaNuevaCantidadEntraEnElAlmacen()
        Dim stock = BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=3 AND idAlmacen=1")
        Using avisos As New Mensajes
            Using f = Abrir("RB_FC", 12)
                ' On the purchase grid the key column is idFaCompraLin, so it is passed to Cambiar
                ' explicitly.
                Cambiar(f, 1, "Cantidad Nueva", 3, "idFaCompraLin")
                Cambiar(f, 1, "PreUni Nuevo", 8, "idFaCompraLin")
                f.EjecutarProceso("ActualizarFacturas")
            End Using
            ' The purchase run is expected to show no message at all.
            Assert.Empty(avisos.Textos)
        End Using
        ' 3 x 8 = 24 for the purchase line's new subtotal.
        Assert.Equal(24.0, BaseDatosAlbaranes.Numero("SELECT SubTotal FROM FaCompraLin WHERE idFaCompraLin=1"))
        ' Material 3's stock is expected to rise by 1 as the line's new quantity comes into the
        ' warehouse.
        Assert.Equal(stock + 1, BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=3 AND idAlmacen=1"))
    End Sub

    <Fact>
    Public Sub EliminarLineasDevuelveElStockYRecalculaLaFactura()
        ' Invoice 2400 is seeded with subtotal 9, the sum of its two lines (3 + 6). Its total of
        ' 10.89 is 9 plus VAT of 0.63 + 1.26 = 1.89, which is 21 % of each line.
        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente, idTipIva, DescPor, RecargEquivPor, RecargFinanPor, DescProPagoPor, SubTotal, Total) VALUES (2400, 'FV02400', 2000, 1, 0, 0, 0, 0, 9, 10.89)")
        mBD.Ejecutar("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, Total, IvaEuros) VALUES (2400, 2400, 2, 'Tornillo M8', 3, 1, 3, 3, 0.63)")
        mBD.Ejecutar("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, Total, IvaEuros) VALUES (2401, 2400, 3, 'Llave inglesa', 1, 6, 6, 6, 1.26)")
        Dim stock = BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=2 AND idAlmacen=1")
        Dim lineas = mBD.Consultar("SELECT FaVentaLin.idFaVentaLin, FaVenta.idFaVenta, FaVenta.NumOficial, FaVentaLin.idMaterial, FaVentaLin.DesLinea, FaVentaLin.Cantidad, CAST(1 AS BIT) AS [Re-Actualizar Stock] FROM FaVentaLin INNER JOIN FaVenta ON FaVentaLin.idFaVenta = FaVenta.idFaVenta WHERE FaVentaLin.idFaVentaLin = 2400")
        Using respuestas As New Respuestas, f As New PREEAActualizarLineasFactura.FrmEliminar(lineas, "VENTAS", 1)
            f.Show()
            ' TbtnAceptar_Click is non-public, so it is invoked through reflection, with the form
            ' itself as sender.
            f.GetType.GetMethod("TbtnAceptar_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            ' Two boxes titled "Eliminar líneas" are expected, and Respuestas answers Yes to both.
            Assert.Equal({"Eliminar líneas", "Eliminar líneas"}, respuestas.Textos)
        End Using
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin WHERE idFaVentaLin = 2400"))
        ' Stock goes up by 3, the quantity of the deleted Tornillo M8 line.
        Assert.Equal(stock + 3, BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=2 AND idAlmacen=1"))
        Assert.Equal(6.0, BaseDatosAlbaranes.Numero("SELECT SubTotal FROM FaVenta WHERE idFaVenta = 2400"))
    End Sub

End Class
