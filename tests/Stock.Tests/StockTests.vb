''' <summary>
''' Stock: movement history (PREEAHistoricoMovimientosMaterial), regularisation with its data dialog (PRERglStock), stock in every shop (PREConsultaStock),
''' transfer between the internal warehouses (PREEATraspasoAlmacenesInternos), between
''' two shops (PEATraspasoAlmacen2Direcciones), from the central to a shop (EvdeLia);
''' the mass sale-price update (EvdeLia), the price update of one
''' material (PREEAActualizacionPVBTarPVEC), the price list management (PREEATarifas), the
''' reception of shipments (PRERecepcionarEnvioInterno); price lists (EvdeLia, PRETarifa) and their
''' generation (EvdeLia); internal orders (PREPedInterno), their reception (PRERecibirPedidoInterno) and
''' shipments (PREEnvioInterno).
''' </summary>
<Collection("BaseDatosStock")>
Public Class StockTests

    ''' <summary>
    ''' Looks a control up by name anywhere in the form's control tree, nested containers included.
    ''' Single throws when the name is missing or appears twice, and CType throws when the control
    ''' is of another type, so a renamed or retyped control fails the test at this lookup rather
    ''' than at a later assertion.
    ''' </summary>
    Private Shared Function Caja(Of T As Control)(ByVal f As Form, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True).Single(), T)
    End Function

    ''' <summary>
    ''' Each grid screen used here keeps its grid in a control named "GC". Rows are read and written
    ''' through its main view by row handle, from 0 to RowCount - 1.
    ''' </summary>
    Private Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(Caja(Of DevExpress.XtraGrid.GridControl)(f, "GC").MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>
    ''' Reads from the main data database that the fixture builds, STOCKPRUEBA_CD.
    ''' </summary>
    Private Shared Function Tabla(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Return TablaEn(BaseDatosStock.BaseDatos, sql, valores)
    End Function

    ''' <summary>
    ''' Each call opens its own connection through the adapter. The tests therefore see what a form
    ''' has already committed, apart from the program's own connections, and can check the database
    ''' after the form's window has closed.
    ''' </summary>
    Private Shared Function TablaEn(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, "Data Source=" & BaseDatosPruebas.Servidor & ";Initial Catalog=" & bd & ";User ID=sa;Password=desarrollo")
            ' The values are bound by position as @p0, @p1 and so on, so their order must match
            ' the numbers used in sql. For example, Tabla("... WHERE idPedInterno = @p0", id)
            ' binds id to @p0. With no values, no parameter is added.
            For i As Integer = 0 To valores.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            ' Fill opens and closes the connection itself, so nothing stays open between queries.
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Runs accion; the modal window of type T that it opens is answered by responder.</summary>
    Private Shared Sub Responder(Of T As Form)(ByVal accion As Action, ByVal responder As Action(Of T))
        ' Tick is raised through the UI thread's message loop, which the modal window keeps
        ' pumping while accion is blocked inside it. Polling every 200 ms finds the window soon
        ' after it opens.
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   Dim d As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   ' The timer stops before responder runs, so the answer is given
                                   ' only once, even if responder itself opens or closes windows
                                   ' that pump messages.
                                   If d IsNot Nothing Then reloj.Stop() : responder(d)
                               End Sub
        reloj.Start()
        ' accion returns only when the modal window closes, so responder must close it, for
        ' example with Aceptar, Cancelar or Close. If no window of type T ever opens, accion
        ' simply runs to its end.
        accion()
        ' Ends the polling in both cases: after the window has been answered, or after accion
        ' finished without ever opening one.
        reloj.Dispose()
    End Sub

    ''' <summary>A record form of the program opened on record id (Nothing: a new one) as the main window opens it.</summary>
    Private Shared Function Ficha(Of T As {PREFormFicha.FormFicha, New})(ByVal id As Integer?) As T
        ' The New constraint lets any record form be built here. The state is set before
        ' CargaFormulario so that the loading sees whether it is editing an existing record or
        ' creating a new one.
        Dim f As New T
        f.estadoPrincipal = If(id.HasValue, PREFormFicha.FormFicha.tipestadoPrincipal.modificar, PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo)
        ' idTabla is only set for an existing record. For a new record the caller reads idTabla
        ' after loading, as the new internal order test does.
        If id.HasValue Then f.idTabla = id.Value
        ' The fixture's permission table holds one row per field of CfgCampo, with every right
        ' (Ver, Crear, Modificar, Eliminar, Imprimir, Exportar) set to 1. The table is named after
        ' the fixture table before it is handed to the form.
        Dim seguridad As DataTable = Tabla("SELECT * FROM " & BaseDatosStock.TablaSeguridad)
        seguridad.TableName = BaseDatosStock.TablaSeguridad
        f.CargaFormulario(seguridad, 1)
        f.Show()
        ' Lets the messages queued by Show, such as load and paint, run before the test starts
        ' driving the controls.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Searches material 3's movements between two dates, first for that one material and then for
    ''' all materials. The same search is then repeated under a month-first culture.
    ''' </summary>
    <Fact>
    Public Sub HistoricoMuestraLosMovimientosDeUnMaterialEntreFechas()
        EnHiloUI(Sub()
                     Using f As New PREEAHistoricoMovimientosMaterial.EA_HistoricoMovimientosMaterial_T_General
                         f.Show()
                         ' The range runs from 30 November to 1 December and crosses a month
                         ' boundary. The day 30 cannot be read as a month, which gives the en-US
                         ' search below something to get wrong.
                         Caja(Of DateTimePicker)(f, "DateTimePickerEx1").Value = New Date(2026, 11, 30)
                         Caja(Of DateTimePicker)(f, "DateTimePickerEx2").Value = New Date(2026, 12, 1)
                         Caja(Of RadioButton)(f, "RBUno").Checked = True
                         ' With RBUno checked, the search is limited to the material typed here.
                         Caja(Of TextBox)(f, "TxtIdMaterial").Text = "3"
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnBuscar").PerformClick()
                         Assert.Equal(1, Vista(f).RowCount)
                         Assert.Equal("Llave inglesa", Vista(f).GetRowCellValue(0, "Descripcion").ToString)
                         ' RBTodos drops the material filter, and the same dates then yield two
                         ' movements.
                         Caja(Of RadioButton)(f, "RBTodos").Checked = True
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnBuscar").PerformClick()
                         Assert.Equal(2, Vista(f).RowCount)
                         ' A machine whose dates read month first (en-US) finds the same movements.
                         Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                         ' Only the culture has changed since the previous click; the pickers and
                         ' RBTodos stay as they were. Any change in the row count would therefore
                         ' come from how dates are written for the query.
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnBuscar").PerformClick()
                         Assert.Equal(2, Vista(f).RowCount)
                     End Using
                 End Sub)
    End Sub

    ''' <summary>The rows of the regularisation screen for one material and warehouse, the new stock typed in.</summary>
    Private Shared Function FilasRegularizacion(ByVal idMaterial As Integer, ByVal stockNuevo As Double) As DataTable
        ' Loads the rows through the same stored procedure the regularisation screen uses. It then
        ' deletes every row except the one for this material in warehouse 1.
        Dim dt As DataTable = Tabla("EXEC PEA_EA_RglStock_T_General")
        For Each fila As DataRow In dt.Select("idMaterial <> " & idMaterial & " OR idAlmacen <> 1")
            ' Deleting inside the For Each is possible because Select returns a separate array of
            ' rows, not the live collection.
            fila.Delete()
        Next
        ' AcceptChanges removes the deleted rows for good, so Rows(0) is the single remaining row.
        ' If the material has no row in warehouse 1, Rows(0) throws here.
        dt.AcceptChanges()
        ' The column name contains a space. The new stock is placed where the screen would put
        ' what the user types.
        dt.Rows(0)("Stock Nuevo") = stockNuevo
        Return dt
    End Function

    ''' <summary>
    ''' Regularises material 2 in warehouse 1 to a stock of 8 with type 1, then checks both the
    ''' stock and the movement history line.
    ''' </summary>
    <Fact>
    Public Sub RegularizacionCambiaElStockYAnotaElMovimiento()
        EnHiloUI(Sub()
                     Using f As New PRERglStock.frmDatosRegularización(FilasRegularizacion(2, 8), 1)
                         f.Show()
                         ' The type chosen here is the idTipRegulacion read back from HisMovMat
                         ' below.
                         Caja(Of ComboBox)(f, "cmbRegularizacion").SelectedValue = 1
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub)
        ' The form has closed by now, so this reads what its Aceptar committed.
        Assert.Equal(8.0, CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 2 AND idAlmacen = 1").Rows(0)(0)))
        Dim linea As DataRow = Tabla("SELECT HisMovMat.idPersonal, HisMovMat.idTipRegulacion, StockAnterior, StockActual, CantidadDesviacion FROM HisMovMatLinea " &
                                     "INNER JOIN HisMovMat ON HisMovMatLinea.idHisMovMat = HisMovMat.idHisMovMat WHERE idMaterial = 2").Rows(0)
        ' Each column goes through CDbl, so integer and decimal columns compare alike. The worked
        ' case is personal 1, type 1, previous stock 5 and new stock 8, which gives a deviation of
        ' 8 - 5 = 3. All these values are whole numbers, so no decimal separator appears.
        Assert.Equal("1 1 5 8 3", String.Join(" ", linea.ItemArray.Select(Function(v) CDbl(v).ToString)))
    End Sub

    ''' <summary>
    ''' Accepting without choosing a regularisation type must warn the user and leave the stock as
    ''' it was.
    ''' </summary>
    <Fact>
    Public Sub RegularizacionSinTipoNoTocaElStock()
        ' The message texts shown during the run are collected in this list and searched after the
        ' run.
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PRERglStock.frmDatosRegularización(FilasRegularizacion(3, 1), 1)
                         f.Show()
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(t) t.Contains("Seleccione un tipo de regularización"))
        ' Material 3 in warehouse 1 keeps its scripted stock of 4, although the row asked for 1.
        Assert.Equal(4.0, CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 1").Rows(0)(0)))
    End Sub

    ''' <summary>
    ''' With chkTodo checked, the query screen lists material stock for each site configured in
    ''' CfgEmpSede. The fixture points site 1 at the main database and site 2 at the second shop's
    ''' database.
    ''' </summary>
    <Fact>
    Public Sub ConsultaStockJuntaElStockDeCadaTienda()
        EnHiloUI(Sub()
                     Using f As New PREConsultaStock.EA_ConsultaStock_T_General
                         f.Show()
                         Caja(Of CheckBox)(f, "chkTodo").Checked = True
                         ' The query is lazy. It is evaluated by each Assert.Contains while the
                         ' form is still open inside the Using. CDbl makes a stored 30.00 read as
                         ' "30".
                         Dim tiendas = Enumerable.Range(0, Vista(f).RowCount).Select(Function(h) Vista(f).GetRowCellValue(h, "TIENDA").ToString & ":" & CDbl(Vista(f).GetRowCellValue(h, "Stock")).ToString)
                         Assert.Contains("TIENDA2:30", tiendas)
                         Assert.Contains("CENTRAL:4", tiendas)
                     End Using
                 End Sub)
    End Sub

    ''' <summary>
    ''' Moves 10 units of material 1 from warehouse 1 to the warehouse named Taller. Before that, it
    ''' tries a negative quantity, which must move nothing.
    ''' </summary>
    <Fact>
    Public Sub TraspasoEntreAlmacenesMueveLaCantidadAlAlmacenDestino()
        ' Stock is compared as differences from this snapshot. Other tests also move material 1,
        ' so its absolute values are not fixed.
        Dim antes As Double() = StockMaterial1()
        EnHiloUI(Sub()
                     Using f As New PREEATraspasoAlmacenesInternos.EA_TraspasoAlmacenesInternos_T_General
                         f.Show()
                         ' The origin warehouse is typed in, and its materials are loaded into the
                         ' grid by the button.
                         Caja(Of TextBox)(f, "txtAlmacen_0").Text = "1"
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnCargarAlmacen").PerformClick()
                         ' Single requires material 1 to appear exactly once in warehouse 1's
                         ' grid.
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) CInt(Vista(f).GetRowCellValue(i, "idMaterial")) = 1)
                         ' The destination is picked with the row's button, as the user does.
                         Vista(f).FocusedRowHandle = h
                         ' The row's destination button is a button editor. RaiseButtonClick on
                         ' its first button runs the handler a click would run, and that handler
                         ' opens the search window modally.
                         Dim boton = CType(Vista(f).Columns("colBoton").ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
                         Responder(Of PREHerramientaBuscarAG.frmBuscar)(Sub() boton.RaiseButtonClick(boton, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(boton.Buttons(0))),
                             Sub(d)
                                 ' Picks the search row whose warehouse name is Taller, then
                                 ' accepts it. Aceptar closes the modal window and lets
                                 ' RaiseButtonClick return.
                                 Vista(d).FocusedRowHandle = Enumerable.Range(0, Vista(d).RowCount).Single(Function(i) Vista(d).GetRowCellValue(i, "NomAlmacen").ToString = "Taller")
                                 d.Aceptar()
                             End Sub)
                         ' The chosen warehouse is written back into the same row h before the
                         ' quantity is entered.
                         Assert.Equal("Taller", Vista(f).GetRowCellValue(h, "NomAlmacen").ToString)
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         ' A negative quantity is refused and moves nothing; then 10 are moved.
                         For Each cantidad As String In {"-10", "10"}
                             Vista(f).SetRowCellValue(h, "CantidadValida", cantidad)
                             f.EjecutarProceso("ActualizarDatos")
                         Next
                     End Using
                 End Sub)
        ' StockMaterial1 lists the warehouses by idAlmacen. The assertion expects the origin,
        ' warehouse 1, first and Taller second.
        Assert.Equal({antes(0) - 10, antes(1) + 10}, StockMaterial1())
    End Sub

    ''' <summary>The stock of material 1 in warehouses 1 and 2 of the central.</summary>
    Private Shared Function StockMaterial1() As Double()
        ' Index 0 is the lowest idAlmacen that holds material 1, and index 1 is the next.
        Return Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 ORDER BY idAlmacen").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Stock"))).ToArray
    End Function

    ''' <summary>Ticks the first row of material 1 with the quantity to move and runs "Realizar Traspaso".</summary>
    Private Shared Sub Traspasar(ByVal f As PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid, ByVal cantidad As String)
        ' First rather than Single is used, because the grid may list material 1 more than once;
        ' the transfer uses its first row. The row is focused before its cells are edited, as a
        ' user would click it first.
        Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).First(Function(i) CInt(Vista(f).GetRowCellValue(i, "idMaterial")) = 1)
        Vista(f).FocusedRowHandle = h
        ' The quantity goes in as text, as typed into the "Stock a Pasar" cell.
        Vista(f).SetRowCellValue(h, "Stock a Pasar", cantidad)
        Vista(f).SetRowCellValue(h, "Seleccion", True)
        f.EjecutarProceso("RealizarTraspaso")
    End Sub

    ''' <summary>
    ''' Transfers 5 units of material 1 from site 1 to site 2 under a month-first culture. The shop
    ''' must receive the material record, its annex and the stock.
    ''' </summary>
    <Fact>
    Public Sub TraspasoEntreTiendasCopiaElMaterialQueFaltaYMueveElStock()
        Dim antes As Double() = StockMaterial1()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     ' On a machine whose dates read month first (en-US), as the material's date of entry goes to the shop.
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     ' The culture is set before the form is built, so every date the form formats
                     ' while loading and transferring uses it.
                     Using f As New PEATraspasoAlmacen2Direcciones.EA_TraspasoAlmacen2Direcciones_T_General
                         f.Show()
                         ' 1 and 2 are CfgEmpSede ids. The fixture points site 1 at the main
                         ' database and site 2 at the second shop's database.
                         Caja(Of ComboBox)(f, "cmbOrigen").SelectedValue = 1
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnConectarOrigen").PerformClick()
                         Caja(Of ComboBox)(f, "cmbDestinos").SelectedValue = 2
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnConectarDestino").PerformClick()
                         Traspasar(f, "5")
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(t) t.Contains("Traspaso entre Almacenes Realizado Correctamente"))
        ' Only the origin warehouse, index 0, is checked here. The destination lives in the other
        ' database.
        Assert.Equal(antes(0) - 5, StockMaterial1()(0))
        Dim tienda As DataRow = TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT Material.Referencia, MatAlmacen.Stock FROM Material INNER JOIN MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial WHERE Material.idMaterial = 1").Rows(0)
        ' The material arrives in the shop with its reference, and with the 5 units moved as its
        ' stock there.
        Assert.Equal("TU-M8 5", tienda("Referencia").ToString & " " & CDbl(tienda("Stock")).ToString)
        Dim anexo As DataRow = TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT PrecioVenta, idTipUniMedVen, idMtrFamilia FROM MatAnexo WHERE idMaterial = 1").Rows(0)
        ' The annex fields are copied as well: a sale price of 0.5, and unit and family ids of 1.
        Assert.Equal({0.5, 1.0, 1.0}, {CDbl(anexo(0)), CDbl(anexo(1)), CDbl(anexo(2))})
    End Sub

    ''' <summary>The transfer library (NEGTraspasoAlmacen) does not take a destination shop whose stock it cannot read for one without the material.</summary>
    <Fact>
    Public Sub UnDestinoQueNoSePuedeLeerNoSeDaPorSinMaterial()
        ' Both library entry points must raise an error when the destination database does not
        ' exist, rather than return a result. The lambdas return the result of
        ' ComprobarAlmacenMaterial, so ThrowsAny gets a function whose call must throw.
        Assert.ThrowsAny(Of Exception)(Function() New NEGTraspasoAlmacen.UnaDireccion(BaseDatosPruebas.Servidor, "NOEXISTE_CD", "NOEXISTE_CS").ComprobarAlmacenMaterial(1, 1))
        Assert.ThrowsAny(Of Exception)(Function() New NEGTraspasoAlmacen.General("", "", "", BaseDatosPruebas.Servidor, "NOEXISTE_CD", "NOEXISTE_CS").ComprobarAlmacenMaterial(NEGTraspasoAlmacen.General.Conexion.Destino, 1, 1))
    End Sub

    ''' <summary>The one-way transfer of the transfer library (UnaDireccion) gives the second shop the material it lacks (its annex with its fractional weights), then its stock, on a month-first machine too.</summary>
    <Fact>
    Public Sub TraspasoDeUnaDireccionDaALaTiendaElMaterialQueLeFalta()
        ' Columns.Add with only a name creates String columns. The numbers added below are stored
        ' as text, much like grid cells.
        Dim filas As New DataTable
        For Each columna As String In {"idMaterial", "Stock Disponible", "Stock a Pasar", "idAlmacen", "idMatAlmacen"}
            filas.Columns.Add(columna)
        Next
        ' Row values in column order: material 11000, 10 available, 2 to move, warehouse 1, and
        ' the MatAlmacen row 11000.
        filas.Rows.Add(11000, 10, 2, 1, 11000)
        ' Fractional weights are set in the main database so the copy to the shop can be checked
        ' for 1.5 and 1.25 after the transfer.
        BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "UPDATE MatAnexo SET PesoBruto = 1.5, PesoNeto = 1.25 WHERE idMaterial = 11000")
        ' On a machine whose dates read month first (en-US), as the material's date of entry goes to the shop.
        EnHiloUI(Sub()
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     ' Call allows the result of New to be used directly as a statement to run the
                     ' transfer.
                     Call New NEGTraspasoAlmacen.UnaDireccion(BaseDatosPruebas.Servidor, BaseDatosStock.BaseDatosTienda, "").EfectuarTraspasoAlmacen(filas)
                 End Sub)
        ' The shop ends with exactly one material named Martillo.
        Assert.Equal(1, TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT idMaterial FROM Material WHERE Descripcion = 'Martillo'").Rows.Count)
        Dim anexo As DataRow = TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT PesoBruto, PesoNeto FROM MatAnexo WHERE idMaterial = 11000").Rows(0)
        Assert.Equal({1.5, 1.25}, {CDbl(anexo(0)), CDbl(anexo(1))})
    End Sub

    ''' <summary>The stock of material 1 in the second shop (0 before it has the material).</summary>
    Private Shared Function StockTiendaMaterial1() As Double
        ' Returns 0 when the shop has no row for material 1 yet, so the before-value works whether
        ' or not an earlier transfer already created it.
        Dim dt As DataTable = TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT Stock FROM MatAlmacen WHERE idMaterial = 1")
        Return If(dt.Rows.Count = 0, 0, CDbl(dt.Rows(0)(0)))
    End Function

    ''' <summary>
    ''' Transfers 3 units of material 1 from the central to the shop after the central's stock has
    ''' changed behind the loaded grid.
    ''' </summary>
    <Fact>
    Public Sub TraspasoCentralATiendaRestaEnLaCentralYSumaEnLaTienda()
        Dim antes As Double() = StockMaterial1()
        Dim antesTienda As Double = StockTiendaMaterial1()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New EvdeLia.EA_TraspasoAlmacen_T_General
                         f.Show()
                         ' The grid is loaded at this point, with the stock as it stands now.
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnConectar").PerformClick()
                         ' Two units come in at the centre after the grid was loaded: the transfer takes 3 from what is there.
                         BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "UPDATE MatAlmacen SET Stock = Stock + 2 WHERE idMaterial = 1 AND idAlmacen = (SELECT MIN(idAlmacen) FROM MatAlmacen WHERE idMaterial = 1)")
                         Traspasar(f, "3")
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(t) t.Contains("Traspaso entre Almacenes Realizado Correctamente"))
        Assert.Equal(antes(0) + 2 - 3, StockMaterial1()(0))
        ' The shop gains exactly what was moved, starting from 0 if it lacked the material.
        Assert.Equal(antesTienda + 3, StockTiendaMaterial1())
    End Sub

    ''' <summary>
    ''' In euro mode, the mass update adds 2 to the sale price of each ticked material. Only
    ''' material 2 is ticked here.
    ''' </summary>
    <Fact>
    Public Sub ActualizacionMasivaSumaLosEurosAlPrecioDeVentaMarcado()
        ' A function rather than a value, so the price is read again after the form has saved.
        Dim precio As Func(Of Double) = Function() CDbl(Tabla("SELECT PrecioVenta FROM MatAnexo WHERE idMaterial = 2").Rows(0)(0))
        Dim antes As Double = precio()
        EnHiloUI(Sub()
                     Using f As New EvdeLia.EA_ActualizacionMasivaPrecios_T_General
                         f.Show()
                         Caja(Of RadioButton)(f, "RB_euro").Checked = True
                         Caja(Of TextBox)(f, "TxTaumento").Text = "2"
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) CInt(Vista(f).GetRowCellValue(i, "idMaterial")) = 2)
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         f.EjecutarProceso("ActualizarPrecios")
                     End Using
                 End Sub)
        ' Only the expected value is rounded, to 2 decimals. For example, a price of 10.5 must
        ' become exactly 12.5.
        Assert.Equal(Math.Round(antes + 2, 2), precio())
    End Sub

    <Fact>
    Public Sub CambiarPreciosSumaLosEurosALaLineaDeTarifaMarcada()
        EnHiloUI(Sub()
                     Using f As New PREEAActualizacionPVBTarPVEC.EA_ActualizacionPVBTarPVEC_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "TxtIdMaterial").Text = "3"
                         Caja(Of RadioButton)(f, "RBEuros").Checked = True
                         Caja(Of TextBox)(f, "TxtValor").Text = "1"
                         ' Single requires exactly one line of material 3 with Tipo "TV".
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) Vista(f).GetRowCellValue(i, "Tipo").ToString = "TV")
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         f.EjecutarProceso("CAMBIARPRECIOS")
                     End Using
                 End Sub)
        Dim linea As DataRow = Tabla("SELECT Precio, PrecioOpcion FROM TarLineas WHERE idTarLineas = 6002").Rows(0)
        Assert.Equal({12.5, 12.0}, {CDbl(linea("Precio")), CDbl(linea("PrecioOpcion"))})
    End Sub

    ''' <summary>
    ''' In material mode, removing the ticked line must leave price list 6001 with no lines.
    ''' </summary>
    <Fact>
    Public Sub GestionTarifasEliminaLaLineaMarcada()
        EnHiloUI(Sub()
                     Using f As New PREEATarifas.EA_Tarifas_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "TxtTarifa_0").Text = "6001"
                         ' Clients mode is chosen before materials mode, so the screen goes
                         ' through a mode change before the materials are shown.
                         Caja(Of RadioButton)(f, "RBClientes").Checked = True
                         Caja(Of RadioButton)(f, "RBMateriales").Checked = True
                         Vista(f).SetRowCellValue(0, "Seleccion", True)
                         f.EjecutarProceso("EliminarMateriales")
                     End Using
                 End Sub)
        Assert.Equal(0, Tabla("SELECT idTarLineas FROM TarLineas WHERE idTarifa = 6001").Rows.Count)
    End Sub

    ''' <summary>
    ''' Removing client 1 from price list 6000 also removes that price list's link to project 1.
    ''' </summary>
    <Fact>
    Public Sub GestionTarifasEliminaElClienteConSusObras()
        EnHiloUI(Sub()
                     Using f As New PREEATarifas.EA_Tarifas_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "TxtTarifa_0").Text = "6000"
                         Caja(Of RadioButton)(f, "RBClientes").Checked = True
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) CInt(Vista(f).GetRowCellValue(i, "idCliente")) = 1)
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         f.EjecutarProceso("EliminarClientes")
                     End Using
                 End Sub)
        Assert.Equal(0, Tabla("SELECT idTarClientes FROM TarClientes WHERE idTarifa = 6000 AND idCliente = 1").Rows.Count)
        ' The project link is checked for the same price list only. The client's project stays
        ' linked to other lists.
        Assert.Equal(0, Tabla("SELECT idTarPryGestion FROM TarPryGestion WHERE idTarifa = 6000 AND idPryGestion = 1").Rows.Count)
    End Sub

    ''' <summary>
    ''' Removing project 1 from price list 6090 takes client 1 out of 6090 but leaves client 1 in
    ''' price list 6001.
    ''' </summary>
    <Fact>
    Public Sub GestionTarifasEliminaLaObraYSuClienteSoloDeEsaTarifa()
        ' Client 1 is in the price lists 6090 (with its project 1) and 6001.
        BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO Tarifa (idTarifa, Nombre, Activa) VALUES (6090, 'Obra', 1); " &
            "INSERT INTO TarClientes (idTarClientes, idTarifa, idCliente) VALUES (6090, 6090, 1), (6091, 6001, 1); INSERT INTO TarPryGestion (idTarPryGestion, idPryGestion, idTarifa) VALUES (6090, 1, 6090)")
        EnHiloUI(Sub()
                     Using f As New PREEATarifas.EA_Tarifas_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "TxtTarifa_0").Text = "6090"
                         Caja(Of RadioButton)(f, "RBObraPry").Checked = True
                         Vista(f).SetRowCellValue(0, "Seleccion", True)
                         f.EjecutarProceso("EliminarObrasPry")
                     End Using
                 End Sub)
        Assert.Equal(0, Tabla("SELECT idTarClientes FROM TarClientes WHERE idTarifa = 6090").Rows.Count)
        ' Row 6091 is client 1's entry in the other price list.
        Assert.Equal(1, Tabla("SELECT idTarClientes FROM TarClientes WHERE idTarClientes = 6091").Rows.Count)
    End Sub

    ''' <summary>
    ''' Cancelling the pricing dialog must add no lines to the new price list 6093.
    ''' </summary>
    <Fact>
    Public Sub AnadirMaterialesConLosPreciosCanceladosNoAnadeNada()
        BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO Tarifa (idTarifa, Nombre, Activa) VALUES (6093, 'Nueva', 1)")
        EnHiloUI(Sub()
                     Using f As New PREEATarifas.frmMateriales(6093)
                         f.Show()
                         Vista(f).SetRowCellValue(0, "Seleccion", True)
                         ' The pricing dialog is left with Cancelar: no message, the selection stays open.
                         Responder(Of PREEATarifas.frmCalcularMateriales)(Sub() Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TbtnAceptar").PerformClick(),
                             Sub(d) Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(d, "TBtnCancelar").PerformClick())
                         Assert.True(f.Visible)
                     End Using
                 End Sub)
        Assert.Equal(0, Tabla("SELECT idTarLineas FROM TarLineas WHERE idTarifa = 6093").Rows.Count)
    End Sub

    <Fact>
    Public Sub RecepcionarEnvioLlevaLaLineaAlAlmacenElegido()
        ' ISNULL over SUM gives 0 when warehouse 2 has no row for material 3. The check below
        ' reads Rows(0) directly, so the reception must leave such a row.
        Dim antes As Double = CDbl(Tabla("SELECT ISNULL(SUM(Stock), 0) FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 2").Rows(0)(0))
        EnHiloUI(Sub()
                     Using f As New PRERecepcionarEnvioInterno.EA_RecepcionarEnviosInternos_T_General
                         f.Show()
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) CInt(Vista(f).GetRowCellValue(i, "idEnvioInternoLinea")) = 6001)
                         ' The target warehouse is set on the row before it is ticked.
                         Vista(f).SetRowCellValue(h, "idAlmacen", 2)
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         ' The ticked rows are gathered by the base form's non-public
                         ' CargarFilasSeleccionadas, reached through reflection, before the
                         ' process runs on them. GetMethod is asked on the base type, because a
                         ' non-public method declared there is not found through the derived type.
                         GetType(PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid).GetMethod("CargarFilasSeleccionadas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                         f.EjecutarProceso("Recepcionar")
                     End Using
                 End Sub)
        Assert.Equal(antes + 2, CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 2").Rows(0)(0)))
        Assert.True(CBool(Tabla("SELECT Recepcionado FROM EnvioInternoLinea WHERE idEnvioInternoLinea = 6001").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub TarifaAnadeLosMaterialesDeVentaQueLeFaltan()
        EnHiloUI(Sub()
                     Using f As New PRETarifa.FrmAllMaterials(6001, "TODOS", New DataTable)
                         f.Show()
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TbtnAceptar").PerformClick()
                     End Using
                 End Sub, "Tarifa - Agregar Materiales Activos de Venta")
        Dim linea As DataRow = Tabla("SELECT Precio, Opcion FROM TarLineas WHERE idTarifa = 6001 AND idMaterial = 3").Rows(0)
        Assert.Equal({"12", "RBTNVENTA"}, {CDbl(linea("Precio")).ToString, linea("Opcion").ToString})
        ' Afterwards no material with Venta = 1 is left out of price list 6001.
        Assert.Equal(0, Tabla("SELECT idMaterial FROM Material WHERE Venta = 1 AND idMaterial NOT IN (SELECT idMaterial FROM TarLineas WHERE idTarifa = 6001)").Rows.Count)
    End Sub

    ''' <summary>A project of the price list's client chosen on its Obras / Proyectos tab is stored against that price list.</summary>
    <Fact>
    Public Sub TarifaGuardaLaObraElegidaEnSuPestana()
        ' The project is inserted for client 1 before the form opens, so the search offers it. The
        ' Finally block removes the project and its link even when the assertion fails.
        BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO PryGestion (idPryGestion, Nombre, NumOficial, idCliente) VALUES (6094, 'Obra nueva', 'PRY-6094', 1)")
        Try
            EnHiloUI(Sub()
                         Dim f = Ficha(Of EvdeLia.Tarifa_F_General)(6000)
                         f.TDBGridBTN.Row = 2
                         ' Control.OnClick is protected and is reached by reflection. It raises
                         ' Click on TDBGridBTN with row 2 selected, as a user's click on that row
                         ' would.
                         GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TDBGridBTN, {EventArgs.Empty})
                         f.NuevaRelacion()
                         Responder(Of PREHerramientaBuscarAG.frmBuscar)(Sub() Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnBuscarPry").PerformClick(),
                                                                        Sub(d)
                                                                            Dim vista = CType(Caja(Of DevExpress.XtraGrid.GridControl)(d, "GC").MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                                                                            ' The project is picked by the first column of the
                                                                            ' search row's data, and accepting closes the modal
                                                                            ' search.
                                                                            vista.FocusedRowHandle = Enumerable.Range(0, vista.RowCount).First(Function(h) CInt(vista.GetDataRow(h)(0)) = 6094)
                                                                            d.Aceptar()
                                                                        End Sub)
                         ' GrabarRelacion stores the chosen project against price list 6000, which
                         ' is checked from the database below.
                         f.GrabarRelacion()
                         f.Close()
                     End Sub)
            Assert.Equal(1, Tabla("SELECT idTarPryGestion FROM TarPryGestion WHERE idTarifa = 6000 AND idPryGestion = 6094").Rows.Count)
        Finally
            BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "DELETE FROM TarPryGestion WHERE idPryGestion = 6094; DELETE FROM PryGestion WHERE idPryGestion = 6094")
        End Try
    End Sub

    ''' <summary>An amount that is not a number (a lone minus sign) adds no material, and the dialog stays open to mend it.</summary>
    <Fact>
    Public Sub TarifaNoAnadeMaterialesConUnImporteQueNoEsNumero()
        ' An empty price list, so any line found below must have come from this run.
        BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO Tarifa (idTarifa, Nombre, Activa) VALUES (6097, 'Vacia', 1)")
        EnHiloUI(Sub()
                     Using f As New PRETarifa.FrmAllMaterials(6097, "TODOS", New DataTable)
                         f.Show()
                         Caja(Of CheckBox)(f, "ChkADPrecio").Checked = True
                         Caja(Of RadioButton)(f, "RBEuro").Checked = True
                         ' A lone minus sign can begin a number but is not one by itself.
                         Caja(Of TextBox)(f, "txtEuro").Text = "-"
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TbtnAceptar").PerformClick()
                         ' The dialog is still visible after Aceptar, so it did not close on the
                         ' bad amount.
                         Assert.True(f.Visible)
                     End Using
                 End Sub, "comprobarADPrecio")
        Assert.Equal(0, Tabla("SELECT idTarLineas FROM TarLineas WHERE idTarifa = 6097").Rows.Count)
    End Sub

    ''' <summary>A price list closed while another active one shares a project with no client: the shared materials are listed with a blank client and the form closes.</summary>
    <Fact>
    Public Sub TarifaSeCierraConUnaObraSinCliente()
        ' Project 6095 has no client. It is linked to two active price lists, 6098 and 6099, and
        ' both have a line for material 1. Closing 6098 therefore finds material 1 shared with
        ' another active list on the same project.
        BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO PryGestion (idPryGestion, Nombre, NumOficial) VALUES (6095, 'Obra sin cliente', 'PRY-6095'); " &
            "INSERT INTO Tarifa (idTarifa, Nombre, Activa) VALUES (6098, 'Obra A', 1), (6099, 'Obra B', 1); " &
            "INSERT INTO TarLineas (idTarLineas, idTarifa, idMaterial, Descripcion, Precio) VALUES (96098, 6098, 1, 'Tuerca M8', 0.5), (96099, 6099, 1, 'Tuerca M8', 0.4); " &
            "INSERT INTO TarPryGestion (idTarPryGestion, idPryGestion, idTarifa) VALUES (6095, 6095, 6098), (6096, 6095, 6099)")
        Dim clientes As New List(Of String)
        Try
            ' The cleanup in Finally runs before the assertions on clientes, so the inserted rows
            ' go away even when the dialog never appears.
            EnHiloUI(Sub()
                         Dim f = Ficha(Of EvdeLia.Tarifa_F_General)(6098)
                         ' Closing opens the duplicates window modally. The responder reads it and
                         ' then closes it.
                         Responder(Of PRETarifa.frmMaterialTarifaObraDuplicados)(Sub() Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TBtnCerrar").PerformClick(),
                                                                                 Sub(d)
                                                                                     ' The window holds one DataGridView. Only rows of
                                                                                     ' project PRY-6095 are collected.
                                                                                     For Each fila As DataGridViewRow In d.Controls.OfType(Of DataGridView)().Single().Rows
                                                                                         If fila.Cells("NumOficial").Value.ToString = "PRY-6095" Then clientes.Add(fila.Cells("Cliente").Value.ToString)
                                                                                     Next
                                                                                     d.Close()
                                                                                 End Sub)
                         ' After the duplicates window closes, the price list form finishes
                         ' closing and is disposed.
                         Assert.True(f.IsDisposed)
                     End Sub)
        Finally
            BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "DELETE FROM TarPryGestion WHERE idTarPryGestion IN (6095, 6096); DELETE FROM PryGestion WHERE idPryGestion = 6095; " &
                "DELETE FROM TarLineas WHERE idTarifa IN (6098, 6099); DELETE FROM Tarifa WHERE idTarifa IN (6098, 6099)")
        End Try
        ' NotEmpty proves the window listed the shared project, and All proves each such row shows
        ' a blank client.
        Assert.NotEmpty(clientes)
        Assert.All(clientes, Sub(c) Assert.Equal("", c))
    End Sub

    ''' <summary>
    ''' Generates a price list for application type 1 from the generic purchase price plus 10%. The
    ''' name asked for in a message window is "Tornilleria".
    ''' </summary>
    <Fact>
    Public Sub GenerarTarifasCreaLaTarifaDeUnTipoSobreElPrecioGenerico()
        EnHiloUI(Sub()
                     Using f As New EvdeLia.EA_Tarifa_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "TipMApliId").Text = "1"
                         Caja(Of RadioButton)(f, "RbCompraGenerico").Checked = True
                         Caja(Of TextBox)(f, "TxTopcion").Text = "RBTNGENERICO"
                         Caja(Of TextBox)(f, "TxTincremento").Text = "10"
                         ' GenerarTarifas opens FrmMessagePersonal modally to ask for the new
                         ' list's name.
                         Responder(Of PREMessagePersonal.FrmMessagePersonal)(Sub() f.EjecutarProceso("GenerarTarifas"),
                                                                             Sub(d)
                                                                                 Caja(Of TextBox)(d, "txtValor").Text = "Tornilleria"
                                                                                 Caja(Of Button)(d, "btnAceptar").PerformClick()
                                                                             End Sub)
                     End Using
                 End Sub)
        ' The list is looked up as 'TORNILLERIA', so the name typed as "Tornilleria" must be
        ' stored in upper case.
        Dim lineas As DataTable = Tabla("SELECT TarLineas.idMaterial, TarLineas.Precio FROM TarLineas INNER JOIN Tarifa ON TarLineas.idTarifa = Tarifa.idTarifa " &
                                        "WHERE Tarifa.Nombre = 'TORNILLERIA' ORDER BY TarLineas.idMaterial")
        ' Lines are expected for materials 1 and 2 only.
        Assert.Equal({1.0, 2.0}, lineas.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("idMaterial"))).ToArray())
        ' The price is the cost plus 10%. For example, a cost of 0.40 gives 0.40 × 1.1 = 0.44.
        ' Both sides are rounded to 2 decimals.
        Assert.Equal(Math.Round(CDbl(Tabla("SELECT PrecioCoste FROM MatAnexo WHERE idMaterial = 1").Rows(0)(0)) * 1.1, 2), Math.Round(CDbl(lineas.Rows(0)("Precio")), 2))
    End Sub

    ''' <summary>
    ''' A new internal order saved from the record form must take the local shop as its origin and
    ''' the typed site as its destination.
    ''' </summary>
    <Fact>
    Public Sub PedidoInternoNuevoSaleDeLaTiendaLocalHaciaSuDestino()
        Dim id As Integer
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREPedInterno.PedInterno_F_General)(Nothing)
                     ' Read right after loading and before MetodoBotonAceptar. The saved order is
                     ' then looked up by this id, so a new form already holds the id its record
                     ' gets.
                     id = f.idTabla
                     ' Number, destination site id and destination name are typed. The origin is
                     ' not typed, so it comes from the form.
                     Caja(Of TextBox)(f, "text_1").Text = "PI-0009"
                     Caja(Of TextBox)(f, "text_7").Text = "2"
                     Caja(Of TextBox)(f, "text_8").Text = "TIENDA2"
                     f.MetodoBotonAceptar()
                     f.Close()
                 End Sub)
        Dim pedido As DataRow = Tabla("SELECT NumOficial, IdCfgEmpSedeOrigen, NombreOrigen, IdCfgEmpSedeDestino FROM PedInterno WHERE idPedInterno = @p0", id).Rows(0)
        ' Every column is compared as text, so the site ids read as "1" and "2".
        Assert.Equal({"PI-0009", "1", "CENTRAL", "2"}, pedido.ItemArray.Select(Function(v) v.ToString).ToArray())
    End Sub

    ''' <summary>
    ''' The order counter must give the next number with its prefix and zero padding.
    ''' </summary>
    <Fact>
    Public Sub ElContadorDePedidosInternosDaElNumeroSiguiente()
        ' The stored procedure returns 6000 for 6014. That 6000 is the value passed to Contador
        ' below.
        Assert.Equal("6000", Tabla("EXEC PBuscar_CfgContador 6014").Rows(0)(0).ToString)
        Dim numero As String = Nothing
        EnHiloUI(Sub() numero = New NEGFichas.General().Contador(6000, "PedInterno"))
        Assert.Equal("PI-0003", numero)
    End Sub

    ''' <summary>
    ''' Copying order 6001 into shipment 6001 must bring each order line once, plus the order's
    ''' destination name.
    ''' </summary>
    <Fact>
    Public Sub EnvioInternoCopiaLasLineasDelPedido()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREEnvioInterno.EnvioInterno_F_General)(6001)
                     Caja(Of TextBox)(f, "txtPedInterno_0").Text = "6001"
                     ' Btn_0 copies the lines of the order typed in txtPedInterno_0.
                     Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "Btn_0").PerformClick()
                     ' A second click copies nothing more.
                     Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "Btn_0").PerformClick()
                     f.Close()
                 End Sub)
        Dim lineas As DataTable = Tabla("SELECT idMaterial, Cantidad FROM EnvioInternoLinea WHERE idEnvioInterno = 6001 AND idPedIntLinea IN (6001, 6002) ORDER BY idPedIntLinea")
        ' One row per order line, flattened as material then quantity: material 3 with 3, and
        ' material 2 with 12. A duplicate copy would give four rows and eight values.
        Assert.Equal({3.0, 3.0, 2.0, 12.0}, lineas.Rows.Cast(Of DataRow).SelectMany(Function(r) {CDbl(r(0)), CDbl(r(1))}).ToArray())
        Assert.Equal("TIENDA2", Tabla("SELECT NombreDestino FROM EnvioInterno WHERE idEnvioInterno = 6001").Rows(0)(0).ToString)
    End Sub

    ''' <summary>Keeps the cantidad of idMaterial that leaves the warehouse idAlmacen, as the Almacen button's dialog (almacenRela) does.</summary>
    Private Shared Sub ElegirAlmacen(ByVal idMaterial As Integer, ByVal idAlmacen As Integer, ByVal cantidad As Double)
        ' The choice is made before the receive window runs CrearEnvio, which is why CrearEnvio
        ' calls this first.
        Using a As New PRERecibirPedidoInterno.almacenRela(idMaterial, 10)
            a.Show()
            ' The dialog's grid is bound to a DataTable. The quantity is set on the row of the
            ' given warehouse, and Select(...)(0) throws if that warehouse is not listed.
            CType(a.Controls.OfType(Of DataGridView).Single().DataSource, DataTable).Select("idAlmacen = " & idAlmacen)(0)("Cantidad") = cantidad
            a.Controls.OfType(Of Button).Single(Function(b) b.Text = "Aceptar").PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Ships the cantidad of idMaterial from the warehouse idAlmacen for the order numero through the CREAR ENVIO of the window f (PRERecibirPedidoInterno or
    ''' PRERecibirPedidosInternos), shown filtered by RECEPCIONADO on its first run. numero may name several orders (|), or one line as "order material".
    ''' </summary>
    Private Shared Sub CrearEnvio(ByVal f As PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid, ByVal numero As String, ByVal idMaterial As Integer, ByVal idAlmacen As Integer, ByVal cantidad As Double)
        ElegirAlmacen(idMaterial, idAlmacen, cantidad)
        ' Only the first run shows the window and sets the filter. Later runs reuse the open
        ' window and its filter, so one window can create several shipments in turn.
        If Not f.Visible Then
            f.Show()
            Dim filtro As ComboBox = Caja(Of ComboBox)(f, "cmbFiltro")
            filtro.SelectedIndex = filtro.FindStringExact("RECEPCIONADO")
        End If
        For h As Integer = 0 To Vista(f).RowCount - 1
            ' The key is "NumOficial idMaterial " with a trailing space. "PI-0002" matches
            ' "PI-0002 3 " but not "PI-00021 3 ", and "T2-PI-0001 1" matches only material 1 of
            ' that order.
            Dim linea As String = Vista(f).GetRowCellValue(h, "NumOficial").ToString & " " & Vista(f).GetRowCellValue(h, "idMaterial").ToString & " "
            ' Every row is set, true or false, so ticks left from an earlier run on the same
            ' window are cleared.
            Vista(f).SetRowCellValue(h, "Seleccion", numero.Split("|"c).Any(Function(n) linea.StartsWith(n & " ")))
        Next
        GetType(PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid).GetMethod("CargarFilasSeleccionadas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
        ' The ticked rows are gathered first, as in the reception test, before CREAR ENVIO runs.
        f.EjecutarProceso("CrearEnvio")
    End Sub

    ''' <summary>Runs prueba with the newest shipment's id, then deletes the shipments made after it, so that other tests' EDP numbers stay.</summary>
    Private Shared Sub ConEnviosDeLaPrueba(ByVal prueba As Action(Of Integer))
        ' Every shipment made during prueba gets an id above this one.
        Dim desde As Integer = CInt(Tabla("SELECT MAX(idEnvioInterno) FROM EnvioInterno").Rows(0)(0))
        Try
            prueba(desde)
        Finally
            ' Lines are deleted before their headers.
            BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "DELETE FROM EnvioInternoLinea WHERE idEnvioInterno > @p0", desde)
            BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "DELETE FROM EnvioInterno WHERE idEnvioInterno > @p0", desde)
        End Try
    End Sub

    ''' <summary>
    ''' Shipment numbers continue from the last one. After EDP-00009, the next shipment must be
    ''' EDP-00010.
    ''' </summary>
    <Fact>
    Public Sub RecibirPedidosDeLasTiendasNumeraElEnvioQueSigueAlNoveno()
        ConEnviosDeLaPrueba(Sub(desde)
                                ' A sent header numbered EDP-00009 is placed just above desde, so
                                ' it is the newest shipment before the run.
                                BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO EnvioInterno (idEnvioInterno, NumOficial, Enviado) VALUES (@p0, 'EDP-00009', 1)", desde + 1)
                                EnHiloUI(Sub()
                                             Using f As New PRERecibirPedidosInternos.PRERecibirPedidosInternos
                                                 CrearEnvio(f, "T2-PI-0001", 1, 2, 1)
                                             End Using
                                         End Sub, New List(Of String))
                                Assert.Equal("EDP-00010", Tabla("SELECT TOP 1 NumOficial FROM EnvioInterno ORDER BY idEnvioInterno DESC").Rows(0)(0).ToString)
                            End Sub)
    End Sub

    ''' <summary>A window's run for an order whose shipment the other screen has followed with a newer one makes that order's own header (PRERecibirPedidosInternos, then PRERecibirPedidoInterno).</summary>
    <Fact>
    Public Sub RecibirPedidoTrasElEnvioDeLaOtraPantallaCreaElSuyo()
        ' The two windows alternate on the same orders. Each run must open its own header, which
        ' gives four headers with one line each, in creation order.
        ConEnviosDeLaPrueba(Sub(desde)
                                EnHiloUI(Sub()
                                             ' Both windows stay open through the four runs, so
                                             ' each reuses its filter after its first run.
                                             Using tiendas As New PRERecibirPedidosInternos.PRERecibirPedidosInternos, internos As New PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General
                                                 CrearEnvio(tiendas, "T2-PI-0001", 1, 2, 1)
                                                 CrearEnvio(internos, "PI-0002", 3, 2, 1)
                                                 CrearEnvio(tiendas, "T2-PI-0001", 1, 2, 1)
                                                 CrearEnvio(internos, "PI-0002", 3, 2, 1)
                                             End Using
                                         End Sub, New List(Of String))
                                ' The LEFT JOIN keeps headers without lines, which would show a
                                ' count of 0.
                                Dim envios As DataTable = Tabla("SELECT EnvioInterno.NumPedidoInterno, COUNT(EnvioInternoLinea.idEnvioInternoLinea) FROM EnvioInterno LEFT OUTER JOIN EnvioInternoLinea ON EnvioInterno.idEnvioInterno = EnvioInternoLinea.idEnvioInterno " &
                                                                "WHERE EnvioInterno.idEnvioInterno > @p0 GROUP BY EnvioInterno.idEnvioInterno, EnvioInterno.NumPedidoInterno ORDER BY EnvioInterno.idEnvioInterno", desde)
                                Assert.Equal({"T2-PI-0001 1", "PI-0002 1", "T2-PI-0001 1", "PI-0002 1"}, envios.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString & " " & r(1).ToString).ToArray())
                            End Sub)
    End Sub

    ''' <summary>A second order's shipment gets its own header: its lines do not go under the first order's.</summary>
    <Fact>
    Public Sub RecibirPedidoCreaElEnvioYDescuentaElStockDelAlmacenElegido()
        ' Warehouse 1's stock of material 1. The second run takes material 3 from warehouse 2, so
        ' it does not change this value.
        Dim stock As Func(Of Double) = Function() CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 AND idAlmacen = 1").Rows(0)(0))
        Dim antes As Double = stock()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General
                         CrearEnvio(f, "T2-PI-0001", 1, 1, 2.75)
                         CrearEnvio(f, "PI-0002", 3, 2, 1)
                     End Using
                 End Sub, avisos)
        ' One success message per run.
        Assert.Equal(2, avisos.Where(Function(t) t.Contains("Envio Interno realizado con exito")).Count)
        Assert.Equal(antes - 2.75, stock())
        Dim envios As DataTable = Tabla("SELECT TOP 2 idEnvioInterno, NumOficial, NumPedidoInterno, NombreDestino FROM EnvioInterno ORDER BY idEnvioInterno DESC")
        ' The newest header comes first. Skip(1) drops the id and keeps the number, order and
        ' destination.
        Assert.Equal({"EDP-00002 PI-0002 CENTRAL", "EDP-00001 T2-PI-0001 TIENDA2"}, envios.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Skip(1))).ToArray())
        ' envios.Rows(1) is the older shipment, so @p0 and @p1 follow creation order.
        Dim lineas As DataTable = Tabla("SELECT idEnvioInterno, idMaterial, Cantidad FROM EnvioInternoLinea WHERE idEnvioInterno IN (@p0, @p1) ORDER BY idEnvioInternoLinea", envios.Rows(1)(0), envios.Rows(0)(0))
        ' Invariant formatting writes 2.75 with a dot whatever the thread's culture.
        Assert.Equal({envios.Rows(1)(0).ToString & " 1 2.75", envios.Rows(0)(0).ToString & " 3 1"}, lineas.Rows.Cast(Of DataRow).Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} {2}", r.ItemArray)).ToArray())
    End Sub

    ''' <summary>
    ''' One shipment run for lines of two orders (TIENDA2's T2-PI-0001 Tuerca M8, CENTRAL's PI-0002 Llave inglesa) puts each line under its own order's header, both
    ''' sent and dated today; in both windows, as the first lines of an empty EnvioInternoLinea, on a machine whose dates read month first (en-US).
    ''' </summary>
    <Fact>
    Public Sub EnvioDeDosPedidosDejaCadaLineaConSuPedido()
        ' The current lines are saved into a new table and the live table is emptied, so each run
        ' writes the first lines of an empty table. The Finally block copies the saved lines back
        ' and drops the copy.
        BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "SELECT * INTO EnvioInternoLineaGuardada FROM EnvioInternoLinea; DELETE FROM EnvioInternoLinea")
        Try
            ' The same check runs once for each receive window. Each run is wrapped in
            ' ConEnviosDeLaPrueba, whose cleanup empties the table again before the second window
            ' runs.
            For Each ventana In New Func(Of PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid)() {Function() New PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General, Function() New PRERecibirPedidosInternos.PRERecibirPedidosInternos}
                ConEnviosDeLaPrueba(Sub(desde)
                                        EnHiloUI(Sub()
                                                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                                                     Using f = ventana()
                                                         ' Material 3 is set to leave warehouse 2. The
                                                         ' CrearEnvio call then sets material 1 to leave
                                                         ' warehouse 1, so the two lines come from different
                                                         ' warehouses.
                                                         ElegirAlmacen(3, 2, 1)
                                                         ' Ticks material 1 of order T2-PI-0001 and material
                                                         ' 3 of order PI-0002 in one run.
                                                         CrearEnvio(f, "T2-PI-0001 1|PI-0002 3", 1, 1, 1)
                                                     End Using
                                                 End Sub, New List(Of String))
                                        Dim envios As DataTable = Tabla("SELECT EnvioInterno.NumPedidoInterno, EnvioInterno.Enviado, EnvioInternoLinea.idMaterial, EnvioInterno.FechaEnvio FROM EnvioInterno LEFT OUTER JOIN EnvioInternoLinea ON EnvioInterno.idEnvioInterno = EnvioInternoLinea.idEnvioInterno " &
                                                                        "WHERE EnvioInterno.idEnvioInterno > @p0 ORDER BY EnvioInterno.NumPedidoInterno, EnvioInternoLinea.idMaterial", desde)
                                        ' Rows are sorted by order number, so "PI-0002" comes
                                        ' before "T2-PI-0001". Equals(Today) holds only for a date
                                        ' stored with a midnight time.
                                        Assert.Equal({"PI-0002 True 3 True", "T2-PI-0001 True 1 True"}, envios.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString & " " & CBool(r(1)).ToString & " " & r(2).ToString & " " & r(3).Equals(Today).ToString).ToArray())
                                    End Sub)
            Next
        Finally
            BaseDatosStock.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO EnvioInternoLinea SELECT * FROM EnvioInternoLineaGuardada; DROP TABLE EnvioInternoLineaGuardada")
        End Try
    End Sub

    ''' <summary>A filter chosen after RECEPCIONADO (SERVIDO) leaves CREAR ENVIO out of the actions of both receive windows.</summary>
    <Fact>
    Public Sub RecibirPedidosServidosNoOfreceCrearEnvio()
        Dim menus As New List(Of String)
        EnHiloUI(Sub()
                     ' Using on the loop variable disposes each window before the next one is
                     ' built.
                     For Each f As PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid In {New PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General, New PRERecibirPedidosInternos.PRERecibirPedidosInternos}
                         Using f
                             f.Show()
                             Dim filtro As ComboBox = Caja(Of ComboBox)(f, "cmbFiltro")
                             filtro.SelectedIndex = filtro.FindStringExact("RECEPCIONADO")
                             ' RECEPCIONADO is chosen first so the filter moves from it to
                             ' SERVIDO.
                             filtro.SelectedIndex = filtro.FindStringExact("SERVIDO")
                             ' The action menu is a non-public property of the base form and is
                             ' read through reflection. Each window contributes the texts of all
                             ' its items.
                             Dim menu = CType(GetType(PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid).GetProperty("CmBtnEjecutarProceso", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ContextMenuStrip)
                             menus.Add(String.Join(", ", menu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text)))
                         End Using
                     Next
                 End Sub, "crearBoton")
        ' Each window must offer CAMBIAR ESTADO and nothing else.
        Assert.Equal({"CAMBIAR ESTADO", "CAMBIAR ESTADO"}, menus)
    End Sub

    <Fact>
    Public Sub RecibirPedidosDeLasTiendasMarcaLasLineasDelPedidoDeLaLineaMarcada()
        Dim marcadas As String() = Nothing
        ConPedidosRecepcionados(Sub(v)
                                    Dim h As Integer = Enumerable.Range(0, v.RowCount).First(Function(r) v.GetRowCellValue(r, "idPedInternoLinea").ToString = "6001")
                                    v.FocusedRowHandle = h
                                    v.SetRowCellValue(h, "Seleccion", True)
                                    ' Moving the focus to another column is the step after which
                                    ' the order's other line is expected ticked.
                                    v.FocusedColumn = v.Columns("DesLinea")
                                    marcadas = Enumerable.Range(0, v.RowCount).Where(Function(r) CBool(v.GetRowCellValue(r, "Seleccion"))).Select(Function(r) v.GetRowCellValue(r, "idPedInternoLinea").ToString).ToArray()
                                End Sub)
        Assert.Equal({"6001", "6002"}, marcadas)
    End Sub

    ''' <summary>
    ''' Focusing the Almacen cell must scroll the grid only as far as still leaves the Seleccion
    ''' column in view.
    ''' </summary>
    <Fact>
    Public Sub RecibirPedidosDeLasTiendasLlegaAlAlmacenSinPerderLaSeleccion()
        ' The grid's columns fill its width (three hidden): the warehouse button at the right is reached with the tick column still in view.
        Dim vistas As Boolean() = Nothing
        ConPedidosRecepcionados(Sub(v)
                                    v.FocusedRowHandle = 1
                                    v.FocusedColumn = v.Columns("Almacen")
                                    ' Lets the scroll caused by the focus change take effect
                                    ' before the widths are read.
                                    Application.DoEvents()
                                    Dim g As DataGridView = v.GridControl.InnerGrid
                                    ' With the second argument True, GetColumnDisplayRectangle
                                    ' gives a width of 0 for a column scrolled out of view.
                                    vistas = {"Seleccion", "Almacen"}.Select(Function(c) g.GetColumnDisplayRectangle(v.Columns(c).GridColumnControl.Index, True).Width > 0).ToArray()
                                End Sub)
        Assert.Equal({True, True}, vistas)
    End Sub

    ''' <summary>Runs the action on the grid of the shops' orders screen (PRERecibirPedidosInternos) filtered by RECEPCIONADO.</summary>
    Private Shared Sub ConPedidosRecepcionados(ByVal accion As Action(Of DevExpress.XtraGrid.Views.Grid.GridView))
        EnHiloUI(Sub()
                     Using f As New PRERecibirPedidosInternos.PRERecibirPedidosInternos
                         f.Show()
                         Dim filtro As ComboBox = Caja(Of ComboBox)(f, "cmbFiltro")
                         ' Both tests that use this helper work on the RECEPCIONADO orders.
                         filtro.SelectedIndex = filtro.FindStringExact("RECEPCIONADO")
                         accion(Vista(f))
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub RecibirPedidosInternosMarcaLasLineasDelPedidoDeLaLineaMarcada()
        ' PRERecibirPedidoInterno shows the closed orders of every site: in TIENDA2, PI-6100 with lines 6101 and 6102, and PI-6103 after it.
        Const tienda As String = BaseDatosStock.BaseDatosTienda
        BaseDatosPruebas.Ejecutar(tienda, "SELECT * INTO #p FROM PedInterno WHERE idPedInterno = 2; UPDATE #p SET idPedInterno = 6100, NumOficial = 'PI-6100'; " &
                                  "INSERT INTO PedInterno SELECT * FROM #p; UPDATE #p SET idPedInterno = 6103, NumOficial = 'PI-6103'; INSERT INTO PedInterno SELECT * FROM #p; " &
                                  "INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, DesLinea) VALUES (6101, 6100, 'Tuerca'), (6102, 6100, 'Tornillo'), (6104, 6103, 'Llave')")
        Dim marcadas As String() = Nothing
        Try
            EnHiloUI(Sub()
                         Using f As New PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General
                             f.Show()
                             Dim v = Vista(f)
                             Dim h As Integer = Enumerable.Range(0, v.RowCount).First(Function(r) v.GetRowCellValue(r, "idPedInternoLinea").ToString = "6101")
                             v.FocusedRowHandle = h
                             v.SetRowCellValue(h, "Seleccion", True)
                             ' As in the shops' screen, the focus is moved off the tick column
                             ' after ticking.
                             v.FocusedColumn = v.Columns("DesLinea")
                             marcadas = Enumerable.Range(0, v.RowCount).Where(Function(r) CBool(v.GetRowCellValue(r, "Seleccion"))).Select(Function(r) v.GetRowCellValue(r, "idPedInternoLinea").ToString).ToArray()
                         End Using
                     End Sub, "crearBoton")
        Finally
            ' Lines are deleted before the orders they belong to.
            BaseDatosPruebas.Ejecutar(tienda, "DELETE FROM PedInternoLinea WHERE idPedInternoLinea IN (6101, 6102, 6104); DELETE FROM PedInterno WHERE idPedInterno IN (6100, 6103)")
        End Try
        ' 6104 belongs to the next order, 6103, so it must stay unticked.
        Assert.Equal({"6101", "6102"}, marcadas)
    End Sub

    ''' <summary>
    ''' PRERecibirPedidoInterno lists the RECEPCIONADO orders of every site in cfgEmpSede (CENTRAL's PI-0002, TIENDA2's T2-PI-0001), and CAMBIAR
    ''' ESTADO on CENTRAL's order changes it in CENTRAL's data.
    ''' </summary>
    <Fact>
    Public Sub RecibirPedidosInternosListaCadaSedeYCambiaElEstadoEnLaSuya()
        Dim listados As String() = Nothing
        Try
            EnHiloUI(Sub()
                         Using f As New PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General
                             f.Show()
                             Dim filtro As ComboBox = Caja(Of ComboBox)(f, "cmbFiltro")
                             filtro.SelectedIndex = filtro.FindStringExact("RECEPCIONADO")
                             Dim v = Vista(f)
                             ' Each order appears once per site, as "NumOficial site", after
                             ' Distinct and sorting.
                             listados = Enumerable.Range(0, v.RowCount).Select(Function(h) v.GetRowCellValue(h, "NumOficial").ToString & " " & v.GetRowCellValue(h, "idcfgEmpSedeOrigen").ToString).Distinct().OrderBy(Function(t) t).ToArray()
                             For h As Integer = 0 To v.RowCount - 1
                                 ' Only the rows of order 6001 are ticked. All other rows are
                                 ' unticked.
                                 v.SetRowCellValue(h, "Seleccion", v.GetRowCellValue(h, "idPedInterno").ToString = "6001")
                             Next
                             Dim cambio As ComboBox = Caja(Of ComboBox)(f, "cmbCambio")
                             cambio.SelectedIndex = cambio.FindStringExact("RECHAZADO")
                             GetType(PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid).GetMethod("CargarFilasSeleccionadas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                             f.EjecutarProceso("CambiarEstado")
                         End Using
                     End Sub, "crearBoton")
            Assert.Equal({"PI-0002 1", "T2-PI-0001 2"}, listados)
            ' The state is read from the main database, where CENTRAL's order lives.
            Assert.Equal("4", Tabla("SELECT idTipEstadoPedInterno FROM PedInterno WHERE idPedInterno = 6001").Rows(0)(0).ToString)
        Finally
            ' Puts order 6001 back to state 1 whether the test passed or failed.
            BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "UPDATE PedInterno SET idTipEstadoPedInterno = 1 WHERE idPedInterno = 6001")
        End Try
    End Sub

    ''' <summary>
    ''' Editing the chosen row of price list 6000's line grid must load that line's description into
    ''' the edit fields.
    ''' </summary>
    <Fact>
    Public Sub TarifaEditaLaLineaElegidaEnSuRejilla()
        Dim descripcion As String = Nothing
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.Tarifa_F_General)(6000)
                     ' Setting Row selects the line, and editarRelacion then loads it into the
                     ' edit fields.
                     f.TDBGrid1.Row = 1
                     f.editarRelacion()
                     descripcion = Caja(Of TextBox)(f, "txttarlineas_3").Text
                     f.Close()
                 End Sub)
        Assert.Equal("Llave inglesa", descripcion)
    End Sub

    ''' <summary>
    ''' Material 6090 has stock rows but no annex. Recalculating must create its annex with the
    ''' summed stock: 4 + 2.5 = 6.5.
    ''' </summary>
    <Fact>
    Public Sub ElStockDeUnMaterialSinAnexoLeCreaSuAnexo()
        ' Two warehouse rows for a material that has no MatAnexo row.
        BaseDatosPruebas.Ejecutar(BaseDatosStock.BaseDatos, "INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, Stock) VALUES (6090, 6090, 1, 4), (6091, 6090, 2, 2.5)")
        EnHiloUI(Sub() Call New NEGGeneral.General().recalcularStockActualMatAnexo(6090))
        Assert.Equal(6.5, CDbl(Tabla("SELECT StockActual FROM MatAnexo WHERE idMaterial = 6090").Rows(0)(0)))
    End Sub
End Class
