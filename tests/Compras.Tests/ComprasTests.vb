' The purchases through the program's own screens on the databases of BaseDatosCompras: the supplier's record form
' (PREProveedor), the quote request (PREPetOferta) and offer request (PREPeticionOF), the purchase order and goods receipt (EvdeLia), purchase invoice (PREFaCompra) and payment (PREGstPago) record forms, and the passes safety stock -> purchase order
' (PREControlStockSeguridad), supplier offers -> purchase orders (PREPeticionOferta), sales orders -> purchase orders (NEGPrilaLin.PedidoVentaCompra), orders -> goods receipts (PREEAPedCompra), a receipt line split across projects (PREDesgloseAlbaran) and goods receipts -> purchase
' invoices (PREEAAlCompraCab), the states a deleted receipt gives back to its order (NEGCircuitoComprasEstados) and the traceability of an order (PREFormFichaFinanciero); an order
' line's projects (PREAsignacionProyectos), a purchase invoice's, receipt's and order's transport and annex and its mail to the supplier (PREEnviarEmail), a supplier's discounts and evaluations;
' the serials of a goods receipt line (PREAlCompraCab's FrmNSeries) and of order lines passed to a receipt (PREEAPedCompra's FrmNSeries).
<Collection("BaseDatosCompras")>
Public Class ComprasTests

    ''' <summary>
    ''' The fixture shared by every test of the BaseDatosCompras collection. Rows that one test
    ''' inserts or changes stay there for the next test, so each test inserts rows with ids of its
    ''' own and some tests restore what they alter.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosCompras

    ''' <summary>
    ''' xUnit passes in the one BaseDatosCompras instance that ColeccionBaseDatosCompras declares as
    ''' the collection's fixture.
    ''' </summary>
    Public Sub New(ByVal bd As BaseDatosCompras)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Searches all nested containers for the name. Single fails the test when the box is missing
    ''' or the name is repeated.
    ''' </summary>
    Private Shared Function Caja(ByVal f As Form, ByVal nombre As String) As Control
        Return f.Controls.Find(nombre, True).Single()
    End Function

    ''' <summary>
    ''' Opens a record form of type T on row id in its modificar state. Its members are reached
    ''' late-bound through Object, so T only needs to be a Form with a parameterless constructor.
    ''' CargaFormulario receives the permission table from mBD.Seguridad. DoEvents lets the shown
    ''' form finish loading before the test reads its boxes.
    ''' </summary>
    Private Function Ficha(Of T As {Form, New})(ByVal id As Integer) As T
        Dim f As Object = New T
        f.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
        f.idTabla = id
        f.CargaFormulario(mBD.Seguridad(), 1)
        f.Show()
        Application.DoEvents()
        Return CType(f, T)
    End Function

    ''' <summary>Writes the box, saves the record as its Aceptar button does, closes it and reads the column back.</summary>
    Private Function Grabar(ByVal f As Object, ByVal nombre As String, ByVal valor As String, ByVal sql As String) As String
        ' The cast to Form is only for Caja. MetodoBotonAceptar and Close are then called
        ' late-bound on the Object.
        Caja(CType(f, Form), nombre).Text = valor
        f.MetodoBotonAceptar()
        f.Close()
        ' Takes the first column of the query's first row and upper-cases it, so the check ignores
        ' case: "En revision" reads back as "EN REVISION".
        Return mBD.Consultar(sql).Rows(0)(0).ToString.ToUpper
    End Function

    ''' <summary>Shows the related table of the list's row on the left, as a click on it does.</summary>
    Private Shared Sub Pestana(ByVal f As PREFormFicha.FormFicha, ByVal fila As Integer)
        ' The handler shows the relation of the list's current row, so Row is set before the
        ' handler is invoked. If TDBGridBTN_Click cannot be found, GetMethod gives Nothing and
        ' Invoke throws.
        f.TDBGridBTN.Row = fila
        GetType(PREFormFicha.FormFicha).GetMethod("TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.TDBGridBTN, EventArgs.Empty})
    End Sub

    ''' <summary>Adds a row to the tab shown with the boxes' values (name, value pairs), as Nuevo reg. and Aceptar do, and closes the form.</summary>
    Private Shared Sub NuevaFila(ByVal f As PREFormFicha.FormFicha, ParamArray cajas() As String)
        f.NuevaRelacion()
        ' Walks the arguments two at a time: cajas(i) is a box name and cajas(i + 1) is its text.
        ' An odd count puts the last i + 1 outside the array.
        For i As Integer = 0 To cajas.Length - 1 Step 2
            Caja(f, cajas(i)).Text = cajas(i + 1)
        Next
        f.GrabarRelacion()
        f.Close()
    End Sub

    Private Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        ' Takes the first control named GC anywhere in the form as a DevExpress GridControl and
        ' returns its MainView as a GridView.
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>Ticks the grid rows whose column has one of the values.</summary>
    Private Shared Sub Marcar(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal columna As String, ParamArray valores() As Integer)
        ' For each row handle from 0 to RowCount - 1, a row whose value in the column is among
        ' valores gets Seleccion set to True. Other rows keep their current Seleccion. A DBNull in
        ' the column makes CInt throw.
        For h As Integer = 0 To grid.RowCount - 1
            If valores.Contains(CInt(grid.GetRowCellValue(h, columna))) Then grid.SetRowCellValue(h, "Seleccion", True)
        Next
    End Sub

    ''' <summary>Types the serials into the serial dialog's rows, one row after another as a user does, and presses Guardar.</summary>
    Private Shared Sub GuardarSeries(ByVal f As Form, ByVal columna As String, ParamArray series() As String)
        ' The dialog's GC control holds a plain DataGridView. Its column is found by the bound
        ' DataPropertyName, not by the header text.
        Dim rejilla As DataGridView = Caja(f, "GC").Controls.OfType(Of DataGridView).First()
        Dim col As Integer = rejilla.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = columna).Index
        For h As Integer = 0 To series.Length - 1
            ' Each serial is written after its cell has been made the current one, one row after
            ' another.
            rejilla.CurrentCell = rejilla.Rows(h).Cells(col)
            rejilla.CurrentCell.Value = series(h)
        Next
        ' Leaves the current cell on the first row before Guardar is pressed.
        rejilla.CurrentCell = rejilla.Rows(0).Cells(col)
        CType(Caja(f, "TBtnGuardar"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ProveedorSeModificaYSeVuelveALeer()
        EnHiloUI(Sub()
                     ' Supplier 2 is opened for editing, and its name box is checked before the
                     ' status is changed.
                     Dim f = Ficha(Of PREProveedor.Proveedor_F_General)(2)
                     Assert.Equal("Ferreteria Sur", Caja(f, "text_1").Text)
                     ' The new status goes through Aceptar and is read back from
                     ' Proveedor.EstadoHomologacion.
                     Assert.Equal("EN REVISION", Grabar(f, "text_4", "En revision", "SELECT EstadoHomologacion FROM Proveedor WHERE idProveedor = 2"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ProveedorGanaUnDescuentoEnSuPestana()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREProveedor.Proveedor_F_General)(2)
                     ' Row 6 of the left list must open the discounts table, which the tablaRel
                     ' check confirms before a row is added.
                     Pestana(f, 6)
                     Assert.Equal("prodescuento", f.tablaRel)
                     NuevaFila(f, "txtprodescuento_4", "3")
                 End Sub)
        ' The new row stored a discount of 3 for supplier 2.
        Assert.Equal(3.0, CDbl(mBD.Consultar("SELECT Descuento FROM ProDescuento WHERE idProveedor = 2").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ProveedorMuestraSuEvaluacionYGanaOtra()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREProveedor.Proveedor_F_General)(1)
                     ' Row 8 of the left list opens the evaluations. The date of the evaluation
                     ' shown first is checked before a new one is added for person 8000.
                     Pestana(f, 8)
                     Assert.Equal("proevaluacionproveedor", f.tablaRel)
                     Assert.Equal(#1/1/2026#, CType(Caja(f, "txtproevaluacionproveedor_3"), DateTimePicker).Value.Date)
                     NuevaFila(f, "txtproevaluacionproveedor_6", "8000", "txtproevaluacionproveedor_7", "Auditoria anual")
                 End Sub)
        ' The new evaluation is found by its text and keeps idPersonal 8000.
        Assert.Equal(8000, CInt(mBD.Consultar("SELECT idPersonal FROM ProEvaluacionProveedor WHERE EvaluaRealizada = 'Auditoria anual'").Rows(0)(0)))
    End Sub

    ''' <summary>A criterion with no type, added to the evaluation after one with a type, is stored with no type (not the other's).</summary>
    <Fact>
    Public Sub CriterioSinTipoNoTomaElTipoDelAnterior()
        ' Criterion 4097 of supplier 1, inserted here with no type, sits beside criterion 2, which
        ' has type 2.
        mBD.Ejecutar("INSERT INTO ProCriterioRelacionado (idProCriterioRelacionado, idProveedor, Descripcion, ValorMaximo, ValorMinimo) VALUES (4097, 1, 'EMBALAJE', 3, 0)")
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREProveedor.Proveedor_F_General)(1)
                     Pestana(f, 8)
                     f.editarRelacion()
                     ' Criterion 2 is added before 4097, each with the value 4, so the criterion
                     ' without a type follows one that had a type.
                     For Each criterio As Integer In {2, 4097}
                         CType(Caja(f, "BtnNewCrit"), Button).PerformClick()
                         ElegirEnFicha(f, "BtnBuscarcritevalprov", criterio)
                         Caja(f, "txtproevaluacionproveedor_5").Text = "4"
                         CType(Caja(f, "ButCritProv"), Button).PerformClick()
                     Next
                     f.Close()
                 End Sub)
        ' Criterion 2 keeps its type 2, and 4097 is stored with 0 instead of the 2 of the
        ' criterion before it.
        Assert.Equal(2, CInt(mBD.Consultar("SELECT idTipCriterioRelacionado FROM CritProv WHERE Descripcion = 'ENTREGAS EN PLAZO'").Rows(0)(0)))
        Assert.Equal(0, CInt(mBD.Consultar("SELECT idTipCriterioRelacionado FROM CritProv WHERE Descripcion = 'EMBALAJE'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub PedidoDeCompraGrabaSuPedidoYSeVuelveALeer()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.PedCompra_F_General)(1)
                     Assert.Equal("PC00001", Caja(f, "text_1").Text)
                     ' CDbl reads the total's text under the thread's culture, so 12,1 on screen
                     ' becomes 12.1.
                     Assert.Equal(12.1, CDbl(Caja(f, "text_21").Text))
                     ' SuPedido is saved through Aceptar and read back from PedCompra.
                     Assert.Equal("SP-7", Grabar(f, "text_25", "SP-7", "SELECT SuPedido FROM PedCompra WHERE idPedCompra = 1"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AlbaranDeCompraMuestraSuAlbaranYAlmacenDeLaLinea()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.AlCompraCab_F_General)(3)
                     Assert.Equal("AC00003", Caja(f, "text_1").Text)
                     Assert.Equal("ALB-80", Caja(f, "text_25").Text)
                     Assert.Equal("Central", Caja(f, "almacen_1").Text)
                     ' Its line comes from no order (an empty id bound to a read-only box): the form still closes after Modificar.
                     f.TBtnEditar.PerformClick()
                     f.Close()
                     Assert.True(f.IsDisposed)
                 End Sub)
    End Sub

    ' A new receipt line takes its order line from the order-line button (PBuscar_pedcompralinea): Ferreteria Sur's Taladro.
    <Fact>
    Public Sub LineaNuevaDeAlbaranTomaSuLineaDePedido()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.AlCompraCab_F_General)(3)
                     f.NuevaRelacion()
                     ElegirEnFicha(f, "BtnBuscarPedCompra", 4000)
                     Assert.Equal("4000", Caja(f, "txtalcompralin_15").Text)
                     f.Close()
                 End Sub)
    End Sub

    ' A new line of material 3 (Llave inglesa) with no supplier: supplier 1 lists its suppliers (PBuscar_proveedor1) and takes the reference.
    <Fact>
    Public Sub LineaNuevaDePeticionDeOfertaTomaUnProveedorDelMaterial()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREPetOferta.PetOferta_F_General)(2)
                     f.NuevaRelacion()
                     ' The material goes in first, because the supplier search lists that
                     ' material's suppliers. Choosing supplier 2 then fills its id and its
                     ' reference for the material.
                     Caja(f, "txtpetofertalin_4").Text = "3"
                     ElegirEnFicha(f, "BtnBuscarPro1", 2)
                     Assert.Equal({"2", "LL-10"}, {Caja(f, "txtpetofertalin_11").Text, Caja(f, "txtpetofertalin_19").Text})
                     f.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub PeticionDeOfertaGrabaSuCabeceraYMuestraSusLineas()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREPetOferta.PetOferta_F_General)(1)
                     Assert.Equal(New Date(2026, 12, 1), CType(Caja(f, "text_3"), DateTimePicker).Value.Date)
                     ' Request 1 shows its two lines in the TrueDBGrid.
                     Assert.Equal(2, CType(Caja(f, "TDBGrid1"), C1.Win.C1TrueDBGrid.C1TrueDBGrid).RowCount)
                     ' PersonalAtiende is saved through Aceptar and read back upper-cased.
                     Assert.Equal("ALMACEN", Grabar(f, "text_9", "Almacen", "SELECT PersonalAtiende FROM PetOferta WHERE idPetOferta = 1"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub PeticionDeOfertaGanaUnaLineaConSuCantidad()
        EnHiloUI(Sub()
                     ' NuevaFila adds the line and closes the form, so the check below reads what
                     ' was saved.
                     NuevaFila(Ficha(Of PREPetOferta.PetOferta_F_General)(2), "txtpetofertalin_6", "Martillo", "txtpetofertalin_28", "4")
                 End Sub)
        ' Request 2 gains the Martillo line with a quantity of 4.
        Assert.Equal(4.0, CDbl(mBD.Consultar("SELECT Cantidad FROM PetOfertaLin WHERE idPetOferta = 2 AND Descripcion = 'Martillo'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub PeticionAProveedoresGrabaSuNumeroYMuestraSusProveedores()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREPeticionOF.PeticionOf_F_General)(1)
                     Assert.Equal("Ferreteria Sur S.A.", Caja(f, "text_9").Text)
                     ' The new official number is saved and read back from PeticionOf.
                     Assert.Equal("PO-0001-B", Grabar(f, "text_7", "PO-0001-B", "SELECT NumOficial FROM PeticionOf WHERE idPeticionOf = 1"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub FacturaDeCompraMuestraCabeceraYTotales()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREFaCompra.FaCompra_F_General)(1)
                     Assert.Equal("FC00001", Caja(f, "text_1").Text)
                     Assert.Equal("F-2026-881", Caja(f, "text_31").Text)
                     ' The invoice's total box reads 16,94.
                     Assert.Equal(16.94, CDbl(Caja(f, "text_21").Text))
                     f.Close()
                 End Sub)
    End Sub

    ''' <summary>
    ''' A purchase invoice made by hand: Ferreteria Sur brings its Recibo and Giro a 30 dias (D.P.P. 2 %, typed over as "1,5"); a
    ''' line of 10 x 2 with 21 % VAT (24,20) and its Aceptar give the header 20 less 1,5 % = 19,70 plus the line's 4,20: 23,90,
    ''' saved by Guardar.
    ''' </summary>
    <Fact>
    Public Sub FacturaDeCompraNuevaTomaLasCondicionesDelProveedorYElTotalDeSusLineas()
        Dim id As Integer
        EnHiloUI(Sub()
                     ' Built by hand in the Nuevo state, because Ficha only opens forms in
                     ' modificar.
                     Dim f As New PREFaCompra.FaCompra_F_General
                     f.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo
                     f.CargaFormulario(mBD.Seguridad(), 1)
                     f.Show()
                     Application.DoEvents()
                     ' The form gives the new record its id while loading. The id is kept for the
                     ' query run after the UI thread ends.
                     id = f.idTabla
                     Elegir(f, "BtnBuscarProveedor", 2)
                     ' Supplier 2's terms arrive: both ids are 2, together with the terms' name.
                     ' The saved idCnPago and idTipFormaPago are checked again at the end.
                     Assert.Equal({"2", "2", "Giro a 30 dias"}, {CStr(CType(Caja(f, "text_10"), ComboBox).SelectedValue), Caja(f, "text_9").Text, Caja(f, "text_34").Text})
                     Dim dpp = Caja(f, "text_25")
                     ' The box holds the supplier's 2 from its terms. Clearing it first makes the
                     ' typed 1,5 replace that value instead of being added to it.
                     dpp.Text = ""
                     Teclear(dpp, "1,5")
                     f.NuevaRelacion()
                     For Each par In {("txtfacompralin_3", "1"), ("txtfacompralin_5", "Tuerca M8"), ("txtfacompralin_6", "10"), ("txtfacompralin_7", "2"), ("txtfacompralin_8", "20"), ("txtfacompralin_12", "4,2"), ("txtfacompralin_13", "24,2")}
                         Caja(f, par.Item1).Text = par.Item2
                     Next
                     ' The line's own Aceptar adds the line to the invoice and recomputes the
                     ' header total, which is compared to 2 decimals.
                     f.btnAceptar.PerformClick()
                     Assert.Equal(23.9, CDbl(Caja(f, "text_21").Text), 2)
                     ' MetodoBotonAceptar then saves the header into FaCompra.
                     f.MetodoBotonAceptar()
                     f.Close()
                 End Sub)
        Dim fac As DataRow = mBD.Consultar("SELECT SubTotal, DescProPagoPor, DescProPagoEur, Total, idCnPago, idTipFormaPago FROM FaCompra WHERE idFaCompra = " & id).Rows(0)
        ' Each value is rounded to 2 decimals: SubTotal 20, D.P.P. 1,5 %, its amount 20 × 1,5 % =
        ' 0,30, Total 23,90, and both ids equal to 2.
        Assert.Equal({20, 1.5, 0.3, 23.9, 2, 2}, fac.ItemArray.Select(Function(v) Math.Round(CDbl(v), 2)))
    End Sub

    <Fact>
    Public Sub PagoLeeSuFacturaYElBancoDeGestion()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREGstPago.GstPago_F_General)(1)
                     Assert.Equal("FC00001", Caja(f, "text_15").Text)
                     ' The payment shows the invoice and the management bank stored with it.
                     Assert.Equal("Banco Norte", Caja(f, "text_17").Text)
                     ' Suministros Norte's default bank (ProBanco 1, Caja Sur); Ferreteria Sur has none and keeps no other's.
                     ElegirEnFicha(f, "BtnBuscarProveedor", 1)
                     Assert.Equal({"1", "Caja Sur"}, {Caja(f, "text_9").Text, Caja(f, "text_10").Text})
                     ElegirEnFicha(f, "BtnBuscarProveedor", 2)
                     Assert.Equal({"", ""}, {Caja(f, "text_9").Text, Caja(f, "text_10").Text})
                     f.Close()
                 End Sub, "BancoPredeterminadoProveedor")
    End Sub

    <Fact>
    Public Sub PagoTomaLaFacturaElegidaEnSuBusqueda()
        ' Invoice 4093 for supplier 2, inserted so the payment's invoice search can find it.
        mBD.Ejecutar("INSERT INTO FaCompra (idFaCompra, NumOficial, idProveedor, Total) VALUES (4093, 'FC04093', 2, 35.37)")
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREGstPago.GstPago_F_General)(1)
                     ElegirEnFicha(f, "BtnBuscarFacturaCompra", 4093)
                     ' The payment takes both the id and the official number of the chosen
                     ' invoice.
                     Assert.Equal({"4093", "FC04093"}, {Caja(f, "text_1").Text, Caja(f, "text_15").Text})
                     f.Close()
                 End Sub)
    End Sub

    ' Ferreteria Sur's Giro a 30 dias (D.P.P. 2, R.F. 0) in their boxes; a supplier with no terms (4093) keeps no D.P.P.
    <Fact>
    Public Sub ProveedorElegidoDaSuProntoPagoYUnoSinCondicionesNinguno()
        ' Supplier 4093 has no payment terms at all.
        mBD.Ejecutar("INSERT INTO Proveedor (idProveedor, Nombre) VALUES (4093, 'Sin condiciones')")
        EnHiloUI(Sub()
                     ' The same checks run on receipt 3 and on order 1, each opened for editing
                     ' and then closed.
                     For Each f As PREFormFicha.FormFicha In {Ficha(Of EvdeLia.AlCompraCab_F_General)(3), Ficha(Of EvdeLia.PedCompra_F_General)(1)}
                         ' The receipt form names its supplier button differently from the order
                         ' form.
                         Dim boton As String = If(TypeOf f Is EvdeLia.PedCompra_F_General, "BtnBuscarProveedor", "BtnBuscarProveedor_AlCompraCab")
                         ElegirEnFicha(f, boton, 2)
                         ' Supplier 2 fills D.P.P. 2 and R.F. 0. Choosing 4093 afterwards must set
                         ' D.P.P. to 0 rather than keep the 2.
                         Assert.Equal({"2", "0"}, {Caja(f, "text_23").Text, Caja(f, "text_19").Text})
                         ElegirEnFicha(f, boton, 4093)
                         Assert.Equal("0", Caja(f, "text_23").Text)
                         f.Close()
                     Next
                 End Sub, "EnlazarFormaCondicionCobro")
    End Sub

    <Fact>
    Public Sub PedidosMarcadosPasanAAlbaranesConStock()
        Dim stockAntes As Double = CDbl(mBD.Consultar("SELECT Stock FROM MatAlmacen WHERE idMaterial = 2 AND idAlmacen = 1").Rows(0)(0))
        Using avisos As New Mensajes
            Using f As New PREEAPedCompra.EA_PedCompra_T_General
                f.Show()
                Dim grid = Vista(f)
                Marcar(grid, "idPedCompraLinea", 1)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Assert.Empty(avisos.Textos)
        End Using
        Dim lin As DataRow = mBD.Consultar("SELECT AlCompraLin.Cantidad, AlCompraCab.idProveedor FROM AlCompraLin INNER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab WHERE AlCompraLin.idPedCompraLinea = 1").Rows(0)
        ' The receipt line takes the full 50 units and its header takes supplier 1.
        Assert.Equal(50.0, CDbl(lin("Cantidad")))
        Assert.Equal(1, CInt(lin("idProveedor")))
        Assert.Equal(0.0, CDbl(mBD.Consultar("SELECT CantPteServir FROM PedCompraLinea WHERE idPedCompraLinea = 1").Rows(0)(0)))
        Assert.Equal(stockAntes + 50, CDbl(mBD.Consultar("SELECT Stock FROM MatAlmacen WHERE idMaterial = 2 AND idAlmacen = 1").Rows(0)(0)))
        Assert.Equal(3.0, CDbl(mBD.Consultar("SELECT CantPteServir FROM PedCompraLinea WHERE idPedCompraLinea = 4").Rows(0)(0)))
    End Sub

    ' On a month-first (en-US) machine the receipt made from an order, and its stock movement, are dated today.
    <Fact>
    Public Sub PedidoPasaAAlbaranConLaFechaDeHoyEnUnEquipoConElMesDelante()
        ' Order 4301 for supplier 1 on counter 4000, with every column the pass reads filled in.
        mBD.Ejecutar("INSERT INTO PedCompra (idPedCompra, NumOficial, idProveedor, Nombre, RazonSocial, idTipProveedor, idTipEstadoPedCompra, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur) VALUES (4301, 'PC04301', 1, 'Suministros Norte', 'Suministros Norte S.L.', 1, 0, 1, 1, 1, 0, 0, 1, 1, 0.21, 0, 0, 0, 0, 1.21, 4000, 0, 0)")
        ' Its line holds 5 Tornillo M8 at 0,2, with all 5 pending and no sales line (-1).
        mBD.Ejecutar("INSERT INTO PedCompraLinea (idPedCompraLinea, idPedCompra, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoPedCompraLinea, idPedVentaLinea, CantPteServir, CantServida, CantidadInterna) VALUES (4301, 4301, 1, 2, -1, 'Tornillo M8', 5, 0.2, 1, 0, 0, 1, 0.21, 1, 0, -1, 5, 0, 5)")
        EnHiloUI(Sub()
                     ' The culture is set on the UI thread, where the form runs, so its date text
                     ' is month-first.
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     Using f As New PREEAPedCompra.EA_PedCompra_T_General
                         f.Show()
                         Marcar(Vista(f), "idPedCompraLinea", 4301)
                         f.EjecutarProceso("ActualizarDatos")
                     End Using
                 End Sub)
        Dim alb As DataRow = mBD.Consultar("SELECT AlCompraCab.Fecha, HisMovMat.Fecha FROM AlCompraLin INNER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab INNER JOIN HisMovMat ON HisMovMat.idAlCompra = AlCompraCab.idAlCompraCab WHERE AlCompraLin.idPedCompraLinea = 4301").Rows(0)
        Assert.Equal({Today, Today}, {CDate(alb(0)), CDate(alb(1))})
    End Sub

    <Fact>
    Public Sub SinLineasMarcadasNoSeGeneraNingunAlbaran()
        ' Counts the receipt headers before the pass.
        Dim antes As Integer = mBD.Consultar("SELECT idAlCompraCab FROM AlCompraCab").Rows.Count
        Using avisos As New Mensajes
            Using f As New PREEAPedCompra.EA_PedCompra_T_General
                f.Show()
                ' The pass runs with nothing marked.
                f.EjecutarProceso("ActualizarDatos")
            End Using
            ' The pass reports a message starting "Ejecutar Proceso".
            Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Ejecutar Proceso"))
        End Using
        ' No receipt header was added.
        Assert.Equal(antes, mBD.Consultar("SELECT idAlCompraCab FROM AlCompraCab").Rows.Count)
    End Sub

    ' Supplier 1 groups its receipts' invoices by receipt, supplier 2 by supplier (ProAnexo.idTipAgruparAlbPro 0 and 1);
    ' the invoice is not yet accounted, so its record form shows its totals.
    <Theory>
    <InlineData(2, 1, 2.42)>
    <InlineData(3, 2, 8.47)>
    Public Sub AlbaranMarcadoPasaAFacturaConSuFactura(ByVal idAlCompraLin As Integer, ByVal idProveedor As Integer, ByVal total As Double)
        Using avisos As New Mensajes
            Using f As New PREEAAlCompraCab.EA_AlCompraCab_T_General
                f.Show()
                Dim grid = Vista(f)
                ' The supplier's invoice number is written on the line's row before the row is
                ' marked, so the invoice made from it takes F-900.
                For h As Integer = 0 To grid.RowCount - 1
                    If CInt(grid.GetRowCellValue(h, "idAlCompraLin")) = idAlCompraLin Then grid.SetRowCellValue(h, "SuFactura", "F-900")
                Next
                Marcar(grid, "idAlCompraLin", idAlCompraLin)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Assert.Empty(avisos.Textos)
        End Using
        Dim fac As DataRow = mBD.Consultar("SELECT FaCompra.SuFactura, FaCompra.idProveedor, FaCompra.Total, FaCompra.Contabilizado FROM FaCompraLin INNER JOIN FaCompra ON FaCompraLin.idFaCompra = FaCompra.idFaCompra WHERE FaCompraLin.idAlCompraLin = " & idAlCompraLin).Rows(0)
        Assert.Equal("F-900", fac("SuFactura").ToString)
        Assert.Equal(idProveedor, CInt(fac("idProveedor")))
        ' The expected totals come from the InlineData and are compared to 2 decimals.
        Assert.Equal(total, CDbl(fac("Total")), 2)
        ' The invoice made by the pass is stored as not accounted.
        Assert.False(CBool(fac("Contabilizado")))
    End Sub

    <Fact>
    Public Sub StockBajoMinimosPasaAUnPedidoDelProveedor()
        ' MatAlmacen 2's stock is lowered to 5 so that it falls below its minimum.
        mBD.Ejecutar("UPDATE MatAlmacen SET Stock = 5 WHERE idMatAlmacen = 2")
        Using avisos As New Mensajes
            Using f As New PREControlStockSeguridad.EA_ControlStockSeguridad_T_General
                f.Show()
                Dim grid = Vista(f)
                ' Two materials are below their minimum.
                Assert.Equal(2, grid.RowCount)
                ' Counter 4000 and supplier 1 for the new order are typed into the screen's boxes
                ' before the pass.
                Caja(f, "CfgId").Text = "4000"
                Caja(f, "ProId").Text = "1"
                Caja(f, "ProNom").Text = "Suministros Norte"
                ' Both rows are marked, by their MatAlmacen ids 2 and 4000.
                Marcar(grid, "idMatAlmacen", 2, 4000)
                f.EjecutarProceso("CrearPedido")
            End Using
            Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Pedido generado"))
        End Using
        ' The highest order id of supplier 1 is taken as the order just made, with its lines
        ' ordered by material.
        Dim lineas As DataTable = mBD.Consultar("SELECT PedCompraLinea.idMaterial, PedCompraLinea.Cantidad, PedCompra.NumOficial FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra WHERE PedCompra.idPedCompra = (SELECT MAX(idPedCompra) FROM PedCompra WHERE idProveedor = 1) ORDER BY PedCompraLinea.idMaterial")
        Assert.Equal(2, lineas.Rows.Count)
        ' The quantities ordered are 5 for the first material and 4 for the second.
        Assert.Equal(5.0, CDbl(lineas.Rows(0)("Cantidad")))
        Assert.Equal(4.0, CDbl(lineas.Rows(1)("Cantidad")))
        Assert.StartsWith("PC", lineas.Rows(0)("NumOficial").ToString)
        ' 0,5 + 28 = 28,5 less 3 %: base 27,645; IVA 21 % 5,81 and surcharge 5,2 % 1,44.
        Assert.Equal(34.89, CDbl(mBD.Consultar("SELECT Total FROM PedCompra WHERE idPedCompra = (SELECT MAX(idPedCompra) FROM PedCompra WHERE idProveedor = 1)").Rows(0)(0)), 2)
    End Sub

    ' Two receipts of supplier 1 (an invoice each, the second's with its own 10 %) and two of supplier 2 (one invoice).
    <Fact>
    Public Sub VariosAlbaranesPasanAFacturaYQuedanFacturados()
        ' Each array holds a receipt id, its supplier, its date and its discount percent. Only
        ' 8092 has a discount, 10.
        For Each a In {New Object() {8091, 1, "2026-12-20", 0}, New Object() {8092, 1, "2026-12-21", 10}, New Object() {8093, 2, "2026-12-20", 0}, New Object() {8094, 2, "2026-12-21", 0}}
            ' The insert has no column list, so the values follow AlCompraCab's column order as
            ' the scripts create it. Changing that order breaks these rows.
            mBD.Ejecutar("INSERT INTO AlCompraCab VALUES (" & a(0) & ", 'AC0" & a(0) & "', '" & a(2) & "', " & a(1) & ", 'P', 'P', 1, 0, NULL, 1, 1, 10, " & a(3) & ", 0, 10, 1, 2.1, 0, 0, 0, 0, 12.1, 4001, 0, 0, '', '" & a(2) & "')")
            ' Each receipt gets one line of 50 Tuercas M8 at 0,2, which makes 10, under the
            ' receipt's own id.
            mBD.Ejecutar("INSERT INTO AlCompraLin VALUES (" & a(0) & ", " & a(0) & ", 1, 1, -1, 'Tuerca M8', 50, 0.2, 10, 0, 0, 1, 2.1, 10, NULL, NULL, 0, '', '', 1, 1, 0, 50, NULL, NULL)")
        Next
        Using avisos As New Mensajes
            Using f As New PREEAAlCompraCab.EA_AlCompraCab_T_General
                f.Show()
                ' All four lines are marked and passed in one run.
                Marcar(Vista(f), "idAlCompraLin", 8091, 8092, 8093, 8094)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Assert.Empty(avisos.Textos)
        End Using
        ' All four headers reach state 2.
        Assert.Equal(4, mBD.Consultar("SELECT idAlCompraCab FROM AlCompraCab WHERE idAlCompraCab BETWEEN 8091 AND 8094 AND idTipEstadoAlCompraCab = 2").Rows.Count)
        ' 8092's invoice stands alone: 10 less 10 % is 9, plus 21 % VAT of 1,89, gives 10,89.
        Assert.Equal(10.89, CDbl(mBD.Consultar("SELECT FaCompra.Total FROM FaCompraLin INNER JOIN FaCompra ON FaCompraLin.idFaCompra = FaCompra.idFaCompra WHERE FaCompraLin.idAlCompraLin = 8092").Rows(0)(0)), 2)
    End Sub

    ' On a month-first (en-US) machine the invoice made from a receipt takes the screen's date, today.
    <Fact>
    Public Sub AlbaranPasaAFacturaConLaFechaDeHoyEnUnEquipoConElMesDelante()
        ' Receipt 8301 of supplier 1, inserted with positional values like the ones above.
        mBD.Ejecutar("INSERT INTO AlCompraCab VALUES (8301, 'AC08301', '2026-12-20', 1, 'P', 'P', 1, 0, NULL, 1, 1, 10, 0, 0, 10, 1, 2.1, 0, 0, 0, 0, 12.1, 4001, 0, 0, '', '2026-12-20')")
        mBD.Ejecutar("INSERT INTO AlCompraLin VALUES (8301, 8301, 1, 1, -1, 'Tuerca M8', 50, 0.2, 10, 0, 0, 1, 2.1, 10, NULL, NULL, 0, '', '', 1, 1, 0, 50, NULL, NULL)")
        EnHiloUI(Sub()
                     ' The culture is set on the UI thread before the screen opens.
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     Using f As New PREEAAlCompraCab.EA_AlCompraCab_T_General
                         f.Show()
                         Marcar(Vista(f), "idAlCompraLin", 8301)
                         f.EjecutarProceso("ActualizarDatos")
                     End Using
                 End Sub)
        Assert.Equal(Today, CDate(mBD.Consultar("SELECT FaCompra.Fecha FROM FaCompraLin INNER JOIN FaCompra ON FaCompraLin.idFaCompra = FaCompra.idFaCompra WHERE FaCompraLin.idAlCompraLin = 8301").Rows(0)(0)))
    End Sub

    ' Each supplier's own grouping: a supplier with no ProAnexo row (4161) is skipped with its message, Ferreteria Sur's
    ' receipt beside it is still invoiced.
    <Fact>
    Public Sub ProveedorSinAgrupacionSeSaltaYElOtroSeFactura()
        ' Supplier 4161 has no ProAnexo row, so it has no grouping.
        mBD.Ejecutar("INSERT INTO Proveedor (idProveedor, Nombre, RazonSocial) VALUES (4161, 'Sin anexo', 'Sin anexo S.L.')")
        ' Each pair is a receipt id and its supplier: 4161 without a grouping and 2 with one.
        For Each a In {New Object() {8161, 4161}, New Object() {8162, 2}}
            mBD.Ejecutar("INSERT INTO AlCompraCab VALUES (" & a(0) & ", 'AC0" & a(0) & "', '2026-12-22', " & a(1) & ", 'P', 'P', 1, 0, NULL, 1, 1, 10, 0, 0, 10, 1, 2.1, 0, 0, 0, 0, 12.1, 4001, 0, 0, '', '2026-12-22')")
            mBD.Ejecutar("INSERT INTO AlCompraLin VALUES (" & a(0) & ", " & a(0) & ", 1, 1, -1, 'Tuerca M8', 50, 0.2, 10, 0, 0, 1, 2.1, 10, NULL, NULL, 0, '', '', 1, 1, 0, 50, NULL, NULL)")
        Next
        Using avisos As New Mensajes
            Using f As New PREEAAlCompraCab.EA_AlCompraCab_T_General
                f.Show()
                Marcar(Vista(f), "idAlCompraLin", 8161, 8162)
                f.EjecutarProceso("ActualizarDatos")
            End Using
            ' The only message is the one that skips 4161, so supplier 2's receipt raised none.
            Assert.StartsWith("Comprobar Agrupación Pedidos: ", Assert.Single(avisos.Textos))
        End Using
        ' The skipped line stays uninvoiced in the shared database. It is deleted so that later
        ' passes do not meet it.
        mBD.Ejecutar("DELETE FROM AlCompraLin WHERE idAlCompraLin = 8161")
        ' Receipt 8162 got exactly one invoice line.
        Assert.Equal(1, mBD.Consultar("SELECT idFaCompraLin FROM FaCompraLin WHERE idAlCompraLin = 8162").Rows.Count)
    End Sub

    <Fact>
    Public Sub LineaDeAlbaranSeReparteEntreProyectosHastaSuCantidad()
        Using avisos As New Mensajes
            Using f As New PREDesgloseAlbaran.EA_DesgloseAlbaran_T_General
                f.Show()
                Dim grid = Vista(f)
                For h As Integer = 0 To grid.RowCount - 1
                    If CInt(grid.GetRowCellValue(h, "idAlCompraLin")) = 3 Then grid.FocusedRowHandle = h
                Next
                ' Opens the split editor as its button does, with no real sender or arguments.
                f.ButtonEdit_ButtonClick(Nothing, Nothing)
                Caja(f, "pry_0").Text = "2"
                ' A quantity of 5 is refused with "Error en la cantidad", since it exceeds what
                ' the line can give.
                Caja(f, "rlaclpry_0").Text = "5"
                CType(Caja(f, "Btn_Add"), Button).PerformClick()
                Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Error en la cantidad"))
                ' A quantity of 1 fits, and that row is added.
                Caja(f, "rlaclpry_0").Text = "1"
                CType(Caja(f, "Btn_Add"), Button).PerformClick()
            End Using
        End Using
        Dim rl As DataTable = mBD.Consultar("SELECT idPryGestion, cantidad FROM RlAlCompraLinPry WHERE idAlCompraLin = 3")
        ' Only one split row exists, so the refused 5 wrote nothing.
        Assert.Equal(1, rl.Rows.Count)
        Assert.Equal(2, CInt(rl.Rows(0)("idPryGestion")))
        Assert.Equal(1.0, CDbl(rl.Rows(0)("cantidad")))
    End Sub

    <Fact>
    Public Sub BorrarUnAlbaranDevuelveLaCantidadPendienteASuPedido()
        ' Order 90 is fully served: 2 ordered, 2 served and 0 pending, with both header and line
        ' in state 2.
        mBD.Ejecutar("INSERT INTO PedCompra (idPedCompra, NumOficial, idProveedor, idTipEstadoPedCompra) VALUES (90, 'PC00090', 2, 2)")
        mBD.Ejecutar("INSERT INTO PedCompraLinea (idPedCompraLinea, idPedCompra, Cantidad, CantServida, CantPteServir, idTipEstadoPedCompraLinea) VALUES (90, 90, 2, 2, 0, 2)")
        mBD.Ejecutar("INSERT INTO AlCompraCab (idAlCompraCab, NumOficial, idProveedor) VALUES (90, 'AC00090', 2)")
        mBD.Ejecutar("INSERT INTO AlCompraLin (idAlCompraLin, idAlCompraCab, Cantidad, idPedCompraLinea) VALUES (90, 90, 2, 90)")
        Using avisos As New Mensajes
            ' Works out the states for deleting receipt 90 as an AlCompraCab.
            Call New NEGCircuitoComprasEstados.General().borrado(90, "AlCompraCab")
            Assert.Empty(avisos.Textos)
        End Using
        Dim lin As DataRow = mBD.Consultar("SELECT CantPteServir, CantServida, idTipEstadoPedCompraLinea FROM PedCompraLinea WHERE idPedCompraLinea = 90").Rows(0)
        ' The 2 units are pending again, nothing is served, and both the line and its order go
        ' back to state 0.
        Assert.Equal(2.0, CDbl(lin("CantPteServir")))
        Assert.Equal(0.0, CDbl(lin("CantServida")))
        Assert.Equal(0, CInt(lin("idTipEstadoPedCompraLinea")))
        Assert.Equal(0, CInt(mBD.Consultar("SELECT idTipEstadoPedCompra FROM PedCompra WHERE idPedCompra = 90").Rows(0)(0)))
        ' Removes the order line once the checks are done.
        mBD.Ejecutar("DELETE FROM PedCompraLinea WHERE idPedCompraLinea = 90")
    End Sub

    ' Receipt 9095's two lines on invoices 9095 and 9096: deleting one leaves it partly invoiced, deleting both pending.
    <Fact>
    Public Sub BorrarUnaFacturaDevuelveSuAlbaranAPendiente()
        ' Receipt 9095 starts in state 2.
        mBD.Ejecutar("INSERT INTO AlCompraCab (idAlCompraCab, NumOficial, idProveedor, idTipEstadoAlCompraCab) VALUES (9095, 'AC09095', 2, 2)")
        For Each n As Integer In {9095, 9096}
            ' Each of the receipt's two lines, of 1 unit in state 1, gets its own invoice and
            ' invoice line with the same id n.
            mBD.Ejecutar("INSERT INTO AlCompraLin (idAlCompraLin, idAlCompraCab, Cantidad, idTipEstadoAlCompraLin) VALUES (" & n & ", 9095, 1, 1)")
            mBD.Ejecutar("INSERT INTO FaCompra (idFaCompra, NumOficial, idProveedor) VALUES (" & n & ", 'FC0" & n & "', 2)")
            mBD.Ejecutar("INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, idAlCompraLin) VALUES (" & n & ", " & n & ", " & n & ")")
        Next
        Using avisos As New Mensajes
            Call New NEGCircuitoComprasEstados.General().borrado(9095, "FaCompra")
            ' After one invoice is deleted the receipt is in state 1, with one line still
            ' invoiced.
            Assert.Equal(1, CInt(mBD.Consultar("SELECT idTipEstadoAlCompraCab FROM AlCompraCab WHERE idAlCompraCab = 9095").Rows(0)(0)))
            Call New NEGCircuitoComprasEstados.General().borrado(9096, "FaCompra")
            Assert.Empty(avisos.Textos)
        End Using
        ' After both invoices are deleted the receipt is back in state 0.
        Assert.Equal(0, CInt(mBD.Consultar("SELECT idTipEstadoAlCompraCab FROM AlCompraCab WHERE idAlCompraCab = 9095").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub OfertasConGanadorPasanAUnPedidoPorProveedorConSuPrecio()
        Using avisos As New Mensajes
            Using f As New PREPeticionOferta.EA_PeticionOf_T_General
                f.Show()
                Dim grid = Vista(f)
                ' The first row has no third supplier (0).
                Assert.Equal(0, CInt(grid.GetRowCellValue(0, "idProveedor3")))
                For h As Integer = 0 To grid.RowCount - 1
                    Dim ganador As Integer = If(CInt(grid.GetRowCellValue(h, "idPeticionOfLin")) = 1, 1, 2)
                    grid.SetRowCellValue(h, "idProveedorG", ganador)
                    grid.SetRowCellValue(h, "RazonSocialG", "Proveedor " & ganador)
                Next
                Marcar(grid, "idPeticionOfLin", 1, 2)
                f.EjecutarProceso("Generar Pedido de Compra")
            End Using
            ' The pass ends with a message starting "Operaci".
            Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Operaci"))
        End Using
        ' PedCompraSeguimiento links the orders back to request 1. The lines are ordered by
        ' supplier.
        Dim lineas As DataTable = mBD.Consultar("SELECT PedCompra.idProveedor, PedCompraLinea.PreUni, PedCompraLinea.Cantidad FROM PedCompraSeguimiento INNER JOIN PedCompra ON PedCompraSeguimiento.idPedCompra = PedCompra.idPedCompra INNER JOIN PedCompraLinea ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra WHERE PedCompraSeguimiento.idPetOferta = 1 ORDER BY PedCompra.idProveedor")
        Assert.Equal(2, lineas.Rows.Count)
        ' Each order takes its winner's price: 0,19 for supplier 1 and 6,80 for supplier 2.
        Assert.Equal(0.19, CDbl(lineas.Rows(0)("PreUni")), 2)
        Assert.Equal(2, CInt(lineas.Rows(1)("idProveedor")))
        Assert.Equal(6.8, CDbl(lineas.Rows(1)("PreUni")), 2)
    End Sub

    ' Two requests won by the same supplier: one order for each request, whose tax base is after the supplier's 2 %
    ' prompt-payment discount (4 x 6,80 = 27,20 less 0,54).
    <Fact>
    Public Sub DosPeticionesDelMismoProveedorPasanADosPedidos()
        For Each id As Integer In {4251, 4252}
            ' Requests 4251 and 4252 are inserted by column position, like the lines below.
            mBD.Ejecutar("INSERT INTO PeticionOf VALUES (" & id & ", '2026-12-01', '2026-12-20', 1, 2, NULL, NULL, 'PO-" & id & "', 'Suministros Norte S.L.', 'Ferreteria Sur S.A.', NULL, NULL, NULL, NULL)")
            ' Each request has one line of 4 units at supplier 2's price of 6,80.
            mBD.Ejecutar("INSERT INTO PeticionOfLin VALUES (" & id & ", " & id & ", 4, 2, 'Ferreteria Sur S.A.', 7.5, 6.8, 0, 0, 1, 'Llave inglesa', NULL, 3, -1, 0)")
        Next
        Using avisos As New Mensajes
            Using f As New PREPeticionOferta.EA_PeticionOf_T_General
                f.Show()
                Marcar(Vista(f), "idPeticionOfLin", 4251, 4252)
                f.EjecutarProceso("Generar Pedido de Compra")
            End Using
            ' Exactly one message is raised for both orders.
            Assert.StartsWith("Operaci", Assert.Single(avisos.Textos))
        End Using
        Dim pedidos As DataTable = mBD.Consultar("SELECT DISTINCT PedCompra.idPedCompra, PedCompra.idProveedor, PedCompra.BaseImponible FROM PedCompraSeguimiento INNER JOIN PedCompra ON PedCompraSeguimiento.idPedCompra = PedCompra.idPedCompra WHERE PedCompraSeguimiento.idPetOferta IN (4251, 4252)")
        ' DISTINCT leaves one row per order. Both orders belong to supplier 2.
        Assert.Equal({2, 2}, pedidos.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idProveedor"))))
        ' 4 × 6,80 = 27,20. The 2 % prompt-payment discount is 0,544, which leaves 26,656, rounded
        ' here to 26,66.
        Assert.Equal({26.66, 26.66}, pedidos.Rows.Cast(Of DataRow).Select(Function(r) Math.Round(CDbl(r("BaseImponible")), 2)))
    End Sub

    ' With no predefined purchase order counter the order's header cannot be made: the pass stops with its messages, not
    ' the request line stays pending, on no order.
    <Fact>
    Public Sub SinContadorDePedidoLaPeticionQuedaPendiente()
        mBD.Ejecutar("INSERT INTO PeticionOf VALUES (4261, '2026-12-01', '2026-12-20', 1, 2, NULL, NULL, 'PO-4261', 'Suministros Norte S.L.', 'Ferreteria Sur S.A.', NULL, NULL, NULL, NULL)")
        mBD.Ejecutar("INSERT INTO PeticionOfLin VALUES (4261, 4261, 4, 2, 'Ferreteria Sur S.A.', 7.5, 6.8, 0, 0, 1, 'Llave inglesa', NULL, 3, -1, 0)")
        ' Counter field 4004 is no longer predefined. The Finally below makes it predefined again.
        mBD.Ejecutar("UPDATE CfgContCampo SET Predefinido = 0 WHERE idCfgContCampo = 4004")
        Try
            Using avisos As New Mensajes
                Using f As New PREPeticionOferta.EA_PeticionOf_T_General
                    f.Show()
                    Marcar(Vista(f), "idPeticionOfLin", 4261)
                    f.EjecutarProceso("Generar Pedido de Compra")
                End Using
                ' The last message comes from EjecutarProceso.
                Assert.StartsWith("EjecutarProceso: ", avisos.Textos.Last())
            End Using
            Assert.Equal(0, CInt(mBD.Consultar("SELECT idTipEstadoPetOfertaLin FROM PeticionOfLin WHERE idPeticionOfLin = 4261").Rows(0)(0)))
        Finally
            mBD.Ejecutar("UPDATE CfgContCampo SET Predefinido = 1 WHERE idCfgContCampo = 4004")
            ' Deletes the request line, leaving the request header 4261 in place.
            mBD.Ejecutar("DELETE FROM PeticionOfLin WHERE idPeticionOfLin = 4261")
        End Try
    End Sub

    ' A sales order line ordered from a supplier whose annex has VAT but no payment terms (NEGPrilaLin.PedidoVentaCompra, as
    ' the sales orders to purchase orders action runs it): 4 Tuercas M8 at their purchase price 0,20 with 21 % VAT (0,17) and 5,2 %
    ' surcharge (0,04), no D.P.P. nor R.F.: 1,01.
    <Fact>
    Public Sub PedidoDeVentaPasaAPedidoDeUnProveedorSinCondicionDePago()
        mBD.Ejecutar("INSERT INTO Proveedor (idProveedor, Nombre, RazonSocial) VALUES (4171, 'Sin condiciones', 'Sin condiciones S.L.')")
        ' The supplier's annex sets VAT type 1 and leaves the payment terms empty.
        mBD.Ejecutar("INSERT INTO ProAnexo (idProAnexo, idProveedor, idTipIva) VALUES (4171, 4171, 1)")
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idTipEstadoPedVenta, SubTotal, BaseImponible, Total) VALUES (4171, 'PV-4171', 1, 0, 10, 10, 12.1)")
        ' Sales order 4171 has one line of 4 Tuercas M8 at 2,5.
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total) VALUES (4171, 4171, 1, 1, -1, 'Tuerca M8', 4, 2.5, 10, 0, 0, 1, 2.1, 12.1)")
        Dim filas As New DataTable
        ' These are the rows handed to PedidoVentaCompra, each with its sales line, quantity and
        ' price.
        filas.Columns.Add("idPedVentaLinea", GetType(Integer))
        filas.Columns.Add("Cantidad", GetType(Double))
        filas.Columns.Add("PreUni", GetType(Double))
        filas.Rows.Add(4171, 4, 2.5)
        Using avisos As New Mensajes
            ' The arguments name the sales and purchase tables, the chosen rows, supplier 4171
            ' with its names, counter 4000 and today's dates.
            Call New NEGPrilaLin.PedidoVentaCompra("PedVenta", "PedVentaLinea", "PedVentaAnexo", "PedCompra", "PedCompraLinea", "PedCompraAnexo", "TipAgruparPedPro", filas, 4010, 4171, "Sin condiciones", "Sin condiciones S.L.", 4000, Today, "", "", Today).EjecutarProceso()
            Assert.Empty(avisos.Textos)
        End Using
        ' 4 × 0,20 = 0,80. VAT 21 % is 0,168, rounded to 0,17, and the 5,2 % surcharge is 0,0416,
        ' rounded to 0,04. The total is 0,80 + 0,17 + 0,04 = 1,01.
        Assert.Equal(1.01, CDbl(mBD.Consultar("SELECT PedCompra.Total FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra WHERE PedCompraLinea.idPedVentaLinea = 4171").Rows(0)(0)), 2)
    End Sub

    ' The first sales order's line is of a material with no cost price (4181): its figures fail with their message, and
    ' the second order's line still passes to the same purchase order at its price 0,20.
    <Fact>
    Public Sub LineaSinPrecioDeCosteNoDetieneLaSiguiente()
        ' Material 4181 has a NULL cost price.
        mBD.Ejecutar("INSERT INTO MatAnexo (idMatAnexo, idMaterial, PrecioCoste) VALUES (4181, 4181, NULL)")
        Dim filas As New DataTable
        filas.Columns.Add("idPedVentaLinea", GetType(Integer))
        filas.Columns.Add("Cantidad", GetType(Double))
        filas.Columns.Add("PreUni", GetType(Double))
        ' Each pair is a sales order/line id and its material: 4181 has no cost price and material
        ' 1 has one.
        For Each l In {New Object() {4181, 4181}, New Object() {4182, 1}}
            mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idTipEstadoPedVenta, SubTotal, BaseImponible, Total) VALUES (" & l(0) & ", 'PV-" & l(0) & "', 1, 0, 10, 10, 12.1)")
            mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total) VALUES (" & l(0) & ", " & l(0) & ", 1, " & l(1) & ", -1, 'Tuerca', 4, 2.5, 10, 0, 0, 1, 2.1, 12.1)")
            filas.Rows.Add(l(0), 4, 2.5)
        Next
        Using avisos As New Mensajes
            Call New NEGPrilaLin.PedidoVentaCompra("PedVenta", "PedVentaLinea", "PedVentaAnexo", "PedCompra", "PedCompraLinea", "PedCompraAnexo", "TipAgruparPedPro", filas, 4010, 2, "Ferreteria Sur", "Ferreteria Sur S.A.", 4000, Today, "", "", Today).EjecutarProceso()
            ' The only message comes from the first line's figures.
            Assert.StartsWith("ReCalcularDatosLinea: ", Assert.Single(avisos.Textos))
        End Using
        Assert.Equal(0.2, CDbl(mBD.Consultar("SELECT PreUni FROM PedCompraLinea WHERE idPedVentaLinea = 4182").Rows(0)(0)), 2)
    End Sub

    ' The chosen counter's prefix was changed after it numbered an order (PC00009, now P): no order number, no header, so
    ' the sales order's two lines get no purchase order tracking and the sales order is not marked ordered.
    <Fact>
    Public Sub SinNumeroDePedidoLasLineasNoSeSiguenNiSeMarcaElPedido()
        ' Counter 4191 has the prefix P and a length of 5.
        mBD.Ejecutar("INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (4191, 'Pedidos de fabrica', 'P', '', 5, 1, 1, 1)")
        ' An existing order is numbered PC00009 on that counter, a number that does not match its
        ' prefix P.
        mBD.Ejecutar("INSERT INTO PedCompra (idPedCompra, NumOficial, idProveedor, idCfgContador) VALUES (4191, 'PC00009', 2, 4191)")
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idTipEstadoPedVenta, SubTotal, BaseImponible, Total) VALUES (4191, 'PV-4191', 1, 0, 20, 20, 24.2)")
        Dim filas As New DataTable
        filas.Columns.Add("idPedVentaLinea", GetType(Integer))
        filas.Columns.Add("Cantidad", GetType(Double))
        filas.Columns.Add("PreUni", GetType(Double))
        For Each l As Integer In {4191, 4192}
            mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total) VALUES (" & l & ", 4191, 1, 1, -1, 'Tuerca M8', 4, 2.5, 10, 0, 0, 1, 2.1, 12.1)")
            filas.Rows.Add(l, 4, 2.5)
        Next
        ' Created without Using and disposed right after the pass. Its Textos are still read at
        ' the end.
        Dim avisos As New Mensajes
        Call New NEGPrilaLin.PedidoVentaCompra("PedVenta", "PedVentaLinea", "PedVentaAnexo", "PedCompra", "PedCompraLinea", "PedCompraAnexo", "TipAgruparPedPro", filas, 4010, 2, "Ferreteria Sur", "Ferreteria Sur S.A.", 4191, Today, "", "", Today).EjecutarProceso()
        avisos.Dispose()
        ' Neither sales line got a purchase-order tracking row.
        Assert.Equal(0, CInt(mBD.Consultar("SELECT COUNT(*) FROM PedCompraSeguimiento WHERE idPedVentaLinea IN (4191, 4192)").Rows(0)(0)))
        ' The sales order stays in state 0.
        Assert.Equal(0, CInt(mBD.Consultar("SELECT idTipEstadoPedVenta FROM PedVenta WHERE idPedVenta = 4191").Rows(0)(0)))
        ' The last message comes from Generar contador.
        Assert.StartsWith("Generar contador: ", avisos.Textos.Last())
    End Sub

    ' On a month-first (en-US) machine the purchase order made from a sales order line takes its dates, today.
    <Fact>
    Public Sub PedidoDeVentaPasaAPedidoDeCompraConSusFechasEnUnEquipoConElMesDelante()
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idTipEstadoPedVenta, SubTotal, BaseImponible, Total) VALUES (4193, 'PV-4193', 1, 0, 10, 10, 12.1)")
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total) VALUES (4193, 4193, 1, 1, -1, 'Tuerca M8', 4, 2.5, 10, 0, 0, 1, 2.1, 12.1)")
        Dim filas As New DataTable
        filas.Columns.Add("idPedVentaLinea", GetType(Integer))
        filas.Columns.Add("Cantidad", GetType(Double))
        filas.Columns.Add("PreUni", GetType(Double))
        filas.Rows.Add(4193, 4, 2.5)
        EnHiloUI(Sub()
                     ' The culture is set on the UI thread where the pass runs.
                     Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     Call New NEGPrilaLin.PedidoVentaCompra("PedVenta", "PedVentaLinea", "PedVentaAnexo", "PedCompra", "PedCompraLinea", "PedCompraAnexo", "TipAgruparPedPro", filas, 4010, 2, "Ferreteria Sur", "Ferreteria Sur S.A.", 4000, Today, "", "", Today).EjecutarProceso()
                 End Sub)
        Dim pedido As DataRow = mBD.Consultar("SELECT PedCompra.FechaPedido, PedCompra.SuFechaPedido FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra WHERE PedCompraLinea.idPedVentaLinea = 4193").Rows(0)
        ' Both order dates read back as today.
        Assert.Equal({Today, Today}, {CDate(pedido(0)), CDate(pedido(1))})
    End Sub

    <Fact>
    Public Sub TrazabilidadDeUnPedidoLlegaAlAlbaranYLaFactura()
        Using avisos As New Mensajes
            ' Opens the traceability of order 2 through its lines.
            Using f As New PREFormFichaFinanciero.frmTrazabilidadCompra("PedCompra", 2, "pedcompralinea")
                f.Show()
                Application.DoEvents()
                ' Reads the grid's DataSource as a DataTable. It has one row, whose receipt and
                ' invoice columns name AC00001 and FC00001.
                Dim filas As DataTable = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                Assert.Equal(1, filas.Rows.Count)
                Assert.Contains("AC00001", filas.Rows(0)("Albarán C.").ToString)
                Assert.Contains("FC00001", filas.Rows(0)("Factura C.").ToString)
                Assert.Equal(1, Vista(f).RowCount)
                ' The sixth column is shown and the Trazaview control is hidden.
                Assert.True(Vista(f).Columns(5).Visible)
                Assert.False(Caja(f, "Trazaview").Visible)
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub LineaDelPedidoAbreSusProyectosConSuCantidad()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.PedCompra_F_General)(3)
                     ' Puts the order's relation in edit mode so the projects button acts on its
                     ' line.
                     f.editarRelacion()
                     Dim cantidad As String = Nothing
                     ' The timer ticks while the projects dialog is open. It copies the quantity
                     ' the dialog shows into cantidad through the closure, then closes the dialog.
                     Dim reloj As New Timer With {.Interval = 100}
                     AddHandler reloj.Tick, Sub()
                                                For Each d In Application.OpenForms.OfType(Of EvdeLia.PREAsignacionProyectos)().ToList()
                                                    cantidad = Caja(d, "Txt_Cant").Text
                                                    d.Close()
                                                Next
                                            End Sub
                     reloj.Start()
                     CType(Caja(f, "Btn_Pry"), Button).PerformClick()
                     ' The timer is stopped once the click returns, so it does not tick during the
                     ' rest of the test.
                     reloj.Stop()
                     f.Close()
                     ' The dialog opened with the line's quantity of 3.
                     Assert.Equal("3", cantidad)
                 End Sub)
    End Sub

    <Fact>
    Public Sub FacturaDeCompraMuestraSuAnexoYGrabaOtroTransporte()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREFaCompra.FaCompra_F_General)(1)
                     ' Row 2 of the left list opens the annex and row 1 opens the transport.
                     Pestana(f, 2)
                     Assert.Equal("Entregado en el almacen central", Caja(f, "txtfacompraanexo_5").Text)
                     Pestana(f, 1)
                     Assert.Equal("Transportes Rapidos", Caja(f, "txtfacompratransporte_4").Text)
                     NuevaFila(f, "txtfacompratransporte_4", "Portes Norte")
                 End Sub)
        ' The existing transport row plus the new one makes 2.
        Assert.Equal(2, mBD.Consultar("SELECT Nombre FROM FaCompraTransporte WHERE idFaCompra = 1").Rows.Count)
    End Sub

    ' The receipt's Transporte and Anexo pages are offered in its relation list: a row on each, shown again on reopening.
    <Fact>
    Public Sub AlbaranDeCompraGrabaSuTransporteYSuAnexo()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.AlCompraCab_F_General)(3)
                     ' NuevaFila closes the form, so the receipt is reopened before each tab is
                     ' used.
                     Pestana(f, 1)
                     Assert.Equal("alcompratransporte", f.tablaRel)
                     NuevaFila(f, "txtalcompratransporte_4", "Portes Sur", "txtalcompratransporte_6", "12,5")
                     f = Ficha(Of EvdeLia.AlCompraCab_F_General)(3)
                     Pestana(f, 2)
                     NuevaFila(f, "cmbalcompraanexo_2", "Firmado", "cmbalcompraanexo_3", "Revisado")
                     f = Ficha(Of EvdeLia.AlCompraCab_F_General)(3)
                     Pestana(f, 1)
                     Assert.Equal("Portes Sur", Caja(f, "txtalcompratransporte_4").Text)
                     Pestana(f, 2)
                     Assert.Equal({"Firmado", "Revisado"}, {Caja(f, "cmbalcompraanexo_2").Text, Caja(f, "cmbalcompraanexo_3").Text})
                     f.Close()
                 End Sub)
        ' The weight typed as 12,5 is stored in PesoBruto.
        Assert.Equal(12.5, CDbl(mBD.Consultar("SELECT PesoBruto FROM AlCompraTransporte WHERE idAlCompraCab = 3").Rows(0)(0)))
    End Sub

    ' The order's Transporte and Anexo pages likewise; the annex keeps the Observaciones the orders from sales write.
    <Fact>
    Public Sub PedidoDeCompraGrabaSuTransporteYSuAnexo()
        EnHiloUI(Sub()
                     Dim f = Ficha(Of EvdeLia.PedCompra_F_General)(1)
                     Pestana(f, 1)
                     Assert.Equal("pedcompratransporte", f.tablaRel)
                     NuevaFila(f, "txtpedcompratransporte_4", "Portes Norte", "txtpedcompratransporte_8", "3")
                     f = Ficha(Of EvdeLia.PedCompra_F_General)(1)
                     Pestana(f, 2)
                     ' The four annex boxes are filled. The value in box 6 goes to
                     ' PersonalAtendio, which is checked in the database at the end.
                     NuevaFila(f, "cmbpedcompraanexo_2", "Firmado", "cmbpedcompraanexo_4", "Gerencia", "txtpedcompraanexo_5", "Urgente", "txtpedcompraanexo_6", "Ana")
                     f = Ficha(Of EvdeLia.PedCompra_F_General)(1)
                     Pestana(f, 1)
                     Assert.Equal("Portes Norte", Caja(f, "txtpedcompratransporte_4").Text)
                     Pestana(f, 2)
                     Assert.Equal({"Firmado", "Gerencia", "Urgente"}, {Caja(f, "cmbpedcompraanexo_2").Text, Caja(f, "cmbpedcompraanexo_4").Text, Caja(f, "txtpedcompraanexo_5").Text})
                     f.Close()
                 End Sub)
        Assert.Equal("Ana", mBD.Consultar("SELECT PersonalAtendio FROM PedCompraAnexo WHERE idPedCompra = 1").Rows(0)(0))
    End Sub

    ' A line's Desc. € is worked out (on a key-up in the line's boxes) the Spanish way, "1.250,00", and saved as that amount.
    <Fact>
    Public Sub LineaDeFacturaDeCompraGrabaSuDescuentoEnEuros()
        ' Invoice 5203 for supplier 2 starts with no lines.
        mBD.Ejecutar("INSERT INTO FaCompra (idFaCompra, NumOficial, idProveedor) VALUES (5203, 'FC05203', 2)")
        EnHiloUI(Sub()
                     Dim f = Ficha(Of PREFaCompra.FaCompra_F_General)(5203)
                     ' Row 0 of the left list opens the invoice lines.
                     Pestana(f, 0)
                     f.NuevaRelacion()
                     ' The line gets a description, quantity 1, price 5000 and a 25 % discount.
                     For Each c In {({"txtfacompralin_5", "Tornillo M8"}), ({"txtfacompralin_6", "1"}), ({"txtfacompralin_7", "5000"}), ({"txtfacompralin_9", "25"})}
                         Caja(f, c(0)).Text = c(1)
                     Next
                     ' Raises KeyUp on the discount box through the protected OnKeyUp, as pressing
                     ' 5 would. That key-up works out the line's figures before saving.
                     GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Caja(f, "txtfacompralin_9"), {New KeyEventArgs(Keys.D5)})
                     f.GrabarRelacion()
                     f.Close()
                 End Sub)
        Dim linea As DataRow = mBD.Consultar("SELECT SubTotal, DescEur FROM FaCompraLin WHERE idFaCompra = 5203").Rows(0)
        ' 1 × 5000 gives a SubTotal of 5000. 25 % of that is 1250, shown on screen as "1.250,00".
        Assert.Equal({5000.0, 1250.0}, {CDbl(linea("SubTotal")), CDbl(linea("DescEur"))})
    End Sub

    <Fact>
    Public Sub FacturaDeCompraSeEnviaAlEmailDelProveedorConSuPdf()
        ' The Outbox folder next to the test binaries. Its files are counted before the mail is
        ' sent.
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Outbox")
        Dim antes As Integer = If(Directory.Exists(carpeta), Directory.GetFiles(carpeta).Length, 0)
        ' A contact of type 3 for supplier 2 holds the mail address.
        mBD.Ejecutar("INSERT INTO ProContacto (idProContacto, idProveedor, idTipContacto, Opcion) VALUES (4090, 2, 3, 'compras@ferreteriasur.example')")
        EnHiloUI(Sub()
                     ' The address form (frmEmail) opens when the supplier has no e-mail contact: any window left open fails.
                     Using New SinMensajes
                         ' Constructing the object sends invoice 1's mail; no method is called
                         ' afterwards.
                         Dim email As New PREEnviarEmail.PREEnviarEmail(1, "FaCompra", 2)
                     End Using
                 End Sub)
        ' The contact is removed before the checks.
        mBD.Ejecutar("DELETE FROM ProContacto WHERE idProContacto = 4090")
        ' The newest file in Outbox, by last write time, is taken as this mail.
        Dim correo As String = File.ReadAllText(Directory.GetFiles(carpeta).OrderBy(Function(c) File.GetLastWriteTime(c)).Last())
        ' Exactly one file was added.
        Assert.Equal(antes + 1, Directory.GetFiles(carpeta).Length)
        Assert.Contains("To: compras@ferreteriasur.example", correo)
        ' The attachment's name joins the invoice number and the supplier's company name.
        Assert.Contains("FC00001-Ferreteria Sur S.A..pdf", correo)
    End Sub

    ''' <summary>
    ''' The serial dialog on a receipt line of two drills (material 4000 from order line 4000, MatAlmacen 4001): Guardar with a
    ''' serial missing is refused and writes nothing; with both it stores them, available, against the line and closes.
    ''' </summary>
    Private Sub SeriesSeGuardanCuandoEstanTodas(ByVal f As Form, ByVal columna As String, ByVal idAlCompraLin As Integer)
        mBD.Ejecutar("INSERT INTO AlCompraLin (idAlCompraLin, idAlCompraCab, idMaterial, DesLinea, Cantidad, idAlmacen, idPedCompraLinea) VALUES (" & idAlCompraLin & ", 3, 4000, 'Taladro', 2, 1, 4000)")
        ' Each serial starts with the line id, so the two callers write different serials.
        Dim serie As String = "TA-" & idAlCompraLin & "-"
        Using avisos As New Mensajes
            ' Using f disposes the dialog passed in by the caller.
            Using f
                f.Show()
                Assert.Equal(2, Vista(f).RowCount)
                ' With only one serial, the dialog refuses to save and stays open.
                GuardarSeries(f, columna, serie & "1")
                Assert.True(f.Visible)
                ' With both serials, the dialog saves them and closes.
                GuardarSeries(f, columna, serie & "1", serie & "2")
                Assert.False(f.Visible)
            End Using
            ' The only message comes from the refused attempt.
            Assert.Contains("Es obligatoria la asignación", Assert.Single(avisos.Textos))
        End Using
        Dim series As DataTable = mBD.Consultar("SELECT NSerie, idMatAlmacen, idTipEstadoNSerie FROM MatNSerie WHERE idAlCompraLin = " & idAlCompraLin & " ORDER BY NSerie")
        ' The line is deleted before the checks, so it is gone even when they fail.
        mBD.Ejecutar("DELETE FROM AlCompraLin WHERE idAlCompraLin = " & idAlCompraLin)
        Assert.Equal({serie & "1", serie & "2"}, series.Rows.Cast(Of DataRow).Select(Function(r) r("NSerie").ToString))
        ' Each serial is stored against MatAlmacen 4001 in state 0.
        Assert.All(series.Rows.Cast(Of DataRow), Sub(r) Assert.Equal({4001, 0}, {CInt(r("idMatAlmacen")), CInt(r("idTipEstadoNSerie"))}))
    End Sub

    <Fact>
    Public Sub SeriesDeLaLineaDelAlbaranSeGuardanCuandoEstanTodas()
        ' The receipt line's dialog binds the serials to the column "Número de Serie", and its
        ' line is 4091.
        SeriesSeGuardanCuandoEstanTodas(New PREAlCompraCab.FrmNSeries(4000, 1, 2, 4091, "Taladro", "Central"), "Número de Serie", 4091)
    End Sub

    <Fact>
    Public Sub SeriesDelPedidoPasadoAAlbaranSeGuardanCuandoEstanTodas()
        Dim filas As New DataTable
        ' The columns are added without a type, so they are String columns.
        For Each c As String In {"idPedCompraLinea", "idMaterial", "idAlmacen", "CantidadValida", "desLinea", "NomAlmacen"}
            filas.Columns.Add(c)
        Next
        filas.Rows.Add(4000, 4000, 1, 2, "Taladro", "Central")
        ' A second order line of another material, besides the drills' line that the helper's
        ' receipt line points at.
        filas.Rows.Add(4, 3, 2, 3, "Llave inglesa", "Taller")
        ' This dialog binds the serials to NSerie, and its line is 4092.
        SeriesSeGuardanCuandoEstanTodas(New PREEAPedCompra.FrmNSeries(filas), "NSerie", 4092)
    End Sub

End Class
