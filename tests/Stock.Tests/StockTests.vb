''' <summary>
''' Stock: movement history (007), regularisation with its data dialog (111), stock in every shop (062),
''' transfer between the internal warehouses (033), between
''' two shops (055), from the central to a shop (001);
''' the mass sale-price update (001), the price update of one
''' material (081), the price list management (089), the
''' reception of shipments (045).
''' </summary>
<Collection("BaseDatosStock")>
Public Class StockTests

    Private Shared Function Caja(Of T As Control)(ByVal f As Form, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True).Single(), T)
    End Function

    Private Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(Caja(Of DevExpress.XtraGrid.GridControl)(f, "GC").MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    Private Shared Function Tabla(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Return TablaEn(BaseDatosStock.BaseDatos, sql, valores)
    End Function

    Private Shared Function TablaEn(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, "Data Source=" & BaseDatosPruebas.Servidor & ";Initial Catalog=" & bd & ";User ID=sa;Password=desarrollo")
            For i As Integer = 0 To valores.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            da.Fill(dt)
        End Using
        Return dt
    End Function

    <Fact>
    Public Sub HistoricoMuestraLosMovimientosDeUnMaterialEntreFechas()
        EnHiloUI(Sub()
                     Using f As New PREEAHistoricoMovimientosMaterial.EA_HistoricoMovimientosMaterial_T_General
                         f.Show()
                         Caja(Of DateTimePicker)(f, "DateTimePickerEx1").Value = New Date(2026, 11, 30)
                         Caja(Of DateTimePicker)(f, "DateTimePickerEx2").Value = New Date(2026, 12, 1)
                         Caja(Of RadioButton)(f, "RBUno").Checked = True
                         Caja(Of TextBox)(f, "TxtIdMaterial").Text = "3"
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnBuscar").PerformClick()
                         Assert.Equal(1, Vista(f).RowCount)
                         Assert.Equal("Llave inglesa", Vista(f).GetRowCellValue(0, "Descripcion").ToString)
                         Caja(Of RadioButton)(f, "RBTodos").Checked = True
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnBuscar").PerformClick()
                         Assert.Equal(2, Vista(f).RowCount)
                     End Using
                 End Sub)
    End Sub

    ''' <summary>The rows of the regularisation screen for one material and warehouse, the new stock typed in.</summary>
    Private Shared Function FilasRegularizacion(ByVal idMaterial As Integer, ByVal stockNuevo As Double) As DataTable
        Dim dt As DataTable = Tabla("EXEC PEA_EA_RglStock_T_General")
        For Each fila As DataRow In dt.Select("idMaterial <> " & idMaterial & " OR idAlmacen <> 1")
            fila.Delete()
        Next
        dt.AcceptChanges()
        dt.Rows(0)("Stock Nuevo") = stockNuevo
        Return dt
    End Function

    <Fact>
    Public Sub RegularizacionCambiaElStockYAnotaElMovimiento()
        EnHiloUI(Sub()
                     Using f As New PRERglStock.frmDatosRegularización(FilasRegularizacion(2, 8), 1)
                         f.Show()
                         Caja(Of ComboBox)(f, "cmbRegularizacion").SelectedValue = 1
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub)
        Assert.Equal(8.0, CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 2 AND idAlmacen = 1").Rows(0)(0)))
        Dim linea As DataRow = Tabla("SELECT HisMovMat.idPersonal, HisMovMat.idTipRegulacion, StockAnterior, StockActual, CantidadDesviacion FROM HisMovMatLinea " &
                                     "INNER JOIN HisMovMat ON HisMovMatLinea.idHisMovMat = HisMovMat.idHisMovMat WHERE idMaterial = 2").Rows(0)
        Assert.Equal("1 1 5 8 3", String.Join(" ", linea.ItemArray.Select(Function(v) CDbl(v).ToString)))
    End Sub

    <Fact>
    Public Sub RegularizacionSinTipoNoTocaElStock()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PRERglStock.frmDatosRegularización(FilasRegularizacion(3, 1), 1)
                         f.Show()
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "TBtnAceptar").PerformClick()
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(t) t.Contains("Seleccione un tipo de regularización"))
        Assert.Equal(4.0, CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 1").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ConsultaStockJuntaElStockDeCadaTienda()
        EnHiloUI(Sub()
                     Using f As New PREConsultaStock.EA_ConsultaStock_T_General
                         f.Show()
                         Caja(Of CheckBox)(f, "chkTodo").Checked = True
                         Dim tiendas = Enumerable.Range(0, Vista(f).RowCount).Select(Function(h) Vista(f).GetRowCellValue(h, "TIENDA").ToString & ":" & CDbl(Vista(f).GetRowCellValue(h, "Stock")).ToString)
                         Assert.Contains("TIENDA2:30", tiendas)
                         Assert.Contains("CENTRAL:4", tiendas)
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub TraspasoEntreAlmacenesMueveLaCantidadAlAlmacenDestino()
        Dim antes As Double() = StockMaterial1()
        EnHiloUI(Sub()
                     Using f As New PREEATraspasoAlmacenesInternos.EA_TraspasoAlmacenesInternos_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "txtAlmacen_0").Text = "1"
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnCargarAlmacen").PerformClick()
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) CInt(Vista(f).GetRowCellValue(i, "idMaterial")) = 1)
                         Vista(f).SetRowCellValue(h, "NomAlmacen", "Taller")
                         Vista(f).SetRowCellValue(h, "CantidadValida", "10")
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         f.EjecutarProceso("ActualizarDatos")
                     End Using
                 End Sub)
        Assert.Equal({antes(0) - 10, antes(1) + 10}, StockMaterial1())
    End Sub

    ''' <summary>The stock of material 1 in warehouses 1 and 2 of the central.</summary>
    Private Shared Function StockMaterial1() As Double()
        Return Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 1 ORDER BY idAlmacen").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Stock"))).ToArray
    End Function

    ''' <summary>Ticks the first row of material 1 with the quantity to move and runs "Realizar Traspaso".</summary>
    Private Shared Sub Traspasar(ByVal f As PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid, ByVal cantidad As String)
        Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).First(Function(i) CInt(Vista(f).GetRowCellValue(i, "idMaterial")) = 1)
        Vista(f).FocusedRowHandle = h
        Vista(f).SetRowCellValue(h, "Stock a Pasar", cantidad)
        Vista(f).SetRowCellValue(h, "Seleccion", True)
        f.EjecutarProceso("RealizarTraspaso")
    End Sub

    <Fact>
    Public Sub TraspasoEntreTiendasCopiaElMaterialQueFaltaYMueveElStock()
        Dim antes As Double() = StockMaterial1()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PEATraspasoAlmacen2Direcciones.EA_TraspasoAlmacen2Direcciones_T_General
                         f.Show()
                         Caja(Of ComboBox)(f, "cmbOrigen").SelectedValue = 1
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnConectarOrigen").PerformClick()
                         Caja(Of ComboBox)(f, "cmbDestinos").SelectedValue = 2
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnConectarDestino").PerformClick()
                         Traspasar(f, "5")
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(t) t.Contains("Traspaso entre Almacenes Realizado Correctamente"))
        Assert.Equal(antes(0) - 5, StockMaterial1()(0))
        Dim tienda As DataRow = TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT Material.Referencia, MatAlmacen.Stock FROM Material INNER JOIN MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial WHERE Material.idMaterial = 1").Rows(0)
        Assert.Equal("TU-M8 5", tienda("Referencia").ToString & " " & CDbl(tienda("Stock")).ToString)
    End Sub

    ''' <summary>The stock of material 1 in the second shop (0 before it has the material).</summary>
    Private Shared Function StockTiendaMaterial1() As Double
        Dim dt As DataTable = TablaEn(BaseDatosStock.BaseDatosTienda, "SELECT Stock FROM MatAlmacen WHERE idMaterial = 1")
        Return If(dt.Rows.Count = 0, 0, CDbl(dt.Rows(0)(0)))
    End Function

    <Fact>
    Public Sub TraspasoCentralATiendaRestaEnLaCentralYSumaEnLaTienda()
        Dim antes As Double() = StockMaterial1()
        Dim antesTienda As Double = StockTiendaMaterial1()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New EvdeLia.EA_TraspasoAlmacen_T_General
                         f.Show()
                         Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnConectar").PerformClick()
                         Traspasar(f, "3")
                     End Using
                 End Sub, avisos)
        Assert.Contains(avisos, Function(t) t.Contains("Traspaso entre Almacenes Realizado Correctamente"))
        Assert.Equal(antes(0) - 3, StockMaterial1()(0))
        Assert.Equal(antesTienda + 3, StockTiendaMaterial1())
    End Sub

    <Fact>
    Public Sub ActualizacionMasivaSumaLosEurosAlPrecioDeVentaMarcado()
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
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) Vista(f).GetRowCellValue(i, "Tipo").ToString = "TV")
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         f.EjecutarProceso("CAMBIARPRECIOS")
                     End Using
                 End Sub)
        Dim linea As DataRow = Tabla("SELECT Precio, PrecioOpcion FROM TarLineas WHERE idTarLineas = 6002").Rows(0)
        Assert.Equal({12.5, 12.0}, {CDbl(linea("Precio")), CDbl(linea("PrecioOpcion"))})
    End Sub

    <Fact>
    Public Sub GestionTarifasEliminaLaLineaMarcada()
        EnHiloUI(Sub()
                     Using f As New PREEATarifas.EA_Tarifas_T_General
                         f.Show()
                         Caja(Of TextBox)(f, "TxtTarifa_0").Text = "6001"
                         Caja(Of RadioButton)(f, "RBClientes").Checked = True
                         Caja(Of RadioButton)(f, "RBMateriales").Checked = True
                         Vista(f).SetRowCellValue(0, "Seleccion", True)
                         f.EjecutarProceso("EliminarMateriales")
                     End Using
                 End Sub)
        Assert.Equal(0, Tabla("SELECT idTarLineas FROM TarLineas WHERE idTarifa = 6001").Rows.Count)
    End Sub

    <Fact>
    Public Sub RecepcionarEnvioLlevaLaLineaAlAlmacenElegido()
        Dim antes As Double = CDbl(Tabla("SELECT ISNULL(SUM(Stock), 0) FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 2").Rows(0)(0))
        EnHiloUI(Sub()
                     Using f As New PRERecepcionarEnvioInterno.EA_RecepcionarEnviosInternos_T_General
                         f.Show()
                         Dim h As Integer = Enumerable.Range(0, Vista(f).RowCount).Single(Function(i) CInt(Vista(f).GetRowCellValue(i, "idEnvioInternoLinea")) = 6001)
                         Vista(f).SetRowCellValue(h, "idAlmacen", 2)
                         Vista(f).SetRowCellValue(h, "Seleccion", True)
                         GetType(PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid).GetMethod("CargarFilasSeleccionadas", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                         f.EjecutarProceso("Recepcionar")
                     End Using
                 End Sub)
        Assert.Equal(antes + 2, CDbl(Tabla("SELECT Stock FROM MatAlmacen WHERE idMaterial = 3 AND idAlmacen = 2").Rows(0)(0)))
        Assert.True(CBool(Tabla("SELECT Recepcionado FROM EnvioInternoLinea WHERE idEnvioInternoLinea = 6001").Rows(0)(0)))
    End Sub
End Class
