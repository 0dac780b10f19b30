' The point of sale (PRETPV) as the menu opens it: a sale written as a delivery note, its payment into the till
' and the cash journal, a voucher with its customer, a return, and the journal's close of the day.
Public Class TPVTests
    Implements IClassFixture(Of BaseDatosTPV)

    ''' <summary>
    ''' One BaseDatosTPV is shared by every test of the class through IClassFixture. A fresh test
    ''' instance still sees every row that earlier tests wrote, which is why several tests compare
    ''' before and after values or restore the shift's state at their end.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosTPV

    ''' <summary>
    ''' xUnit builds a new TPVTests for each test and passes in the same fixture each time, so this
    ''' field is the only link to the databases.
    ''' </summary>
    Public Sub New(ByVal bd As BaseDatosTPV)
        mBD = bd
    End Sub

    ''' <summary>The POS opened as the menu opens it, with one ticket line: the article's code typed in the new line.</summary>
    Private Shared Function TPVConLinea(ByVal idMaterial As Integer, ByVal cantidad As Double) As PRETPV.AlVenta_F_TPV
        ' The form opens as the menu opens it, without any arguments.
        Dim tpv As New PRETPV.AlVenta_F_TPV
        ' Show followed by DoEvents lets the form's load and its first grid row exist before any
        ' cell is set.
        tpv.Show()
        Application.DoEvents()
        ' Both values go into whichever row has focus right after load, which is the sale's new
        ' line. The article code comes first so that the quantity is set on a line that already
        ' names its article.
        tpv.GV.SetRowCellValue(tpv.GV.FocusedRowHandle, "idMaterial", idMaterial)
        tpv.GV.SetRowCellValue(tpv.GV.FocusedRowHandle, "Cantidad", cantidad)
        ' UpdateCurrentRow commits the edited line to the sale. Without it, CrearAlbaran and the
        ' payment window could find no line to charge.
        tpv.GV.UpdateCurrentRow()
        Return tpv
    End Function

    ''' <summary>An article read by the scanner: its barcode typed in the line's code cell, then Enter.</summary>
    Private Shared Sub Escanear(ByVal tpv As PRETPV.AlVenta_F_TPV, ByVal codigo As String)
        Teclear(tpv, "CodigoBarra", codigo)
    End Sub

    ''' <summary>A value typed in the focused line's cell of the field, then Enter.</summary>
    Private Shared Sub Teclear(ByVal tpv As PRETPV.AlVenta_F_TPV, ByVal campo As String, ByVal texto As String)
        ' The typing goes through the DataGridView inside GC, not through GV. First throws if GC
        ' holds no DataGridView.
        Dim rejilla As DataGridView = tpv.GC.Controls.OfType(Of DataGridView)().First()
        ' Focusing the named column first decides which cell BeginEdit opens for editing.
        tpv.GV.FocusedColumn = tpv.GV.Columns(campo)
        rejilla.BeginEdit(True)
        rejilla.EditingControl.Text = texto
        ' &H100 is the Win32 WM_KEYDOWN message and carries Enter as its key. PreProcessMessage
        ' hands it to the edit control's key preprocessing, as a real keypress would.
        Dim intro As Message = Message.Create(rejilla.EditingControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        rejilla.EditingControl.PreProcessMessage(intro)
    End Sub

    ''' <summary>
    ''' Find searches every nested child. Single throws when no control, or more than one, carries
    ''' the name, so a renamed or duplicated control fails the test right here.
    ''' </summary>
    Private Shared Function Control(ByVal f As Form, ByVal nombre As String) As Control
        Return f.Controls.Find(nombre, True).Single()
    End Function

    ''' <summary>
    ''' Two units of article 11000 are written as a delivery note. The asserts give a base of 24,20,
    ''' which is 12,10 a unit, and a total of 29,28, which is 24,20 × 1,21.
    ''' </summary>
    <Fact>
    Public Sub VentaEscribeElAlbaranConSusLineasYDescuentaElStock()
        ' The stock is read before the sale and checked after EnHiloUI returns, so whatever
        ' earlier tests did to this article does not matter.
        Dim stock As Double = mBD.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial = 11000")
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11000, 2)
                     Dim numero As String = tpv.CrearAlbaran()
                     ' The number returned by CrearAlbaran is the only handle on the new note, and
                     ' the following queries reach its lines and movements through its idAlVenta.
                     Dim albaran As DataRow = mBD.Consultar("SELECT idAlVenta, idCliente, BaseImponible, Total FROM AlVenta WHERE NumOficial = '" & numero & "'").Rows(0)
                     Assert.StartsWith("TPV-", numero)
                     Assert.Equal(2, CInt(albaran("idCliente")))
                     Assert.Equal(24.2, CDbl(albaran("BaseImponible")), 2)
                     Assert.Equal(29.28, CDbl(albaran("Total")), 2)
                     Assert.Equal(2.0, mBD.Numero("SELECT Cantidad FROM AlVentaLin WHERE idMaterial = 11000 AND idAlVenta = " & albaran("idAlVenta").ToString))
                     ' The stock movement is tied to the same note and carries its official
                     ' number.
                     Assert.Equal(numero, mBD.Consultar("SELECT NumOficial FROM HisMovMat WHERE idAlVenta = " & albaran("idAlVenta").ToString).Rows(0)(0).ToString)
                     tpv.Close()
                 End Sub, "crearBoton")
        Assert.Equal(stock - 2, mBD.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial = 11000"))
    End Sub

    ''' <summary>
    ''' Two articles read by the scanner (the barcode typed in the new line and Enter): each Enter leaves its line in the
    ''' sale and opens the next, so what COBRAR drops first (btnCobrar_Click's CancelUpdateCurrentRow, the line not yet begun) is the empty one.
    ''' </summary>
    <Fact>
    Public Sub ElLectorDejaCadaLineaEnLaVentaYCobrarSoloQuitaLaVacia()
        ' The form opens with nothing typed, so both lines come only from the two scans.
        EnHiloUI(Sub()
                     Dim tpv As New PRETPV.AlVenta_F_TPV
                     tpv.Show()
                     Application.DoEvents()
                     For Each codigo As String In {"8411000000011", "8411000000028"}
                         Escanear(tpv, codigo)
                     Next
                     ' The total is compared as displayed text with a decimal comma. 21,96 is the
                     ' base of 18,15 (asserted below) × 1,21.
                     Assert.Equal("21,96", Control(tpv, "txtTotal").Text)
                     ' This drops the empty line that the second scan left open, so the note gets
                     ' exactly the two scanned lines that the count asserts.
                     tpv.GV.CancelUpdateCurrentRow()
                     Dim numero As String = tpv.CrearAlbaran()
                     Assert.Equal(18.15, mBD.Numero("SELECT BaseImponible FROM AlVenta WHERE NumOficial = '" & numero & "'"), 2)
                     Assert.Equal(2.0, mBD.Numero("SELECT COUNT(*) FROM AlVentaLin INNER JOIN AlVenta ON AlVenta.idAlVenta = AlVentaLin.idAlVenta WHERE NumOficial = '" & numero & "'"))
                     tpv.Close()
                 End Sub, "crearBoton")
    End Sub

    ''' <summary>
    ''' Enter in the last line's quantity (GV_KeyDown, the column captioned "Cantidad") opens the next line: the article scanned
    ''' after it is a second line, not the last one's replacement.
    ''' </summary>
    <Fact>
    Public Sub IntroEnLaCantidadDeLaUltimaLineaAbreLaSiguiente()
        ' The quantities are worked out from the asserts. With one unit of each article the base
        ' is 18,15 (previous test). With 3 of the first it is 42,35. The difference, 24,20, is two
        ' extra units of the first article at 12,10, which leaves 6,05 for the second.
        EnHiloUI(Sub()
                     Dim tpv As New PRETPV.AlVenta_F_TPV
                     tpv.Show()
                     Application.DoEvents()
                     Escanear(tpv, "8411000000011")
                     ' Focus returns to the first line, which the scan left behind, so Cantidad is
                     ' typed in the last real line and not in the new empty one.
                     tpv.GV.FocusedRowHandle = 0
                     Teclear(tpv, "Cantidad", "3")
                     Escanear(tpv, "8411000000028")
                     ' As when charging, the empty line opened after the second scan is dropped
                     ' before the note is created.
                     tpv.GV.CancelUpdateCurrentRow()
                     Dim numero As String = tpv.CrearAlbaran()
                     Assert.Equal(42.35, mBD.Numero("SELECT BaseImponible FROM AlVenta WHERE NumOficial = '" & numero & "'"), 2)
                     tpv.Close()
                 End Sub, "crearBoton")
    End Sub

    ''' <summary>The POS closed with a scanned line and the scanner's next line open (the row being added): it closes without an error.</summary>
    <Fact>
    Public Sub CerrarConLaLineaSiguienteAbierta()
        EnHiloUI(Sub()
                     Dim tpv As New PRETPV.AlVenta_F_TPV
                     tpv.Show()
                     Application.DoEvents()
                     Escanear(tpv, "8411000000011")
                     tpv.Close()
                     ' IsDisposed is true only if Close ran to its end while the new row was still
                     ' being added.
                     Assert.True(tpv.IsDisposed)
                 End Sub, "crearBoton")
    End Sub

    ''' <summary>
    ''' The filter text is set directly on txtFiltro. Only one article's description contains it,
    ''' and the grid's row count confirms that no other row stays visible.
    ''' </summary>
    <Fact>
    Public Sub BusquedaDeArticulosMuestraSoloLosQueLlevanLoEscrito()
        EnHiloUI(Sub()
                     Dim busqueda As New PRETPV.frmTPVMaterial
                     busqueda.Show()
                     Control(busqueda, "txtFiltro").Text = "Destor"
                     ' The control named GC is cast to a DevExpress GridControl, and its MainView
                     ' to a GridView, to read the rows the filter left.
                     Dim vista = CType(CType(Control(busqueda, "GC"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                     Assert.Equal(1, vista.RowCount)
                     Assert.Equal("Destornillador", vista.GetRowCellValue(0, "Descripcion").ToString)
                     busqueda.Close()
                 End Sub)
    End Sub

    ''' <summary>
    ''' Accepting the payment window without typing anything charges the whole 7,32 as cash. This
    ''' single sale moves TPVCaja, TPVDiario and AlVentaTPV together.
    ''' </summary>
    <Fact>
    Public Sub CobroEnEfectivoEntraEnLaCajaYEnElDiario()
        ' The till and the count of return vouchers are read before the sale, so the asserts check
        ' differences and do not depend on earlier tests.
        Dim caja As Double = mBD.Numero("SELECT Cantidad FROM TPVCaja WHERE idTPVCaja = 11001")
        Dim valesDevueltos As Double = mBD.Numero("SELECT COUNT(*) FROM AlVentaTPVValeDevolucion")
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11001, 1)
                     Dim cobro As New PRETPV.frmTPVCobrar(7.32, tpv, 11000, 0, tpv.idAlventa)
                     cobro.Show()
                     ' Nothing is typed in any payment box before Aceptar, so the amount passed to
                     ' the constructor is all that gets charged.
                     CType(Control(cobro, "btnAceptar"), Button).PerformClick()
                     tpv.Close()
                 End Sub, "crearBoton", "ImprimirTicket")
        Assert.Equal(caja + 7.32, mBD.Numero("SELECT Cantidad FROM TPVCaja WHERE idTPVCaja = 11001"), 2)
        ' TOP 1 by descending idTPVDiario picks the journal row this payment wrote, since it is
        ' the newest.
        Dim diario As DataRow = mBD.Consultar("SELECT TOP 1 Efectivo, Motivo, CantidadCaja, idAlVenta FROM TPVDiario ORDER BY idTPVDiario DESC").Rows(0)
        Assert.Equal("VENTA", diario("Motivo").ToString)
        Assert.Equal(7.32, CDbl(diario("Efectivo")), 2)
        ' The journal row's idAlVenta leads to the sale's payment record, and both must show the
        ' same cash amount.
        Assert.Equal(7.32, mBD.Numero("SELECT Efectivo FROM AlVentaTPV WHERE idAlVenta = " & diario("idAlVenta").ToString), 2)
        ' A plain cash payment must not add a return voucher.
        Assert.Equal(valesDevueltos, mBD.Numero("SELECT COUNT(*) FROM AlVentaTPVValeDevolucion"))
    End Sub

    ''' <summary>COBRAR and VALE with a seller whose staff row is gone (removed after being chosen): no payment window opens on the sale.</summary>
    <Fact>
    Public Sub CobrarConUnVendedorSinFichaNoAbreElCobro()
        ' The flag is set inside the timer's handler. It stays False only if no payment window
        ' ever appears.
        Dim abierto As Boolean = False
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11001, 1)
                     ' The seller box gets an id with no staff row. The sale line itself stays
                     ' valid, so only the missing seller can keep the payment window closed.
                     Control(tpv, "idPersonal").Text = "11099"
                     ' A Windows Forms timer ticks on this UI thread while a modal loop started by
                     ' either click pumps messages. Every 100 ms it closes any payment window that
                     ' opened, so the test cannot hang on one.
                     Using reloj As New Timer With {.Interval = 100}
                         AddHandler reloj.Tick, Sub()
                                                    For Each cobro In Application.OpenForms.OfType(Of PRETPV.frmTPVCobrar).ToList()
                                                        abierto = True
                                                        cobro.Close()
                                                    Next
                                                End Sub
                         reloj.Start()
                         ' Both buttons are clicked in turn so that COBRAR and VALE are each
                         ' checked under the same timer.
                         CType(Control(tpv, "btnCobrar"), Button).PerformClick()
                         CType(Control(tpv, "btnVale"), Button).PerformClick()
                     End Using
                     tpv.Close()
                 End Sub, "crearBoton", "CONSTRUCTOR 1", "btnCobrar_Click", "CONSTRUCTOR 2", "btnVale_Click")
        Assert.False(abierto)
    End Sub

    ''' <summary>A sale of 7,32 paid 5,00 in cash and 2,32 by card: the till grows by the sale once, each payment in its own column.</summary>
    <Fact>
    Public Sub CobroEnEfectivoYTarjetaEntraUnaVezEnLaCaja()
        ' The till's columns are read before the sale, so each assert below checks only what this
        ' payment added.
        Dim antes As DataRow = mBD.Consultar("SELECT Cantidad, Efectivo, Tarjeta FROM TPVCaja WHERE idTPVCaja = 11001").Rows(0)
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11001, 1)
                     Dim cobro As New PRETPV.frmTPVCobrar(7.32, tpv, 11000, 0, tpv.idAlventa)
                     cobro.Show()
                     ' The card amount is typed first and the cash amount second. Together they
                     ' make 2,32 + 5,00 = 7,32, the sale's amount.
                     For Each pago In {({"txtTarjeta", "2,32"}), ({"txtEfectivo", "5,00"})}
                         Dim caja = CType(Control(cobro, pago(0)), TextBox)
                         ' Focus followed by DoEvents lets the box's focus handling run before
                         ' SelectAll. The typed text then replaces what the box held instead of
                         ' adding to it.
                         caja.Focus()
                         Application.DoEvents()
                         caja.SelectAll()
                         HiloUI.Teclear(caja, pago(1))
                     Next
                     CType(Control(cobro, "btnAceptar"), Button).PerformClick()
                     tpv.Close()
                 End Sub, "crearBoton", "ImprimirTicket")
        Dim despues As DataRow = mBD.Consultar("SELECT Cantidad, Efectivo, Tarjeta FROM TPVCaja WHERE idTPVCaja = 11001").Rows(0)
        ' The till's Cantidad grows by 7,32 exactly once, while Efectivo and Tarjeta grow by 5,00
        ' and 2,32 respectively.
        Assert.Equal(7.32, CDbl(despues("Cantidad")) - CDbl(antes("Cantidad")), 2)
        Assert.Equal(5.0, CDbl(despues("Efectivo")) - CDbl(antes("Efectivo")), 2)
        Assert.Equal(2.32, CDbl(despues("Tarjeta")) - CDbl(antes("Tarjeta")), 2)
    End Sub

    ''' <summary>
    ''' A sale of 1000 or more paid by card: entering Tarjeta takes the whole amount from the cash box, and the card box reads
    ''' "1.345,64" typed with its thousands point and decimal comma.
    ''' </summary>
    <Fact>
    Public Sub CobroConTarjetaDeMasDeMilLlevaElImporteYLeeLosCentimos()
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11001, 1)
                     ' The sale amount is set above 1000 so that the card box must read a
                     ' thousands separator.
                     Dim cobro As New PRETPV.frmTPVCobrar(1345.64, tpv, 11000, 0, tpv.idAlventa)
                     cobro.Show()
                     Dim tarjeta = CType(Control(cobro, "txtTarjeta"), TextBox)
                     tarjeta.Focus()
                     Application.DoEvents()
                     tarjeta.SelectAll()
                     ' The whole amount goes in as text with a point and a comma, as a cashier
                     ' would type it.
                     HiloUI.Teclear(tarjeta, "1.345,64")
                     CType(Control(cobro, "btnAceptar"), Button).PerformClick()
                     tpv.Close()
                 End Sub, "crearBoton", "ImprimirTicket")
        Dim cobrado As DataRow = mBD.Consultar("SELECT TOP 1 Efectivo, Tarjeta FROM AlVentaTPV ORDER BY idAlVentaTPV DESC").Rows(0)
        ' An Efectivo of 0 shows that the card took the whole amount. The card value is rounded to
        ' two places so the array comparison holds at the cent.
        Assert.Equal({0.0, 1345.64}, {CDbl(cobrado("Efectivo")), Math.Round(CDbl(cobrado("Tarjeta")), 2)})
    End Sub

    ''' <summary>
    ''' The same voucher is tried with two DNIs. The count grows by only one, so the pass with the
    ''' 12-character DNI writes no row, and the newest row is the one from the 44556677C pass.
    ''' </summary>
    <Fact>
    Public Sub ValeConLosDatosDelClienteYSinElSiElDNINoEsValido()
        Dim vales As Double = mBD.Numero("SELECT COUNT(*) FROM AlVentaTPVVale")
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11001, 2)
                     ' The total box is set to 14,64, which is 2 × 7,32 for the line's two units,
                     ' and the voucher takes its value from this box.
                     Control(tpv, "txtTotal").Text = "14,64"
                     For Each dni As String In {"445566778899", "44556677C"}
                         ' The three-argument constructor opens the window in voucher mode. A new
                         ' window is built on each pass, so nothing typed on the first pass
                         ' carries into the second.
                         Dim vale As New PRETPV.frmTPVCobrar(tpv, 11000, tpv.idAlventa)
                         vale.Show()
                         ' Aceptar comes first. Only after it are the customer's name and DNI
                         ' filled in and confirmed with BtnContinuar.
                         CType(Control(vale, "btnAceptar"), Button).PerformClick()
                         Control(vale, "txt_nomape").Text = "CARMEN VIDAL"
                         Control(vale, "txt_dni").Text = dni
                         CType(Control(vale, "BtnContinuar"), Button).PerformClick()
                         vale.Close()
                     Next
                     tpv.Close()
                 End Sub, "crearBoton", "ERROR EN DNI", "ImprimirVale")
        Dim fila As DataRow = mBD.Consultar("SELECT NumOficial, Importe, ImportePendiente, Cliente, DNI, FechaCaduca FROM AlVentaTPVVale ORDER BY idAlVentaTPVVale DESC").Rows(0)
        Assert.Equal(vales + 1, mBD.Numero("SELECT COUNT(*) FROM AlVentaTPVVale"))
        Assert.StartsWith("VAL-", fila("NumOficial").ToString)
        Assert.Equal(14.64, CDbl(fila("ImportePendiente")), 2)
        Assert.Equal("CARMEN VIDAL", fila("Cliente").ToString)
        ' The voucher expires 30 days from today.
        Assert.Equal(Today.AddDays(30), CDate(fila("FechaCaduca")))
    End Sub

    ''' <summary>A voucher issued with the customer's name and DNI left empty is worth the sale's total all the same.</summary>
    <Fact>
    Public Sub ValeSinLosDatosDelClienteValeElTotal()
        EnHiloUI(Sub()
                     Dim tpv = TPVConLinea(11001, 2)
                     ' The same 14,64 is used as in the previous test, so Importe and
                     ' ImportePendiente must both equal it even though no customer data is given.
                     Control(tpv, "txtTotal").Text = "14,64"
                     Dim vale As New PRETPV.frmTPVCobrar(tpv, 11000, tpv.idAlventa)
                     vale.Show()
                     CType(Control(vale, "btnAceptar"), Button).PerformClick()
                     CType(Control(vale, "BtnContinuar"), Button).PerformClick()
                     vale.Close()
                     tpv.Close()
                 End Sub, "crearBoton", "ImprimirVale")
        Dim fila As DataRow = mBD.Consultar("SELECT Importe, ImportePendiente, Cliente FROM AlVentaTPVVale ORDER BY idAlVentaTPVVale DESC").Rows(0)
        ' With the name left empty, the stored Cliente reads back as an empty string.
        Assert.Equal("", fila("Cliente").ToString)
        Assert.Equal({14.64, 14.64}, {Math.Round(CDbl(fila("Importe")), 2), Math.Round(CDbl(fila("ImportePendiente")), 2)})
    End Sub

    ''' <summary>
    ''' The first half checks that a return with no lines does nothing. The second half returns one
    ''' unit of article 11001 and checks the stock, the article's total stock and the journal.
    ''' </summary>
    <Fact>
    Public Sub DevolucionDevuelveLasUnidadesYSacaElImporteDeLaCaja()
        Dim stock As Double = mBD.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial = 11001")
        Dim lineas As New DataTable
        ' The columns are added without types, so each row's values are held as text.
        For Each c As String In {"idMaterial", "desLinea", "PrecioUni", "DescPor", "Cantidad", "Total", "idAlmacen"}
            lineas.Columns.Add(c)
        Next
        EnHiloUI(Sub()
                     ' The empty return is built from a Clone of the table, which has the columns
                     ' but no rows, and an amount of 0.
                     Dim vacia As New PRETPV.frmTPVDevolucion(0, 11000, lineas.Clone, 2, 11000)
                     vacia.Show()
                     CType(Control(vacia, "btnAceptar"), Button).PerformClick()
                     ' The window is still visible after Aceptar, which shows an empty return is
                     ' refused.
                     Assert.True(vacia.Visible)
                     vacia.Close()
                 End Sub, "Devolución")
        lineas.Rows.Add(11001, "Destornillador", 7.32, 0, 1, 7.32, 0)
        ' The second return is built outside EnHiloUI and never shown. Devolver is called on it
        ' directly.
        Dim devolucion As New PRETPV.frmTPVDevolucion(7.32, 11000, lineas, 2, 11000)
        devolucion.Devolver()
        Assert.Equal(stock + 1, mBD.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial = 11001"))
        ' After the return, MatAnexo's StockActual must equal the sum of Stock over every
        ' warehouse row for the article.
        Assert.Equal(mBD.Numero("SELECT SUM(Stock) FROM MatAlmacen WHERE idMaterial = 11001"), mBD.Numero("SELECT StockActual FROM MatAnexo WHERE idMaterial = 11001"))
        Dim diario As DataRow = mBD.Consultar("SELECT TOP 1 Efectivo, Motivo FROM TPVDiario ORDER BY idTPVDiario DESC").Rows(0)
        Assert.Equal("DEVOLUCION", diario("Motivo").ToString)
        ' The returned 7,32 is taken out of the cash as a negative Efectivo on a DEVOLUCION row.
        Assert.Equal(-7.32, CDbl(diario("Efectivo")), 2)
    End Sub

    ''' <summary>The journal's VER TICKET, the journal shown modal as the POS shows it: the ticket's viewer is owned by the journal, so it stays in front of it.</summary>
    <Fact>
    Public Sub TicketDelDiarioQuedaDelanteDelDiario()
        ' This variable carries the ticket viewer's owner out of the timer handler, so it can be
        ' asserted after the dialog closes.
        Dim dueño As Form = Nothing
        EnHiloUI(Sub()
                     Dim diario As New PRETPV.DiarioCajaTPV("DIARIO", 11000, "Marta Ruiz Sanz")
                     Using reloj As New Timer With {.Interval = 100}
                         AddHandler reloj.Tick, Sub()
                                                    ' ShowDialog blocks this method. The timer does the
                                                    ' work from inside the modal loop once the journal
                                                    ' is visible, and stops itself so the work runs only
                                                    ' once.
                                                    If Not diario.Visible Then Return
                                                    reloj.Stop()
                                                    CType(Control(diario, "FeIni"), DateTimePicker).Value = New Date(2026, 12, 1)
                                                    Dim gv = CType(CType(Control(diario, "GC"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                                    ' First throws unless a listed row has idAlVenta
                                                    ' 11000. Focusing that row picks which sale VER
                                                    ' TICKET shows.
                                                    gv.FocusedRowHandle = Enumerable.Range(0, gv.RowCount).First(Function(i) CInt(gv.GetRowCellValue(i, "idAlVenta")) = 11000)
                                                    CType(Control(diario, "verTicket"), Button).PerformClick()
                                                    ' Single finds the viewer among the open forms by
                                                    ' the name frmReport, and fails if there is none or
                                                    ' more than one.
                                                    Dim ticket As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = "frmReport")
                                                    dueño = ticket.Owner
                                                    ticket.Dispose()
                                                    ' Closing the journal ends ShowDialog. A form shown
                                                    ' with ShowDialog is not disposed on close, so it is
                                                    ' disposed explicitly just after.
                                                    diario.Close()
                                                End Sub
                         reloj.Start()
                         diario.ShowDialog()
                         diario.Dispose()
                     End Using
                     Assert.IsType(Of PRETPV.DiarioCajaTPV)(dueño)
                 End Sub)
    End Sub

    ''' <summary>A later shift of the day opened as on screen (Turno, Inicio día / turno, then a click on the seller): the day keeps its one till (TPVCaja), and the shift opens with what the last close left, cents included.</summary>
    <Fact>
    Public Sub OtroTurnoDelDiaNoAbreOtraCaja()
        ' Marking every shift closed makes the POS go through opening a new shift.
        mBD.Ejecutar("UPDATE TPVApeCie SET ApeCie = 0")
        ' The inserted closing row takes the next free id, leaves a till of 200,5, and belongs to
        ' shift 11099. The new shift's opening entry must copy 200,5 exactly, cents included.
        mBD.Ejecutar("INSERT INTO TPVDiario (idTPVDiario, Fecha, Hora, idVendedor, Credito, Cheque, Efectivo, Cambio, Tarjeta, Vale, ValeDevolucion, Motivo, CantidadCaja, idAlVenta, idTPVApeCie) " &
                     "SELECT MAX(idTPVDiario) + 1, '" & Format(Today, "dd/MM/yyyy") & "', '08:00', 11000, 0, 0, 0, 0, 0, 0, 0, 'SALIDA DE CIERRE', 200.5, -1, 11099 FROM TPVDiario")
        EnHiloUI(Sub()
                     Dim tpv As New PRETPV.AlVenta_F_TPV
                     tpv.Show()
                     Application.DoEvents()
                     For Each boton As String In {"BtnShift", "BtnSifth_InicioDiaTurno"}
                         CType(Control(tpv, boton), Button).PerformClick()
                     Next
                     Dim vendedores As DataGridView = Control(tpv, "GridControl1").Controls.OfType(Of DataGridView)().First()
                     ' Control.OnClick is protected, so it is invoked through reflection to click
                     ' the sellers grid as a mouse click would.
                     GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vendedores, {EventArgs.Empty})
                     tpv.Close()
                 End Sub, "crearBoton", "APERTURA DE CAJA")
        ' Only one TPVCaja row may exist for today's date, the one the fixture created.
        Assert.Equal(1.0, mBD.Numero("SELECT COUNT(*) FROM TPVCaja WHERE Fecha = '" & Format(Today, "dd/MM/yyyy") & "'"))
        Assert.Equal(200.5, mBD.Numero("SELECT TOP 1 CantidadCaja FROM TPVDiario WHERE Motivo = 'ENTRADA DE APERTURA' ORDER BY idTPVDiario DESC"))
        ' The cleanup removes the rows of shift 11099 and of the shift this test opened, since
        ' both ids are above 11001. It then reopens the fixture's shift 11001 for the other tests.
        mBD.Ejecutar("DELETE FROM TPVDiario WHERE idTPVApeCie > 11001")
        mBD.Ejecutar("DELETE FROM TPVApeCie WHERE idTPVApeCie > 11001")
        mBD.Ejecutar("UPDATE TPVApeCie SET ApeCie = 1 WHERE idTPVApeCie = 11001")
    End Sub

    ''' <summary>
    ''' The close runs in the journal opened as CIERRE. The opening box must show the fixture's 300.
    ''' After the close, no shift may stay open, and the day's closing report must return rows.
    ''' </summary>
    <Fact>
    Public Sub DiarioDeCajaYCierreDelDia()
        EnHiloUI(Sub()
                     Dim diario As New PRETPV.DiarioCajaTPV("CIERRE", 11000, "Marta Ruiz Sanz")
                     diario.Show()
                     Application.DoEvents()
                     Assert.Equal("300", Control(diario, "txtCajaApertura").Text)
                     Assert.Equal("Marta Ruiz Sanz", Control(diario, "personal").Text)
                     ' TBtnCierre prepares the close and btnContinuar confirms it. The asserts
                     ' show the confirmation writes SALIDA DE CIERRE and then CIERRE DE CAJA.
                     CType(Control(diario, "TBtnCierre"), Button).PerformClick()
                     CType(Control(diario, "btnContinuar"), Button).PerformClick()
                     diario.Close()
                 End Sub, "PRETPV", "OPERACION REALIZADA")
        Dim filas As DataTable = mBD.Consultar("SELECT TOP 2 Motivo, CantidadCaja FROM TPVDiario ORDER BY idTPVDiario DESC")
        Assert.Equal("CIERRE DE CAJA", filas.Rows(0)("Motivo").ToString)
        Assert.Equal("SALIDA DE CIERRE", filas.Rows(1)("Motivo").ToString)
        ' With nothing typed as what to leave, the closing exit's CantidadCaja is the fixture's
        ' 300.
        Assert.Equal(300.0, CDbl(filas.Rows(1)("CantidadCaja")))
        Assert.Equal(0.0, mBD.Numero("SELECT COUNT(*) FROM TPVApeCie WHERE ApeCie = 1"))
        Assert.NotEqual(0, mBD.Consultar("EXEC PInformeCierre '" & Format(Today, "dd/MM/yyyy") & "'").Rows.Count)
        ' The close left every shift closed. Shift 11001 is reopened so later tests sharing the
        ' fixture still find an open shift.
        mBD.Ejecutar("UPDATE TPVApeCie SET ApeCie = 1 WHERE idTPVApeCie = 11001")
    End Sub

    ''' <summary>
    ''' The close takes out what the till holds (its last CantidadCaja) less the shift's card 14,64, which adds to the till
    ''' but not to the cash, less what is left: 370,28 - 14,64 - 200. An earlier shift's cheque that day and a voucher
    ''' handed out on a return (CREACION VALE DEVOLUCION) are not taken off.
    ''' </summary>
    <Fact>
    Public Sub LaSalidaDeCierreEsLoQueSaleDeLaCaja()
        ' Each string fills Cheque, Efectivo, Tarjeta, Vale, Motivo, CantidadCaja and idTPVApeCie
        ' in that order. The first row belongs to shift 11000, and the other two belong to the
        ' open shift 11001.
        For Each fila As String In {"21.96, 0, 0, 0, 'VENTA', 321.96, 11000", "0, 0, 0, 14.64, 'CREACION VALE DEVOLUCION', 355.64, 11001", "0, 55.64, 14.64, 0, 'VENTA', 370.28, 11001"}
            ' Each row takes the next free id with MAX + 1. This keeps the last row, with its
            ' 370,28, as the newest CantidadCaja when the close reads the till.
            mBD.Ejecutar("INSERT INTO TPVDiario (idTPVDiario, Fecha, Hora, idVendedor, Credito, Cambio, ValeDevolucion, idAlVenta, Cheque, Efectivo, Tarjeta, Vale, Motivo, CantidadCaja, idTPVApeCie) " &
                         "SELECT MAX(idTPVDiario) + 1, '" & Format(Today, "dd/MM/yyyy") & "', '12:00', 11000, 0, 0, 0, -1, " & fila & " FROM TPVDiario")
        Next
        EnHiloUI(Sub()
                     Dim diario As New PRETPV.DiarioCajaTPV("CIERRE", 11000, "Marta Ruiz Sanz")
                     diario.Show()
                     Application.DoEvents()
                     CType(Control(diario, "TBtnCierre"), Button).PerformClick()
                     ' 200 is typed as what stays in the till, which turns the close's exit into
                     ' 370,28 - 14,64 - 200 = 155,64.
                     Control(diario, "txtCierreSalida").Text = "200"
                     CType(Control(diario, "btnContinuar"), Button).PerformClick()
                     diario.Close()
                 End Sub, "OPERACION REALIZADA")
        ' The exit is stored as a negative Efectivo, -155,64.
        Assert.Equal(-155.64, mBD.Numero("SELECT TOP 1 Efectivo FROM TPVDiario WHERE Motivo = 'SALIDA DE CIERRE' ORDER BY idTPVDiario DESC"), 2)
        ' As in the other close test, shift 11001 is reopened for the tests that follow.
        mBD.Ejecutar("UPDATE TPVApeCie SET ApeCie = 1 WHERE idTPVApeCie = 11001")
    End Sub

End Class
