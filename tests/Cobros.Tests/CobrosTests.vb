Imports PREEAFaVenta
Imports PREEACobrarCobros

''' <summary>
''' Collections: invoices to collections (PREEAFaVenta's EA_FaVenta_T_General, NEGPrilaLin.Cobros) and collecting one
''' (PREEACobrarCobros' FrmCobrar).
''' </summary>
<Collection("BaseDatosCobros")>
Public Class CobrosTests

    ''' <summary>
    ''' Finds the first control named "GC" at any depth of the form and returns its grid control's
    ''' main view as a GridView. If no such control exists, indexing the empty result throws. If the
    ''' control or its view is of another type, the cast throws. EstadisticasTests also uses it, on
    ''' the statistics form and on the search dialog.
    ''' </summary>
    Friend Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>
    ''' Sets the "Seleccion" cell to True on each row whose value in the given column is one of the
    ''' ids. Rows not listed are left as they are. Ids with no matching row are simply not found.
    ''' </summary>
    Private Shared Sub Marcar(ByVal f As Form, ByVal columna As String, ByVal ParamArray ids() As Integer)
        Dim grid = Vista(f)
        ' Walks the view's row handles from 0 to RowCount - 1, so an empty grid ticks nothing.
        ' CInt on an empty cell of the column would throw.
        For h As Integer = 0 To grid.RowCount - 1
            If ids.Contains(CInt(grid.GetRowCellValue(h, columna))) Then grid.SetRowCellValue(h, "Seleccion", True)
        Next
    End Sub

    ''' <summary>"Generar Cobros" on the invoices ticked, none with collections yet; the messages it shows.</summary>
    Private Shared Function GenerarCobros(ByVal ParamArray idsFaVenta() As Integer) As List(Of String)
        ' Empties GstCobro first, so the ticked invoices start with no collections. Each test then
        ' counts only the rows this run writes.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM GstCobro")
        ' Puts every invoice back to state 0. The tests can then tell a processed invoice (state
        ' 1) from one left untouched (still 0).
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "UPDATE FaVenta SET idTipEstadoFaVenta = 0")
        ' The Mensajes scope spans the whole life of the form, so notices shown while it loads and
        ' while it processes are all caught. Its Textos are read after the form is disposed but
        ' before Mensajes itself is.
        Using avisos As New Mensajes
            Using f As New EA_FaVenta_T_General
                f.Show()
                Marcar(f, "idFaVenta", idsFaVenta)
                ' Runs the form's "ActualizarDatos" process on the rows ticked just above.
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Return avisos.Textos
        End Using
    End Function

    <Fact>
    Public Sub GenerarCobrosCreaUnCobroPorPlazoConSuVencimiento()
        ' An empty notice list means the run showed no warning. The three collections are then
        ' read back sorted by invoice and due date.
        Assert.Empty(GenerarCobros(3001, 3002))
        Dim cobros As DataTable = BaseDatosCobros.Tabla("SELECT idFaVenta, FechaVencimiento, Importe, idTipSituacionCobro, idCliBanco FROM GstCobro ORDER BY idFaVenta, FechaVencimiento")
        Assert.Equal(3, cobros.Rows.Count)
        ' Rows 0 and 1 fall due one month apart, from 10/12/2026 to 10/01/2027.
        Assert.Equal(New Date(2026, 12, 10), CDate(cobros.Rows(0)("FechaVencimiento")))
        Assert.Equal(New Date(2027, 1, 10), CDate(cobros.Rows(1)("FechaVencimiento")))
        Assert.Equal(605.0, CDbl(cobros.Rows(0)("Importe")))
        Assert.Equal(242.0, CDbl(cobros.Rows(2)("Importe")))
        Assert.Equal(1, CInt(cobros.Rows(0)("idCliBanco")))
        ' The processed invoice moves to state 1. Invoice 3003 was not ticked, so it keeps the 0
        ' that GenerarCobros set.
        Assert.Equal(1, CInt(BaseDatosCobros.Valor("SELECT idTipEstadoFaVenta FROM FaVenta WHERE idFaVenta = 3001")))
        Assert.Equal(0, CInt(BaseDatosCobros.Valor("SELECT idTipEstadoFaVenta FROM FaVenta WHERE idFaVenta = 3003")))
    End Sub

    <Fact>
    Public Sub FacturaSinCondicionDePagoAvisaYNoCreaCobros()
        ' For an invoice with no payment condition, a notice names its number FV-0003. Counting
        ' all of GstCobro afterwards shows that no partial row was written either.
        Assert.Contains(GenerarCobros(3003), Function(t) t.Contains("FV-0003"))
        Assert.Equal(0, CInt(BaseDatosCobros.Valor("SELECT COUNT(*) FROM GstCobro")))
    End Sub

    ''' <summary>One collection pending, of 605 for invoice FV-0001.</summary>
    Private Shared Sub UnCobroPendiente()
        ' Builds the fixture: the table holds exactly collection 1, pending (situation 0), of 605
        ' out of an invoice of 1210, with payment method 2.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM GstCobro")
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idTipFormaPago, idCliente, Nombre, RazonSocial, idCliBanco, BancoCliente, idBancoPropio, idTipSituacionCobro, Importe, NumFactura, ImporteFactura) VALUES (1, 3001, '05/11/2026', '10/12/2026', 2, 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 1, 'Banco Norte', 1, 0, 605, 'FV-0001', 1210)")
    End Sub

    <Fact>
    Public Sub CobrarPorMenosDejaCobradoElImporteYCreaOtroCobroPorElResto()
        UnCobroPendiente()
        ' The form work is handed to EnHiloUI as a lambda. The database is read only after
        ' EnHiloUI returns, when the dialog has been disposed.
        EnHiloUI(Sub()
                     Using f As New FrmCobrar(1)
                         f.Show()
                         Application.DoEvents()
                         ' Single throws if the name matches no control or more than one, so a
                         ' renamed or duplicated box fails the test here.
                         Dim importe = f.Controls.Find("TxtImporteACobrar", True).Single()
                         importe.Text = "400"
                         ' Setting Text from code does not raise Validated, so the private handler
                         ' is called by reflection, with the box as sender. If the handler is
                         ' renamed, GetMethod returns Nothing and the Invoke line throws.
                         f.GetType.GetMethod("TxtImporteACobrar_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {importe, EventArgs.Empty})
                         ' Payment method 3 is for the remainder. The check on the second row
                         ' reads it back from the new collection.
                         CType(f.Controls.Find("cmbFormaPago", True).Single(), ComboBox).SelectedValue = 3
                         CType(f.Controls.Find("TBtnCobrar", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     End Using
                 End Sub)
        ' Ordering by idGstCobro puts the original collection (id 1) first and the one created for
        ' the remainder after it.
        Dim cobros As DataTable = BaseDatosCobros.Tabla("SELECT Importe, idTipSituacionCobro, idTipFormaPago FROM GstCobro ORDER BY idGstCobro")
        Assert.Equal(2, cobros.Rows.Count)
        ' Worked numbers: 605 due, 400 collected. The original row becomes 400 in situation 2, and
        ' a new row carries the remaining 605 - 400 = 205.
        Assert.Equal(400.0, CDbl(cobros.Rows(0)("Importe")))
        Assert.Equal(2, CInt(cobros.Rows(0)("idTipSituacionCobro")))
        Assert.Equal(205.0, CDbl(cobros.Rows(1)("Importe")))
        Assert.Equal(3, CInt(cobros.Rows(1)("idTipFormaPago")))
    End Sub

    ''' <summary>Part collected with no payment method for the remainder, and the dialog closed: the collection is left as it was.</summary>
    <Fact>
    Public Sub CobrarPorMenosSinFormaDePagoNoGrabaNada()
        UnCobroPendiente()
        EnHiloUI(Sub()
                     Using f As New FrmCobrar(1)
                         f.Show()
                         Application.DoEvents()
                         Dim importe = f.Controls.Find("TxtImporteACobrar", True).Single()
                         importe.Text = "400"
                         f.GetType.GetMethod("TxtImporteACobrar_Validated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {importe, EventArgs.Empty})
                         ' Unlike the test above, no payment method is picked before Cobrar is
                         ' pressed.
                         CType(f.Controls.Find("TBtnCobrar", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                     End Using
                 End Sub, ".:: Forma de pago no valida ::.")
        ' Nothing was saved: there is still one row, with its full 605 and still pending
        ' (situation 0).
        Dim cobros As DataTable = BaseDatosCobros.Tabla("SELECT Importe, idTipSituacionCobro FROM GstCobro")
        Assert.Equal(1, cobros.Rows.Count)
        Assert.Equal(605.0, CDbl(cobros.Rows(0)("Importe")))
        Assert.Equal(0, CInt(cobros.Rows(0)("idTipSituacionCobro")))
    End Sub

    ''' <summary>The whole amount collected, Tab to the remainder (read-only, its type text) and Cobrar: no other collection.</summary>
    <Fact>
    Public Sub CobrarTodoTrasTabuladorNoPideFormaDePagoNiCreaOtroCobro()
        UnCobroPendiente()
        EnHiloUI(Sub()
                     Using f As New FrmCobrar(1)
                         f.Show()
                         Dim importe = f.Controls.Find("TxtImporteACobrar", True).Single()
                         ' The box gets focus before its text is set, so that SelectNextControl
                         ' moves focus off it as Tab would. This makes the box's own leave and
                         ' validation run, with no reflection call here.
                         importe.Focus()
                         importe.Text = "605"
                         ' SelectNextControl(control, forward, tab stops only, nested, wrap) moves
                         ' to the next tab stop after the amount box.
                         f.SelectNextControl(importe, True, True, True, True)
                         Application.DoEvents()
                         Assert.Same(f.Controls.Find("TxtImporteNuevo", True).Single(), f.ActiveControl)
                         Dim cobrar = CType(f.Controls.Find("TBtnCobrar", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton)
                         ' Focusing Cobrar before the click leaves the remainder box the way the
                         ' user would, with DoEvents processing the focus change.
                         cobrar.Focus()
                         Application.DoEvents()
                         cobrar.PerformClick()
                     End Using
                 End Sub)
        ' With a single row left, COUNT, MAX(Importe) and MAX(idTipSituacionCobro) are simply that
        ' row's count, amount and situation.
        Dim cobro As DataRow = BaseDatosCobros.Tabla("SELECT COUNT(*), MAX(Importe), MAX(idTipSituacionCobro) FROM GstCobro").Rows(0)
        ' Each ItemArray value goes through CDbl so the integer count and situation compare with
        ' the Double array {1, 605, 2}.
        Assert.Equal({1.0, 605.0, 2.0}, cobro.ItemArray.Select(Function(v) CDbl(v)).ToArray())
    End Sub
End Class

''' <summary>The bank direct-debit file (EvdeLia's EA_CUADERNO19_T_General, "Generar Cuaderno 19").</summary>
<Collection("BaseDatosCobros")>
Public Class Cuaderno19Tests

    ''' <summary>Two collections due 10/12/2026, both ticked and sent to C:\Cuaderno19.txt; the notices shown.</summary>
    Private Shared Function Generar() As List(Of String)
        ' Empties GstCobro and adds two pending collections due 10/12/2026. They belong to
        ' customers 1 and 2, with banks 1 and 2, for 605 and 242.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM GstCobro")
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idTipFormaPago, idCliente, RazonSocial, idCliBanco, idTipSituacionCobro, Importe, NumFactura) VALUES (1, 3001, '05/11/2026', '10/12/2026', 2, 1, 'Construcciones Lema S.L.', 1, 0, 605, 'FV-0001')")
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idTipFormaPago, idCliente, RazonSocial, idCliBanco, idTipSituacionCobro, Importe, NumFactura) VALUES (2, 3002, '20/11/2026', '10/12/2026', 2, 2, 'Ana Torres Gil', 2, 0, 242, 'FV-0002')")
        ' CreateDirectory does nothing and does not throw when the directory already exists.
        Directory.CreateDirectory("C:")
        Using avisos As New Mensajes
            Using f As New EvdeLia.EA_CUADERNO19_T_General
                f.Show()
                ' The picker gets the due date of both collections, with a time of day attached.
                CType(f.Controls.Find("TxtEA_Cuaderno19_0", True).Single(), DateTimePicker).Value = New Date(2026, 12, 10, 9, 30, 0)
                ' Btn_0 fills the grid from which the rows below are ticked.
                CType(f.Controls.Find("Btn_0", True).Single(), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                ' The grid is held as Object, so DataSource is read by late binding. The cast
                ' throws if the source is not a DataTable.
                Dim grid As Object = f.Controls.Find("TDBGrid", True).Single()
                For Each fila As DataRow In CType(grid.DataSource, DataTable).Rows
                    ' Ticks every row by writing the data table's "Seleccion" column directly, not
                    ' through the grid.
                    fila("Seleccion") = True
                Next
                f.EjecutarProceso("GenerarCuaderno19")
            End Using
            Return avisos.Textos
        End Using
    End Function

    <Fact>
    Public Sub GenerarCuaderno19EscribeLosRegistrosYRemesaLosCobros()
        ' Deletes the output first, so the lines read below come from this run only. File.Delete
        ' does not throw when the file is absent.
        File.Delete("C:/Cuaderno19.txt")
        Assert.Contains(Generar(), Function(t) t.Contains("generado con éxito"))
        ' Blank lines are dropped before the two-character record codes of each line are compared.
        Dim lineas = File.ReadAllLines("C:/Cuaderno19.txt").Where(Function(l) l <> "").ToArray()
        ' Eight records: one 51, one 53, two 56 records for each of the 2 direct debits (four 56
        ' lines), then 58 and 59.
        Assert.Equal({"51", "53", "56", "56", "56", "56", "58", "59"}, lineas.Select(Function(l) Left(l, 2)).ToArray())
        ' The 58 and 59 totals count 2 direct debits (the 56/80 records), of 6 and 8 records.
        Assert.Equal({"2", "6"}, {Mid(lineas(6), 105, 10).Trim(), Mid(lineas(6), 115, 10).Trim()})
        ' Mid is 1-based: columns 105 and 115 each give a 10-character field. The 59 record's 8
        ' counts every line from 51 to 59.
        Assert.Equal({"2", "8"}, {Mid(lineas(7), 105, 10).Trim(), Mid(lineas(7), 115, 10).Trim()})
        ' Both collections move to situation 1 once the file is written.
        Assert.Equal(2, CInt(BaseDatosCobros.Valor("SELECT COUNT(*) FROM GstCobro WHERE idTipSituacionCobro = 1")))
        ' A second run (the collections pending again) leaves one batch in each file, not two.
        Generar()
        ' The second Generar rewrites both collections as pending. A single 51 header and a single
        ' REMESA line mean each file is rewritten, not appended to.
        Assert.Equal(1, File.ReadAllLines("C:/Cuaderno19.txt").Count(Function(l) l.StartsWith("51")))
        Assert.Equal(1, File.ReadAllLines("C:/Cuaderno19Adjunto.txt").Count(Function(l) l.StartsWith("REMESA")))
    End Sub

    <Fact>
    Public Sub GenerarCuaderno19ConUnCobroSinCuentaDelClienteNoDaPorGenerado()
        ' Ana Torres's bank (collection 2, the second row) has no account number.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "UPDATE CliBanco SET Cuenta = NULL WHERE idCliBanco = 2")
        ' Try/Finally puts the account back even when the assertion fails, because the database is
        ' shared by every test in the collection.
        Try
            ' Collection 2 is the one read from that bank.
            Assert.DoesNotContain(Generar(), Function(t) t.Contains("generado con éxito"))
        Finally
            BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "UPDATE CliBanco SET Cuenta = '1234567890' WHERE idCliBanco = 2")
        End Try
        ' Collection 2 is not marked remitted (situation 1).
        Assert.Equal(0, CInt(BaseDatosCobros.Valor("SELECT COUNT(*) FROM GstCobro WHERE idGstCobro = 2 AND idTipSituacionCobro = 1")))
    End Sub

    <Fact>
    Public Sub GenerarCuaderno19ConUnClienteSinDomicilioDeFacturacionEscribeSuRegistro56En86()
        ' Ana Torres's billing address made a shipping one: her 56/86 record goes with a blank address.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "UPDATE CliDomicilio SET idTipDomicilioCliente = 5 WHERE idCliDomicilio = 2")
        ' The address type goes back to 4 in the Finally, whatever the assertion's outcome.
        Try
            Assert.Contains(Generar(), Function(t) t.Contains("generado con éxito"))
        Finally
            BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "UPDATE CliDomicilio SET idTipDomicilioCliente = 4 WHERE idCliDomicilio = 2")
        End Try
        ' Unlike the first test, blank lines are not filtered here. The expected pairs 5680/5686
        ' show each debit still writes its 56/86 record.
        Assert.Equal({"5180", "5380", "5680", "5686", "5680", "5686", "5880", "5980"}, File.ReadAllLines("C:/Cuaderno19.txt").Select(Function(l) Left(l, 4)).ToArray())
    End Sub

    <Fact>
    Public Sub GenerarCuaderno19SinPoderEscribirElFicheroNoRemesaLosCobros()
        ' A folder in the file's place: the file cannot be opened.
        File.Delete("C:/Cuaderno19.txt")
        ' A directory with the file's exact name stands where the file should be, so the write
        ' cannot open it. The Finally removes it, empty, with Directory.Delete.
        Directory.CreateDirectory("C:/Cuaderno19.txt")
        Try
            Assert.DoesNotContain(Generar(), Function(t) t.Contains("generado con éxito"))
        Finally
            Directory.Delete("C:/Cuaderno19.txt")
        End Try
        ' No collection reaches situation 1 when the file could not be written.
        Assert.Equal(0, CInt(BaseDatosCobros.Valor("SELECT COUNT(*) FROM GstCobro WHERE idTipSituacionCobro = 1")))
    End Sub
End Class

''' <summary>The sales and purchase statistics (PREEAEstadisticasVentasCompras' EA_EstadisticasVentasCompras_T_General).</summary>
<Collection("BaseDatosCobros")>
Public Class EstadisticasTests

    ''' <summary>
    ''' The two invoices use id 3153, and their counters are 2001 for sales and 4002 for purchases.
    ''' </summary>
    <Fact>
    Public Sub SeleccionarContadorDaElDeLasFacturasDeCadaPestana()
        ' An invoice of each kind numbered with its counter (outside the ids the test below keeps).
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO FaVenta (idFaVenta, NumOficial, idCfgContador) VALUES (3153, 'FV03153', 2001)")
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO FaCompra (idFaCompra, NumOficial, idCfgContador) VALUES (3153, 'FC03153', 4002)")
        ' One Using holds both the notice collector and the form, and disposes them in reverse
        ' order.
        Using avisos As New Mensajes, f As New PREEAEstadisticasVentasCompras.EA_EstadisticasVentasCompras_T_General
            f.Show()
            ' "Seleccionar contador" on the sales and the purchases tab: the invoices' counters (PBuscar_Contador_FaVenta,
            ' _FaCompra), each accepted as the user does (closed when the counter is not listed).
            For Each caso In {({"RBUnContador", "TxtIdContador", "2001"}), ({"RBUnContador_4", "TxtIdContador_4", "4002"})}
                ' This is a Windows Forms timer, so Tick runs on the UI thread only while a
                ' message loop pumps. The search dialog that the Checked change opens provides
                ' that loop.
                Dim reloj As New Timer With {.Interval = 200}
                AddHandler reloj.Tick, Sub()
                                           ' Tick keeps polling every 200 ms until a frmBuscar is
                                           ' open.
                                           Dim dlg = Application.OpenForms.OfType(Of PREHerramientaBuscarAG.frmBuscar)().FirstOrDefault()
                                           If dlg Is Nothing Then Exit Sub
                                           ' The timer stops before the dialog is handled, so Tick
                                           ' does not run again while it is being accepted or
                                           ' closed.
                                           reloj.Stop()
                                           Dim vista = CobrosTests.Vista(dlg)
                                           ' Looks for the row whose first column equals the
                                           ' counter. DefaultIfEmpty(-1).First() gives -1 when no
                                           ' row matches.
                                           Dim fila = Enumerable.Range(0, vista.RowCount).Where(Function(h) vista.GetDataRow(h)(0).ToString = caso(2)).DefaultIfEmpty(-1).First()
                                           ' Closing the dialog when the counter is missing ends
                                           ' it instead of leaving it open. The Text assertion
                                           ' then fails.
                                           If fila = -1 Then dlg.Close() : Exit Sub
                                           vista.FocusedRowHandle = fila
                                           ' Aceptar is called on the dialog with the matching row
                                           ' focused.
                                           dlg.Aceptar()
                                       End Sub
                reloj.Start()
                CType(f.Controls.Find(caso(0), True).Single(), RadioButton).Checked = True
                ' The timer is disposed once the Checked change returns, before the next case
                ' creates its own.
                reloj.Dispose()
                ' The id box of that tab shows the counter that was picked.
                Assert.Equal(caso(2), f.Controls.Find(caso(1), True).Single().Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CadaInformeDeVentasMuestraLasFacturasEntreFechas()
        ' Only this area's invoices (ids 3000-3099) are left, so the other areas' seeds don't change the counts.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM FaVentaLin WHERE idFaVenta NOT BETWEEN 3000 AND 3099")
        ' The invoice lines go before their invoices. Purchase invoices outside the range are
        ' removed too.
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM FaVenta WHERE idFaVenta NOT BETWEEN 3000 AND 3099")
        BaseDatosCobros.Ejecutar(BaseDatosCobros.BaseDatos, "DELETE FROM FaCompra WHERE idFaCompra NOT BETWEEN 3000 AND 3099")
        Using avisos As New Mensajes
            Using f As New PREEAEstadisticasVentasCompras.EA_EstadisticasVentasCompras_T_General
                f.Show()
                ' The date range is 1/11/2026 to 31/12/2026.
                CType(f.Controls.Find("FechaInicio", True).Single(), DateTimePicker).Value = New Date(2026, 11, 1)
                CType(f.Controls.Find("FechaFin", True).Single(), DateTimePicker).Value = New Date(2026, 12, 31)
                Dim informe = CType(f.Controls.Find("CmbInforme", True).Single(), ComboBox)
                Dim filas As New List(Of Integer)
                ' Six reports, at indexes 0 to 5: each one is selected, searched, and its row
                ' count read from the form's "GC" grid.
                For i As Integer = 0 To 5
                    informe.SelectedIndex = i
                    CType(f.Controls.Find("BtnBuscar", True).Single(), Button).PerformClick()
                    filas.Add(CobrosTests.Vista(f).RowCount)
                Next
                ' The counts are listed in the order of the report indexes 0 to 5.
                Assert.Equal("2 2 3 3 3 2", String.Join(" ", filas))
            End Using
            ' None of the six searches showed a notice.
            Assert.Empty(avisos.Textos)
        End Using
    End Sub
End Class
