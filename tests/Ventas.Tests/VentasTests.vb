' The sales screens as the main window joins them: the quotes list (PREPresupuesto's Presupuesto_T_General) and record form
' (Presupuesto_F_General), the sales orders list (PREPedVenta's PedVenta_T_General) and record form (PedVenta_F_General),
' and the mail of a document (PREEnviarEmail), on the program's own scripts (BaseDatosVentas).
Imports System.Reflection

''' <summary>
''' xUnit hands every class in the "BaseDatosVentas" collection the same fixture and never runs them
''' in parallel. Rows that one test inserts or changes stay visible to the tests that run after it.
''' </summary>
<Collection("BaseDatosVentas")>
Public Class VentasTests

    ''' <summary>
    ''' This is the one database handle that every partial file of this class uses, both to seed
    ''' rows before a screen runs and to check what the screen saved.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosVentas

    ''' <summary>
    ''' xUnit builds a new instance for each test but passes in the shared fixture, so only the
    ''' database state carries over between tests.
    ''' </summary>
    Public Sub New(ByVal bd As BaseDatosVentas)
        mBD = bd
    End Sub

    ''' <summary>A list of a part as the main window opens it (EvdeLia's MenuMdi.CrearEnsambladoCopia, CargaTabla set).</summary>
    Private Function AbrirLista(Of T As PREFormTablaAdvGrid.frmTabla)(ByVal nombre As String, ByVal idConsulta As Integer, ByVal idCfgCampo As Integer) As T
        Dim lista As T = Activator.CreateInstance(Of T)()
        lista.NombreForm = nombre
        lista.idConsulta = idConsulta
        ' Security comes from the fixture, and user 1 is the user whose staff member the annex
        ' assertions expect.
        lista.DtSeguridad = mBD.Seguridad()
        lista.idUsuario = 1
        lista.idCfgCampo = idCfgCampo
        ' Every property is set before RefrescarGrid, so the grid loads with this name, query,
        ' user and field set rather than with defaults.
        lista.RefrescarGrid()
        lista.Show()
        Return lista
    End Function

    ''' <summary>
    ''' Every row is scanned, so if the value appears more than once the last match wins. If no row
    ''' matches, the focus stays where it was. A null cell makes CInt throw.
    ''' </summary>
    Private Shared Sub Enfocar(ByVal lista As PREFormTablaAdvGrid.frmTabla, ByVal columna As String, ByVal valor As Integer)
        Dim vista = CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        For h As Integer = 0 To vista.RowCount - 1
            If CInt(vista.GetRowCellValue(h, columna)) = valor Then vista.FocusedRowHandle = h
        Next
    End Sub

    ''' <summary>
    ''' Only non-public instance methods are found. A public or overloaded name makes GetMethod
    ''' return Nothing or throw, and anything the method throws comes back wrapped in a
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Function Llamar(ByVal objeto As Object, ByVal metodo As String, ByVal ParamArray args() As Object) As Object
        Return objeto.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objeto, args)
    End Function

    ''' <summary>
    ''' The state and id must be set before CargaFormulario, which loads the record from them.
    ''' DoEvents then lets the messages queued by Show run before the test reads any box.
    ''' </summary>
    Private Function Abrir(Of T As PREFormFicha.FormFicha)(ByVal estado As PREFormFicha.FormFicha.tipestadoPrincipal, ByVal id As Integer) As T
        Dim ficha As T = Activator.CreateInstance(Of T)()
        ficha.estadoPrincipal = estado
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    ''' <summary>
    ''' The search goes through nested containers. Single throws when no control or more than one
    ''' control has the name, so a renamed or duplicated box makes the test fail right here.
    ''' </summary>
    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    ''' <summary>Runs the body on its own STA thread and returns the messages it showed (closed as they open).</summary>
    Private Shared Function ConAvisos(ByVal cuerpo As Action) As List(Of String)
        Dim avisos As New List(Of String)
        ' The body runs on a thread of its own, with the Mensajes watcher alive for the whole
        ' body, so the messages it shows are collected and closed.
        Dim hilo As New Threading.Thread(Sub()
                                             Using vigia As New Mensajes
                                                 cuerpo()
                                                 ' The texts are copied before the watcher is
                                                 ' disposed, and only when the body returns without
                                                 ' throwing.
                                                 avisos.AddRange(vigia.Textos)
                                             End Using
                                         End Sub)
        ' WinForms controls need a single-threaded apartment, so the apartment is set before
        ' Start, which is the only point where it can still be changed.
        hilo.SetApartmentState(Threading.ApartmentState.STA)
        hilo.Start()
        ' Join blocks until the body ends, so the list returned is complete.
        hilo.Join()
        Return avisos
    End Function

    ''' <summary>
    ''' A new quote opened in state Nuevo with id 0 must get its number from the counter and save
    ''' the client fields typed into it.
    ''' </summary>
    <Fact>
    Public Sub PresupuestoNuevoTomaElContadorYGrabaElCliente()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     ' The id is read after loading, because the form in state Nuevo gives the
                     ' record its id itself.
                     Dim id As Integer = ficha.idTabla
                     ' If the number lacks the PRE- prefix, the failure message dumps boxes 1, 20
                     ' and 33, the field set and the state, to show where the counter went wrong.
                     Assert.True(Caja(ficha, "text_1").Text.StartsWith("PRE-"), "[" & Caja(ficha, "text_1").Text & "][" & Caja(ficha, "text_20").Text & "][" & Caja(ficha, "text_33").Text & "][" & ficha.idCfgCampo & "][" & CInt(ficha.estadoPrincipal) & "]")
                     Caja(ficha, "text_2").Text = "2"
                     Caja(ficha, "text_3").Text = "Ana Torres"
                     Caja(ficha, "text_4").Text = "Ana Torres Gil"
                     Caja(ficha, "text_7").Text = "1"
                     ' MetodoBotonAceptar saves the record just as the form's Aceptar does, so the
                     ' row can be read back from the database.
                     ficha.MetodoBotonAceptar()
                     ficha.Close()
                     Dim fila As DataRow = mBD.Consultar("SELECT NumOficial, idCliente, RazonSocial, idCfgContador FROM Presupuesto WHERE idPresupuesto = " & id).Rows(0)
                     Assert.StartsWith("PRE-", fila("NumOficial").ToString)
                     Assert.Equal(2, CInt(fila("idCliente")))
                     Assert.Equal("Ana Torres Gil", fila("RazonSocial").ToString)
                     ' The saved quote must keep counter 1000, the counter whose numbers start
                     ' with PRE-.
                     Assert.Equal(1000, CInt(fila("idCfgContador")))
                 End Sub)
    End Sub

    ''' <summary>
    ''' With CopMod set, the list's copy is a new version of quote 1: same number, version 2, both
    ''' lines copied, and the old quote rejected.
    ''' </summary>
    <Fact>
    Public Sub NuevaVersionCopiaLasLineasYRechazaLaAnterior()
        EnHiloUI(Sub()
                     Dim lista = AbrirLista(Of PREPresupuesto.Presupuesto_T_General)("Presupuesto_T_General", 1000, 1000)
                     Enfocar(lista, "idPresupuesto", 1)
                     ' CopMod is a non-public field and must be true before ReplicarPresupuesto
                     ' runs, because that is what turns the copy into a new version.
                     lista.GetType.GetField("CopMod", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(lista, True)
                     Llamar(lista, "ReplicarPresupuesto", False, True, 1)
                     lista.Close()
                     ' The new version is read as the quote with the highest id.
                     Dim nueva As DataRow = mBD.Consultar("SELECT idPresupuesto, NumOficial, Version FROM Presupuesto WHERE idPresupuesto = (SELECT MAX(idPresupuesto) FROM Presupuesto)").Rows(0)
                     Assert.Equal("PRE-0001", nueva("NumOficial").ToString)
                     Assert.Equal(2, CInt(nueva("Version")))
                     Assert.Equal(2, CInt(mBD.Valor("SELECT COUNT(*) FROM PreLinea WHERE idPresupuesto = " & nueva("idPresupuesto").ToString)))
                     ' The old quote's state is checked through its description in
                     ' TipEstadoPresupuesto, not through its numeric code.
                     Assert.Equal("RECHAZADO", mBD.Valor("SELECT desTipEstadoPresupuesto FROM Presupuesto INNER JOIN TipEstadoPresupuesto ON Presupuesto.idTipEstadoPresupuesto = TipEstadoPresupuesto.idTipEstadoPresupuesto WHERE idPresupuesto = 1").ToString)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LasPestanasDelPresupuestoGrabanElTransporteYPasanAlPersonal()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                     ' The tab method is looked up once and used for two tabs: transport first,
                     ' then staff.
                     Dim mostrar = GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing)
                     mostrar.Invoke(ficha, {"pretransporte", "Transporte"})
                     ' NuevaRelacion clears the transport tab's boxes, so the row saved holds only
                     ' the three values typed next.
                     ficha.NuevaRelacion()
                     Caja(ficha, "txtpretransporte_4").Text = "Juan Transportes"
                     Caja(ficha, "txtpretransporte_3").Text = "B12345678"
                     Caja(ficha, "txtpretransporte_7").Text = "100"
                     ficha.GrabarRelacion()
                     ' Moving to the staff tab after saving must not undo or lose the transport
                     ' row already written.
                     mostrar.Invoke(ficha, {"prepersonal", "Personal"})
                     ficha.Close()
                     ' Rows(0) throws if no transport row was saved for quote 2, so a missing row
                     ' fails here.
                     Dim fila As DataRow = mBD.Consultar("SELECT Nombre, CIFTransportista, PesoNeto FROM PreTransporte WHERE idPresupuesto = 2").Rows(0)
                     Assert.Equal("Juan Transportes", fila("Nombre").ToString)
                     Assert.Equal("B12345678", fila("CIFTransportista").ToString)
                     Assert.Equal(100, CInt(fila("PesoNeto")))
                 End Sub)
    End Sub

    ''' <summary>The other units' dialog (frmUnidades) of a quote line: 2 boxes of nuts are 20 units, the sales unit.</summary>
    <Fact>
    Public Sub LasOtrasUnidadesPasanLasCajasALaUnidadDeVenta()
        EnHiloUI(Sub()
                     ' The test uses the dialog's own constructor, with Using so it is disposed
                     ' even when an assertion fails.
                     Using f As New PREFaVenta.frmUnidades(1, 10)
                         f.Show()
                         Assert.Equal("U", Caja(f, "TxtUdVenta").Text)
                         Caja(f, "txtUdA").Text = "CAJA"
                         Caja(f, "TxtidUdA").Text = "2"
                         Caja(f, "txtCantA").Text = "2"
                         Caja(f, "txtUdB").Text = "U"
                         Caja(f, "txtidUdB").Text = "1"
                         ' comprobarFactor runs before Calcular, as it would once the two unit
                         ' boxes are filled in.
                         Llamar(f, "comprobarFactor")
                         CType(Caja(f, "BtnCalcular"), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                         ' The factor is 10 units per box, so 2 boxes × 10 give 20 units in the
                         ' sales unit.
                         Assert.Equal("10", Caja(f, "txtFactor").Text)
                         Assert.Equal("20", Caja(f, "TxtCantVenta").Text)
                     End Using
                 End Sub)
    End Sub

    ''' <summary>An occasional customer's tax id on the quote (frmNIFCliVarios): stored once, then changed.</summary>
    <Fact>
    Public Sub ElNIFDelClienteVariosDelPresupuestoSeGuardaYSeCambia()
        ' The dialog runs twice for quote 2. The second run must update the stored tax id rather
        ' than add a second row.
        EnHiloUI(Sub()
                     For Each nif In {"11111111H", "22222222J"}
                         Using f As New PREPresupuesto.frmNIFCliVarios(2)
                             f.Show()
                             Caja(f, "txtNIFCliVarios").Text = nif
                             CType(Caja(f, "TBtnAceptar"), ComponentFactory.Krypton.Toolkit.KryptonButton).PerformClick()
                         End Using
                     Next
                 End Sub)
        ' The count of 1 shows an update, and the stored value shows it was the second tax id that
        ' stayed.
        Assert.Equal(1, CInt(mBD.Valor("SELECT COUNT(*) FROM CliVariosNIF WHERE idPresupuesto = 2")))
        Assert.Equal("22222222J", mBD.Valor("SELECT NIF FROM CliVariosNIF WHERE idPresupuesto = 2").ToString)
    End Sub

    ''' <summary>
    ''' PREPedVenta's frmUbicacionPedido (where the order waits and who picked it) has no caller in the program: called as its
    ''' callers would, first without the picker, which it refuses, then with one.
    ''' </summary>
    <Fact>
    Public Sub LaUbicacionDelPedidoPideElAlmaceneroYSeGuardaEnElAnexo()
        ' The list receives the messages shown inside EnHiloUI, so the refusal can be checked
        ' after the form is gone.
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PREPedVenta.frmUbicacionPedido(2)
                         f.Show()
                         Caja(f, "txtUbicacionPedido").Text = "Pasillo 3"
                         Dim aceptar = CType(Caja(f, "TBtnAceptar"), ComponentFactory.Krypton.Toolkit.KryptonButton)
                         ' This first Aceptar has a location but no warehouse person, so it must
                         ' be refused with a message and save nothing.
                         aceptar.PerformClick()
                         Caja(f, "txtIdAlamcenero").Text = "8000"
                         ' The same dialog is accepted again once the person is filled in, so the
                         ' second click must save.
                         aceptar.PerformClick()
                     End Using
                 End Sub, avisos)
        ' Only one message in all: the refusal. The successful save shows nothing.
        Assert.Equal({"Personal no definido"}, avisos.Select(Function(a) a.Split(":"c)(0)).ToArray())
        Dim fila As DataRow = mBD.Consultar("SELECT UbicacionPedido, idPersonalAlmacen FROM PedVentaAnexo WHERE idPedVenta = 2").Rows(0)
        Assert.Equal("Pasillo 3", fila("UbicacionPedido").ToString)
        Assert.Equal(8000, CInt(fila("idPersonalAlmacen")))
    End Sub

    ''' <summary>A copy made from the quote's record form (+ Utilidades): its annex is the user's staff member's.</summary>
    <Fact>
    Public Sub LaCopiaDesdeLaFichaLlevaElAnexoDelUsuario()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPresupuesto.Presupuesto_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 1)
                     ' The record form's copy of quote 1 must write an annex that holds the
                     ' current user's staff member.
                     Llamar(ficha, "ReplicarPresupuesto", True, True, 1)
                     ficha.Close()
                 End Sub, avisos)
        ' No message starting with EjecutarSelect may appear while the copy looks up that staff
        ' member.
        Assert.DoesNotContain(avisos, Function(t) t.StartsWith("EjecutarSelect"))
        Dim nueva As Integer = CInt(mBD.Valor("SELECT MAX(idPresupuesto) FROM Presupuesto"))
        ' The copy is taken as the newest quote, and its annex must name staff member 1, the one
        ' linked to user 1.
        Assert.Equal(1, CInt(mBD.Valor("SELECT idPersonal FROM PreAnexo WHERE idPresupuesto = " & nueva)))
    End Sub

    <Fact>
    Public Sub LaFichaDelPedidoMuestraCabeceraYLineas()
        EnHiloUI(Sub()
                     ' Order 2's record form must show its number, company name and project in the
                     ' header boxes.
                     Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                     Assert.Equal("PV-0002", Caja(ficha, "text_1").Text)
                     Assert.Equal("Ana Torres Gil", Caja(ficha, "text_5").Text)
                     Assert.Equal("PRY-0002", Caja(ficha, "text_34").Text)
                     ' The lines grid must hold exactly the order's single line.
                     Assert.Equal(1, CType(Caja(ficha, "TDBGrid1"), C1.Win.C1TrueDBGrid.C1TrueDBGrid).RowCount)
                     ' TBtnCerrar must really dispose of the form, not just hide it.
                     ficha.TBtnCerrar.PerformClick()
                     Assert.True(ficha.IsDisposed)
                 End Sub)
    End Sub

    ''' <summary>The order's Anexo tab: the office person's box (personal_1, column 14) and the warehouse person's
    ''' (personal_3, column 15) each show their own person, and the grid its row.</summary>
    <Fact>
    Public Sub ElAnexoDelPedidoMuestraCadaPersonaEnSuCaja()
        ' Two staff members are added with distinct names, so each box's text shows which person
        ' it was filled from.
        mBD.Ejecutar("INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2) VALUES (2220, 'Elena', 'Prieto', 'Sanz')")
        mBD.Ejecutar("INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2) VALUES (2221, 'Tomas', 'Vidal', 'Rey')")
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idCfgContador, idTipIva, DescPor, DescProPagoPor, RecargEquivPor, RecargFinanPor, SubTotal, Total) VALUES (2220, 'PV02220', 2, 1001, 1, 0, 0, 0, 0, 0, 0)")
        ' In the annex, the office person is 2220 and the warehouse person is 2221.
        mBD.Ejecutar("INSERT INTO PedVentaAnexo (idPedVentaAnexo, idPedVenta, idTipFirmReal, idTipFirmRev, idTipFirmAprob, idPersonal, idPersonalAlmacen) VALUES (2220, 2220, 0, 0, 0, 2220, 2221)")
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2220)
                     Dim relacion = GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing)
                     relacion.Invoke(ficha, {"pedventaanexo", "Anexo"})
                     ' Each box shows the first name plus the first surname only. The second
                     ' surname is left out.
                     Assert.Equal({"Elena Prieto", "Tomas Vidal"}, {Caja(ficha, "personal_1").Text, Caja(ficha, "personal_3").Text})
                     Assert.Equal(1, CType(Caja(ficha, "TDBGrid1"), C1.Win.C1TrueDBGrid.C1TrueDBGrid).RowCount)
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>A line removed with Eliminar (answered Yes), then Guardar: the order's total is rebuilt from the line left, 10 with 21 % VAT: 12,10.</summary>
    <Fact>
    Public Sub EliminarUnaLineaDelPedidoRecalculaLaCabecera()
        ' The header starts at 13 subtotal and 15.73 total, which is 13 × 1.21. The lines total 3
        ' and 10.
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idCfgContador, idTipIva, DescPor, DescProPagoPor, RecargEquivPor, RecargFinanPor, SubTotal, Total) VALUES (2210, 'PV02210', 2, 1001, 1, 0, 0, 0, 0, 13, 15.73)")
        For Each linea In {"2210, 1, 'Tornillo M8', 3", "2211, 2, 'Tuerca M8', 10"}
            mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, Orden, DesLinea, Total, idPedVenta) VALUES (" & linea & ", 2210)")
        Next
        ' Exactly one message is expected from the helper: the Eliminar question.
        Assert.Equal({"Eliminar"}, Respuestas.EliminarLineaYAceptar(Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2210)))
        ' After the line of 3 is removed, 10 × 1.21 = 12.10. The check is to six decimal places.
        Assert.Equal(12.1, CDbl(mBD.Valor("SELECT Total FROM PedVenta WHERE idPedVenta = 2210")), 6)
    End Sub

    ''' <summary>The order line's size button lists the sizes (PBuscar_mtrtalla): the chosen one fills the line's boxes, is
    ''' saved as its idMtrTalla and shows again when the line is read back.</summary>
    <Fact>
    Public Sub LaTallaDeLaLineaDelPedidoSeEligeYSeGraba()
        mBD.Ejecutar("INSERT INTO MtrTalla (idMtrTalla, idMtrGrupoTalla, Nombre, Abreviatura, Orden) VALUES (9001, 9001, 'Metrica 12', 'M12', 1)")
        Try
            EnHiloUI(Sub()
                         Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                         ficha.editarRelacion()
                         ' The search dialog is modal, so PerformClick blocks. The timer still
                         ' ticks through the dialog's message loop and works the dialog from
                         ' inside it.
                         Using reloj As New Timer With {.Interval = 200}
                             AddHandler reloj.Tick, Sub()
                                                        ' Until the dialog is open, each tick returns and
                                                        ' waits for the next one.
                                                        Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = "FRMBuscar")
                                                        If dlg Is Nothing Then Return
                                                        ' The timer is stopped first, so the handler acts on
                                                        ' the dialog only once.
                                                        reloj.Stop()
                                                        Dim rejilla = CType(Caja(dlg, "TDBGrid"), C1.Win.C1TrueDBGrid.C1TrueDBGrid)
                                                        Dim tallas = TryCast(rejilla.DataSource, DataTable)
                                                        ' If the grid is not bound to a DataTable, the
                                                        ' selected row is left unchanged before Aceptar.
                                                        If tallas IsNot Nothing Then rejilla.Row = tallas.Rows.IndexOf(tallas.Select("idMtrTalla = 9001")(0))
                                                        CType(Caja(dlg, "btnAceptar"), Button).PerformClick()
                                                        ' The dialog is closed only if Aceptar left it open,
                                                        ' so the blocked click can return.
                                                        If dlg.Visible Then dlg.Close()
                                                    End Sub
                             reloj.Start()
                             CType(Caja(ficha, "BtnBuscarTalla"), Button).PerformClick()
                         End Using
                         ' The hidden box holds the size id, and Talla_3 holds its abbreviation.
                         Assert.Equal({"9001", "M12"}, {Caja(ficha, "txtpedventalinea_23").Text, Caja(ficha, "Talla_3").Text})
                         ficha.GrabarRelacion()
                         ' MostrarVistaPrevia reads the line again, so the abbreviation shown
                         ' afterwards comes from what was saved.
                         ficha.MostrarVistaPrevia()
                         Assert.Equal("M12", Caja(ficha, "Talla_3").Text)
                         ficha.Close()
                     End Sub)
            Assert.Equal(9001, CInt(mBD.Valor("SELECT idMtrTalla FROM PedVentaLinea WHERE idPedVentaLinea = 3")))
        Finally
            mBD.Ejecutar("UPDATE PedVentaLinea SET idMtrTalla = 0 WHERE idPedVentaLinea = 3")
            mBD.Ejecutar("DELETE FROM MtrTalla WHERE idMtrTalla = 9001")
        End Try
    End Sub

    ''' <summary>The order's record form: the client's prompt-payment discount goes to D.P.P. (not R.F.), and a line's pending
    ''' quantity is its quantity less what is served, a quantity below it being refused.</summary>
    <Fact>
    Public Sub ElPedidoLlevaElProntoPagoAlDPPYLaCantidadPendienteSigueALaCantidad()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 1)
                     ' Client 1 pays on "Giro a 30 dias": 2 % prompt-payment discount, no financial surcharge.
                     Caja(ficha, "text_3").Text = "1"
                     ' EnlazarDatosCliente is non-public. It copies client 1's payment condition
                     ' into the header boxes.
                     Llamar(ficha, "EnlazarDatosCliente")
                     ' D.P.P. takes the 2 % and R.F. stays 0. A swap of the two would fail here.
                     Assert.Equal("2", Caja(ficha, "text_22").Text)
                     Assert.Equal("0", Caja(ficha, "text_17").Text)
                     Caja(ficha, "txtpedventalinea_5").Text = "Tuerca M8"
                     Caja(ficha, "txtpedventalinea_21").Text = "3"
                     Caja(ficha, "txtpedventalinea_6").Text = "5"
                     ' Quantity 5 less 3 already served gives 2 pending.
                     Assert.Equal("2", Caja(ficha, "txtpedventalinea_20").Text)
                     Assert.True(ficha.validarDatosTab())
                     Caja(ficha, "txtpedventalinea_6").Text = "2"
                     ' A quantity of 2 is below the 3 served, so validation must fail and show a
                     ' message.
                     Assert.False(ficha.validarDatosTab())
                     ficha.Close()
                 End Sub, avisos)
        ' The refusal's text is matched by a substring, not by its caption.
        Assert.Contains(avisos, Function(t) t.Contains("inferior a lo ya servido"))
    End Sub

    <Fact>
    Public Sub LaLineaDelPedidoSinMaterialConDescripcionEscritaEsUnConceptoYSuCIEsLaCantidad()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                     ' A blank new line with no material is filled in, to check the quantity
                     ' copied into C.I.
                     ficha.NuevaRelacion()
                     ' Focus goes to the description before its text is set, as it would for a
                     ' user typing there.
                     Caja(ficha, "txtpedventalinea_5").Focus()
                     Caja(ficha, "txtpedventalinea_5").Text = "Montaje en obra"
                     Caja(ficha, "txtpedventalinea_6").Text = "3"
                     Caja(ficha, "txtpedventalinea_7").Text = "40"
                     ' CalcularDatosLinea is the non-public step that works out the line's boxes.
                     Llamar(ficha, "CalcularDatosLinea")
                     ' C.I. is read before the line is cancelled, while the box still holds the
                     ' value worked out.
                     Dim ci As String = Caja(ficha, "txtpedventalinea_25").Text
                     ' The line is cancelled, so nothing is saved to order 2.
                     ficha.CancelarRelacion()
                     ficha.Close()
                     Assert.Equal("3", ci)
                 End Sub)
    End Sub

    ''' <summary>The order line's Cancelar with D.P.P. empty: D.P.P. counts as 0 and the header totals are rebuilt from
    ''' the lines, with no message.</summary>
    <Fact>
    Public Sub CancelarLaLineaConElDPPVacioRecalculaLaCabecera()
        ' The subtotal is captured inside the UI body, because the box is gone once the form is
        ' closed.
        Dim subTotal As String = Nothing
        EnHiloUI(Sub()
                     Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                     ficha.NuevaRelacion()
                     ' D.P.P. is left empty, so the recalculation must treat it as 0 instead of
                     ' failing to parse it.
                     Caja(ficha, "text_22").Text = ""
                     ' The subtotal is cleared, so any value read after Cancelar can only come
                     ' from the recalculation.
                     Caja(ficha, "text_9").Text = ""
                     CType(Caja(ficha, "btnCancelar"), Button).PerformClick()
                     subTotal = Caja(ficha, "text_9").Text
                     ficha.Close()
                 End Sub)
        ' The recalculated subtotal must equal the sum of order 2's line totals, to six decimal
        ' places.
        Assert.Equal(CDbl(mBD.Valor("SELECT SUM(Total) FROM PedVentaLinea WHERE idPedVenta = 2")), CDbl(subTotal), 6)
    End Sub

    ''' <summary>A material line whose C.V. is typed (2,5) after the search left C.I. at 1 is saved with C.I. 2,5, and the
    ''' order's Aceptar, run after the base saved it, leaves C.V. and the subtotal as typed.</summary>
    <Fact>
    Public Sub LaCantidadEscritaEnLaLineaDelPedidoLlevaSuCIYSeQuedaTrasAceptar()
        ' The screen values are captured inside the UI body for checking once the form is closed.
        Dim pantalla As Double() = Nothing
        Try
            EnHiloUI(Sub()
                         Dim ficha = Abrir(Of PREPedVenta.PedVenta_F_General)(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, 2)
                         ficha.NuevaRelacion()
                         ' What the material search leaves (BtnBusquedaEspecial_Click): Llave inglesa, C.I. 1; Orden 2 keeps the
                         ' line in its place in the grid once saved, so the boxes still show it.
                         Caja(ficha, "txtpedventalinea_2").Text = "2"
                         Caja(ficha, "txtpedventalinea_3").Text = "3"
                         Caja(ficha, "txtpedventalinea_5").Text = "Llave inglesa"
                         Caja(ficha, "txtpedventalinea_7").Text = "11"
                         Caja(ficha, "txtpedventalinea_25").Text = "1"
                         Caja(ficha, "txtpedventalinea_6").Focus()
                         ' Focus moves to C.V. before typing, as a user would. The value 2,5 uses
                         ' the comma as decimal separator.
                         Caja(ficha, "txtpedventalinea_6").Text = "2,5"
                         CType(Caja(ficha, "btnAceptar"), Button).PerformClick()
                         ' The quantity and subtotal are read after Aceptar. CDbl parses them with
                         ' the current culture.
                         pantalla = {CDbl(Caja(ficha, "txtpedventalinea_6").Text), CDbl(Caja(ficha, "txtpedventalinea_8").Text)}
                         ficha.Close()
                     End Sub)
            Dim fila As DataRow = mBD.Consultar("SELECT Cantidad, CantidadInterna FROM PedVentaLinea WHERE idPedVenta = 2 AND idPedVentaLinea <> 3").Rows(0)
            Assert.Equal({2.5, 2.5}, {CDbl(fila("Cantidad")), CDbl(fila("CantidadInterna"))})
            ' The subtotal is 2.5 × 11 = 27.5, so Aceptar left the typed quantity and the figure
            ' worked out from it.
            Assert.Equal({2.5, 27.5}, pantalla)
        Finally
            mBD.Ejecutar("DELETE FROM PedVentaLinea WHERE idPedVenta = 2 AND idPedVentaLinea <> 3")
        End Try
    End Sub

    ''' <summary>Imprimir / Pedido de venta with no order left in the list (the filter row matches none): no crash.</summary>
    <Fact>
    Public Sub ImprimirPedidoSinPedidoEnLaListaNoFalla()
        EnHiloUI(Sub()
                     Dim lista = AbrirLista(Of PREPedVenta.PedVenta_T_General)("PedVenta_T_General", 1001, 1010)
                     Dim vista = CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                     ' "Nadie" matches no company name, so the filter leaves the list without a
                     ' focused order.
                     vista.SetAutoFilterValue(vista.Columns("RazonSocial"), "Nadie")
                     ' The menu item is built the way the print menu's item would be, with the
                     ' report file in Name and a folder in Tag.
                     lista.CmBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("Pedido de venta") With {.Name = "PEDIDOVENTA.RPT", .Tag = "\RECURSOS\RPT\"}))
                     ' ToList copies the open report windows first, because closing forms while
                     ' looping over OpenForms itself would change the collection during
                     ' enumeration.
                     For Each informe In Application.OpenForms.OfType(Of PREFormTablaAdvGrid.frmReport).ToList()
                         informe.Close()
                     Next
                     lista.Close()
                 End Sub)
    End Sub

    ''' <summary>Imprimir / Presupuesto PDF from the list on a quote with no client: the generic report, with no error.</summary>
    <Fact>
    Public Sub ImprimirPresupuestoSinClienteNoFalla()
        ' Quote 3200 has only an id, a number and state 0. It has no client.
        mBD.Ejecutar("INSERT INTO Presupuesto (idPresupuesto, NumOficial, idTipEstadoPresupuesto) VALUES (3200, 'PRE-3200', 0)")
        EnHiloUI(Sub()
                     Dim lista = AbrirLista(Of PREPresupuesto.Presupuesto_T_General)("Presupuesto_T_General", 1000, 1000)
                     Enfocar(lista, "idPresupuesto", 3200)
                     lista.CmBtnImprimir_ItemClicked(Nothing, New ToolStripItemClickedEventArgs(New ToolStripMenuItem("Presupuesto PDF") With {.Name = "PRESUPUESTOPDF.RPT", .Tag = "\RECURSOS\RPT\"}))
                     ' Exactly one report window must open for the quote with no client.
                     Assert.Single(Application.OpenForms.OfType(Of PREFormTablaAdvGrid.frmReport))
                     For Each informe In Application.OpenForms.OfType(Of PREFormTablaAdvGrid.frmReport).ToList()
                         informe.Close()
                     Next
                     lista.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub DuplicarPedidoCopiaCabeceraYLineas()
        Dim avisos As List(Of String) = ConAvisos(Sub()
                                     Dim lista = AbrirLista(Of PREPedVenta.PedVenta_T_General)("PedVenta_T_General", 1001, 1010)
                                     ' duplicarPedido is non-public. It copies order 1 while
                                     ' ConAvisos collects the messages it shows.
                                     Llamar(lista, "duplicarPedido", 1)
                                     lista.Close()
                                     End Sub)
        ' The order has no bank: the copy says so and goes on.
        Assert.Contains(avisos, Function(t) t.Contains("Banco"))
        ' The copy is taken as the order with the highest id.
        Dim nuevo As Integer = CInt(mBD.Valor("SELECT MAX(idPedVenta) FROM PedVenta"))
        Assert.Equal("Construcciones Lema S.L.", mBD.Valor("SELECT RazonSocial FROM PedVenta WHERE idPedVenta = " & nuevo).ToString)
        ' Both of order 1's lines must be copied.
        Assert.Equal(2, CInt(mBD.Valor("SELECT COUNT(*) FROM PedVentaLinea WHERE idPedVenta = " & nuevo)))
        ' The copy's annex records the user's staff member (CfgUsuario 1, in the security database).
        Assert.DoesNotContain(avisos, Function(t) t.StartsWith("EjecutarSelect"))
        ' Staff member 1 is the one linked to user 1.
        Assert.Equal(1, CInt(mBD.Valor("SELECT idPersonal FROM PedVentaAnexo WHERE idPedVenta = " & nuevo)))
    End Sub

    <Fact>
    Public Sub ElEmailDelPresupuestoLlevaElPdfALaDireccionDelCliente()
        ' Sent mail is written as files to Outbox under the test's base directory, and the test
        ' reads them back from there.
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Outbox")
        ' The files are counted first, with 0 when the folder does not exist yet, so exactly one
        ' new file can be checked.
        Dim antes As Integer = If(Directory.Exists(carpeta), Directory.GetFiles(carpeta).Length, 0)
        EnHiloUI(Sub()
                     ' Any window left open (the address form frmEmail when the client has no e-mail contact) fails the test.
                     Using New SinMensajes
                         ' The PREEnviarEmail constructor does the sending. Nothing else is called
                         ' on the object.
                         Dim email As New PREEnviarEmail.PREEnviarEmail(1, "Presupuesto", 1)
                     End Using
                 End Sub)
        ' The newest file by write time is taken to be this mail.
        Dim correo As String = File.ReadAllText(Directory.GetFiles(carpeta).OrderBy(Function(f) File.GetLastWriteTime(f)).Last())
        Assert.Equal(antes + 1, Directory.GetFiles(carpeta).Length)
        Assert.Contains("To: compras@lema.example", correo)
        ' The attachment is named number-company.pdf. The company name's closing dot, followed by
        ' .pdf, produces the double dot.
        Assert.Contains("PRE-0001-Construcciones Lema S.L..pdf", correo)
    End Sub

    ''' <summary>An address left in TMPEmailPre by an earlier send that stopped before its DROP does not reach the mail's To.</summary>
    <Fact>
    Public Sub ElEmailDelPresupuestoNoLlevaLaDireccionQueDejoOtroEnvio()
        ' The left-over table is created before the send, with an address in it, as an interrupted
        ' earlier send would have left it.
        mBD.Ejecutar("CREATE TABLE TMPEmailPre (idTMPEmailPre INT NOT NULL, Email NVARCHAR(350) NULL)")
        mBD.Ejecutar("INSERT INTO TMPEmailPre VALUES (1, 'ana.torres@example.com')")
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Outbox")
        EnHiloUI(Sub()
                     Using New SinMensajes
                         Dim email As New PREEnviarEmail.PREEnviarEmail(1, "Presupuesto", 1)
                     End Using
                 End Sub)
        Dim correo As String = File.ReadAllText(Directory.GetFiles(carpeta).OrderBy(Function(f) File.GetLastWriteTime(f)).Last())
        ' The line break right after the client's address proves that no stale address was added
        ' to the To line.
        Assert.Contains("To: compras@lema.example" & vbCrLf, correo)
    End Sub

    ''' <summary>NEGPrilaLin's PresupuestoPedido has no screen that calls it: called as its callers would, with the ticked quotes.</summary>
    <Fact>
    Public Sub ElPresupuestoPasaAPedidosSeparandoLoQueEstaEnAlmacen()
        ' The selection table holds the ticked quotes as quote id and client id. Here it is quote
        ' 1 for client 1.
        Dim seleccion As New DataTable
        seleccion.Columns.Add("idPresupuesto", GetType(Integer))
        seleccion.Columns.Add("idCliente", GetType(Integer))
        seleccion.Rows.Add(1, 1)
        ' The highest order id before the process marks off every order the process creates.
        Dim antes As Integer = CInt(mBD.Valor("SELECT MAX(idPedVenta) FROM PedVenta"))
        Dim avisos As List(Of String) = ConAvisos(Sub()
                                     Dim proceso As New NEGPrilaLin.PresupuestoPedido("Presupuesto", "PreLinea", "PedVenta", "PedVentaLinea", seleccion, 1010, "15/12/2026", 1, "PreAnexo", "PedVentaAnexo")
                                     proceso.EjecutarProceso()
                                     End Sub)
        ' Only the last message reports success. Earlier messages may come before it.
        Assert.Contains("Generar PedVenta: OK Acción Realizada Correctamente", avisos.Last())
        ' DGPMA is 1: the nuts (in the warehouse) and the screws (not) go to two orders of the client, each linked to the quote.
        Dim pedidos As DataTable = mBD.Consultar("SELECT PedVenta.idPedVenta, PedVenta.NumOficial, PedVentaLinea.DesLinea FROM PedVenta INNER JOIN PedVentaLinea ON PedVenta.idPedVenta = PedVentaLinea.idPedVenta WHERE PedVenta.idPedVenta > " & antes & " ORDER BY PedVenta.idPedVenta")
        Assert.Equal({"Tuerca M8", "Tornillo M8"}, pedidos.Rows.Cast(Of DataRow).Select(Function(r) r("DesLinea").ToString).ToArray())
        Assert.NotEqual(pedidos.Rows(0)("idPedVenta"), pedidos.Rows(1)("idPedVenta"))
        ' The screws order, not in the warehouse, gets a PVNA- number.
        Assert.StartsWith("PVNA-", pedidos.Rows(1)("NumOficial").ToString)
        ' There is one follow-up row per order created from quote 1.
        Assert.Equal(2, CInt(mBD.Valor("SELECT COUNT(*) FROM PreSeguimiento WHERE idPresupuesto = 1")))
        ' Each order's annex records the staff member of the user (CfgUsuario 1, in the security database).
        Assert.Equal(1, CInt(mBD.Valor("SELECT idPersonal FROM PedVentaAnexo WHERE idPedVenta = " & pedidos.Rows(0)("idPedVenta").ToString)))
    End Sub

    <Fact>
    Public Sub LaLineaPendienteDelPedidoPasaAAlbaranYSaleDelStock()
        Dim avisos As List(Of String) = ConAvisos(Sub()
                                     Dim accion As New PREEAPedVenta.EA_PedVenta_T_General
                                     accion.idUsuario = 1
                                     accion.Show()
                                     ' The action's grid is found by the name GC, so the lines can
                                     ' be ticked through its view.
                                     Dim vista = CType(CType(accion.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                     ' This first run has nothing ticked and must only ask for a
                                     ' line.
                                     accion.EjecutarProceso("ActualizarDatos")
                                     For h As Integer = 0 To vista.RowCount - 1
                                         If CInt(vista.GetRowCellValue(h, "idPedVentaLinea")) = 3 Then vista.SetRowCellValue(h, "Seleccion", True)
                                     Next
                                     accion.EjecutarProceso("ActualizarDatos")
                                     accion.Close()
                                     End Sub)
        ' Nothing ticked: the action asks for a line and does nothing.
        Assert.Contains("Debe seleccionar alguna línea", avisos.First())
        ' Only one message in all, so the second run finished without showing any.
        Assert.Equal(1, avisos.Count)
        Dim linea As DataRow = mBD.Consultar("SELECT AlVentaLin.idAlVenta, AlVentaLin.Cantidad, AlVenta.idCliente, AlVenta.NumOficial FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta WHERE AlVentaLin.idPedVentaLinea = 3").Rows(0)
        ' The delivery note line takes the full 3 units for client 2.
        Assert.Equal(3.0, CDbl(linea("Cantidad")))
        Assert.Equal(2, CInt(linea("idCliente")))
        Assert.StartsWith("AV-", linea("NumOficial").ToString)
        ' Nothing is left to serve on the line after delivery.
        Assert.Equal(0.0, CDbl(mBD.Valor("SELECT CantPteServir FROM PedVentaLinea WHERE idPedVentaLinea = 3")))
        ' Order 2's state becomes 2 once its line has been served.
        Assert.Equal(2, CInt(mBD.Valor("SELECT idTipEstadoPedVenta FROM PedVenta WHERE idPedVenta = 2")))
        ' The stock of material 3 in warehouse 1 must end at 1 after the delivery.
        Assert.Equal(1.0, CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 1")))
    End Sub

    ' On a month-first (en-US) machine the delivery note made from the order is dated today, as on a day-first one.
    <Fact>
    Public Sub ElAlbaranDelPedidoLlevaLaFechaDeHoyEnUnEquipoConElMesDelante()
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idCfgContador, idTipIva, DescPor, DescProPagoPor, RecargEquivPor, RecargFinanPor, SubTotal, Total) VALUES (2230, 'PV02230', 2, 1001, 1, 0, 0, 0, 0, 1, 1.21)")
        ' The line has 2 units pending of material 1 and no quote line (-1).
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idPreLinea, CantPteServir, CantServida, idTipColor, idMtrTalla, CantidadInterna) VALUES (2230, 2230, 1, 1, -1, 'Tuerca M8', 2, 0.5, 1, 0, 0, 1, 0.21, 1, -1, 2, 0, 0, 0, 2)")
        Dim avisos As List(Of String) = ConAvisos(Sub()
                                     ' The thread's culture is set to en-US before the action is
                                     ' built, so every date it formats or parses uses month-first
                                     ' order.
                                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                                     Dim accion As New PREEAPedVenta.EA_PedVenta_T_General
                                     accion.idUsuario = 1
                                     accion.Show()
                                     Dim vista = CType(CType(accion.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                     For h As Integer = 0 To vista.RowCount - 1
                                         If CInt(vista.GetRowCellValue(h, "idPedVentaLinea")) = 2230 Then vista.SetRowCellValue(h, "Seleccion", True)
                                     Next
                                     accion.EjecutarProceso("ActualizarDatos")
                                     accion.Close()
                                     End Sub)
        ' No message at all may appear, so the date did not fail to parse.
        Assert.Empty(avisos)
        ' The delivery note's date, read back through its line, must be today.
        Assert.Equal(Today, CDate(mBD.Valor("SELECT AlVenta.Fecha FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta WHERE AlVentaLin.idPedVentaLinea = 2230")))
    End Sub

    <Fact>
    Public Sub LaLineaDelPedidoDeVentaSePideAlProveedor()
        Dim avisos As List(Of String) = ConAvisos(Sub()
                                     Dim accion As New PREPedVentaCompra.EA_PedVentaCompra_T_General
                                     accion.idUsuario = 1
                                     accion.Show()
                                     Dim vista = CType(CType(accion.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                     For h As Integer = 0 To vista.RowCount - 1
                                         If CInt(vista.GetRowCellValue(h, "idPedVentaLinea")) = 1 Then vista.SetRowCellValue(h, "Seleccion", True)
                                     Next
                                     ' No supplier chosen: the action asks for one.
                                     accion.EjecutarProceso("ActualizarDatos")
                                     ' Supplier 1 is filled in, with its name and company name,
                                     ' before the second run.
                                     Caja(accion, "text_3").Text = "1"
                                     Caja(accion, "text_4").Text = "Suministros Norte"
                                     Caja(accion, "text_5").Text = "Suministros Norte S.L."
                                     accion.EjecutarProceso("ActualizarDatos")
                                     accion.Close()
                                     End Sub)
        ' Only the first run's request for a supplier may appear.
        Assert.Equal(1, avisos.Count)
        Assert.Contains("Debe seleccionar al proveedor", avisos(0))
        Dim linea As DataRow = mBD.Consultar("SELECT PedCompra.idProveedor, PedCompra.NumOficial, PedCompraLinea.Cantidad FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra WHERE PedCompraLinea.idPedVentaLinea = 1").Rows(0)
        Assert.Equal(1, CInt(linea("idProveedor")))
        Assert.StartsWith("PC-", linea("NumOficial").ToString)
        ' The purchase line carries the sales line's 10 units.
        Assert.Equal(10.0, CDbl(linea("Cantidad")))
        ' The sales line is marked as passed on to a purchase order, which keeps it from being
        ' ordered again.
        Assert.True(CBool(mBD.Valor("SELECT GeneradoCompra FROM PedVentaLinea WHERE idPedVentaLinea = 1")))
    End Sub

End Class
