' The dialogs of the articles list's tools menu and the serials' dialog: batches (PREGenerarPartida's frmGenerarPartida: the next
' batch number, an article added to the batch being made, the batch generated with the dialog's date, quantity,
' supplier and type); sales kits (PREGenerarKitVenta's frmGenerarKitVenta: a component added to the kit's structure, the kit refused
' while its data is missing, then created as an article with its annex and warehouse; a kit built from its
' component's stock taken in FrmSeleccionarStock, and a cancelled build putting back what it took); serial
' numbers (PRENSerie's FrmNSerie as the stock regularisation opens it: a new serial assigned, one the article already has
' refused; FrmNSerieTrazabilidad as the sales order's line opens it); article variants (PREGenerarMaterial's frmGenerarMaterial: one
' article per ticked size and colour, with its size and colour row); the mass delete's review (PREEliminacionMaterial's
' FrmEliminarMaterial: a ticked line deleted, the rest shown again).
Imports System.Reflection

Public Class HerramientasTests
    Implements IClassFixture(Of BaseDatosArticulos)

    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Invokes a non-public instance method by name on the form's runtime type, passing args
    ''' positionally. A wrong name leaves GetMethod returning Nothing and fails on Invoke. An
    ''' exception thrown inside the method arrives wrapped in a TargetInvocationException.
    ''' </summary>
    Private Shared Sub Llamar(ByVal f As Form, ByVal metodo As String, ParamArray ByVal args() As Object)
        f.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    <Fact>
    Public Sub UnArticuloAnadidoRecibeLaPartidaSiguiente()
        EnHiloUI(Sub()
                     Using f As New PREGenerarPartida.frmGenerarPartida
                         f.Show()
                         ' DoEvents runs the window messages still queued after Show before the
                         ' batch number is read.
                         Application.DoEvents()
                         ' The dialog is expected to propose 102 as the next batch number.
                         Assert.Equal("102", f.Controls.Find("TxTnumpartida", True).Single().Text)

                         ' Material 3 is added to the batch being made.
                         Llamar(f, "AñadirMaterialAdvancedGrid", 3)
                         ' The date is typed as text, day first.
                         f.Controls.Find("TxTfecha", True).Single().Text = "14/12/2026"
                         f.Controls.Find("TxTcantidad", True).Single().Text = "40"
                         f.Controls.Find("proveedortaller_0", True).Single().Text = "2"
                         f.Controls.Find("mtrtipo_1", True).Single().Text = "2"
                         ' The generated batch is expected to carry the dialog's number 102,
                         ' quantity 40 and supplier 2. Type 2 is set but not checked.
                         Llamar(f, "GenerarPartidas")
                     End Using
                     ' Rows(0) throws if no batch row was written for material 3, so a missing
                     ' batch fails here.
                     Dim fila As DataRow = mBD.Consultar("SELECT NumPartida, Cantidad, idProveedor, idMtrTipo FROM MatPartida WHERE idMaterial = 3").Rows(0)
                     Assert.Equal("102", fila("NumPartida").ToString)
                     Assert.Equal(40.0, CDbl(fila("Cantidad")))
                     Assert.Equal(2, CInt(fila("idProveedor")))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ElKitSeCreaConSuComponente()
        Using avisos As New Mensajes
            Using f As New PREGenerarKitVenta.frmGenerarKitVenta
                f.Show()
                ' Single throws if no control, or more than one control, has the name, so every
                ' lookup in this test points to exactly one control.
                Dim caja = Function(nombre As String) f.Controls.Find(nombre, True).Single()
                caja("TxTmaterialid_C").Text = "2"
                caja("TxTmaterialnom_C").Text = "Tornillo M8"
                caja("TxTCantidad_C").Text = "4"
                CType(caja("BtnAñadir"), Button).PerformClick()
                ' The first Crear happens before the kit has a name. It is expected to be refused
                ' with a "Crear Kit Venta" warning that mentions the kit's name.
                CType(caja("TBtnCrear"), Button).PerformClick()
                Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Crear Kit Venta") AndAlso t.Contains("nombre del kit"))

                caja("NombreKitVenta").Text = "Kit tornilleria"
                caja("txtidtipo").Text = "1"
                caja("txtidfam").Text = "1"
                caja("TxTidalmacen").Text = "1"
                ' A VAT rate is chosen by list position, index 1.
                CType(caja("cmbiva"), ComboBox).SelectedIndex = 1
                CType(caja("TBtnCrear"), Button).PerformClick()
            End Using
        End Using
        Dim kit As Integer = CInt(mBD.Valor("SELECT idMaterial FROM Material WHERE Descripcion = 'Kit tornilleria'"))
        Assert.True(CBool(mBD.Valor("SELECT KitVenta FROM Material WHERE idMaterial = " & kit)))
        ' The kit's structure row is expected to hold component 2 with quantity 4, as added
        ' through BtnAñadir.
        Assert.Equal(4.0, CDbl(mBD.Valor("SELECT Cantidad FROM MatEstructura WHERE idMaterial = " & kit & " AND idKitVenta = 2")))
        ' Creating the kit gives it exactly one MatAlmacen row.
        Assert.Equal(1, CInt(mBD.Valor("SELECT COUNT(*) FROM MatAlmacen WHERE idMaterial = " & kit)))
    End Sub

    <Fact>
    Public Sub ElNumeroDeSerieSeAsignaUnaVez()
        Using avisos As New Mensajes
            ' The serials dialog is opened for Llave inglesa in the Central warehouse.
            Using f As New PRENSerie.FrmNSerie(3, "Llave inglesa", 1, "Central", 3)
                f.Show()
                Dim caja = CType(f.Controls.Find("TxtNSerieAdd", True).Single(), TextBox)
                ' The private KeyDown handler is called directly with Enter, which adds the serial
                ' in the text box.
                Dim alta = f.GetType.GetMethod("TxtNSerieAdd_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                caja.Text = "LL-0003"
                alta.Invoke(f, {caja, New KeyEventArgs(Keys.Enter)})
                caja.Text = "LL-0001"
                ' LL-0001 is one the article already has. It is expected to give the only message,
                ' "Asignación NSerie Cancelada", while LL-0003 goes in without a message.
                alta.Invoke(f, {caja, New KeyEventArgs(Keys.Enter)})
            End Using
            Assert.Equal(1, avisos.Textos.Count)
            Assert.StartsWith("Asignación NSerie Cancelada", avisos.Textos(0))
        End Using
        ' Three free serials of material 3 in warehouse 1 are expected, the newly added one among
        ' them.
        Assert.Equal(3, CInt(mBD.Valor("SELECT COUNT(*) FROM MatNSerie WHERE idMaterial = 3 AND idAlmacen = 1 AND idTipEstadoNSerie = 0")))
    End Sub

    <Fact>
    Public Sub LaLineaDelPedidoMuestraSusNumerosDeSerie()
        Using avisos As New Mensajes
            Using f As New PRENSerie.FrmNSerieTrazabilidad("PedVentaLinea", 3, "Llave inglesa")
                f.Show()
                Dim dt = CType(CType(f.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                ' The grid's table is expected to list the order line's serials in this order.
                Assert.Equal({"LL-0010", "LL-0011"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("NSerie").ToString))
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub LasVariantesSeCreanPorTallaYColor()
        Using f As New PREGenerarMaterial.frmGenerarMaterial
            ' The Mensajes capture covers only Show and DoEvents, checking that loading the form
            ' raises no message.
            Using avisos As New Mensajes
                f.Show()
                Application.DoEvents()
                Assert.Empty(avisos.Textos)
            End Using
            Dim caja = Function(nombre As String) f.Controls.Find(nombre, True).Single()
            Dim tabla = Function(nombre As String) CType(CType(caja(nombre), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
            ' Select(...)(0) throws if shop 1 has no row for warehouse 1.
            tabla("GCSedes").Select("idSede = 1 AND idAlmacen = 1")(0)("Seleccion") = True
            ' Two sizes by two colours (1 and 2) gives 2 x 2 = 4 articles, the count every check
            ' below expects.
            For Each fila As DataRow In tabla("GCTalla").Rows.Cast(Of DataRow).Take(2)
                fila("Seleccion") = True
            Next
            For Each fila As DataRow In tabla("GCColor").Select("idTipColor IN (1, 2)")
                fila("Seleccion") = True
            Next
            caja("text_2").Text = "Polo"
            ' Fabric 1 is picked by value, and the MatTalCol check below filters on idTipTejido =
            ' 1.
            CType(caja("cmbTejido"), ComboBox).SelectedValue = 1
            CType(caja("cmbComposicion"), ComboBox).SelectedIndex = 0
            CType(caja("cmbgrupotalla"), ComboBox).SelectedIndex = 0
            caja("TxtProveedor_0").Text = "1"
            ' Generar asks a "Crear artículos" question, answered Yes through Responder.
            Assert.Contains("Crear artículos", EtiquetasTests.Responder(DialogResult.Yes, Sub() CType(caja("TBtnGenerar"), Button).PerformClick()))
        End Using
        Assert.Equal(4, CInt(mBD.Valor("SELECT COUNT(*) FROM Material WHERE Descripcion LIKE 'Polo%' AND CodigoBarra IS NOT NULL")))
        Assert.Equal(4, CInt(mBD.Valor("SELECT COUNT(*) FROM MatTalCol INNER JOIN Material ON MatTalCol.idMaterial = Material.idMaterial WHERE Descripcion LIKE 'Polo%' AND idTipTejido = 1")))
        ' Each of the four articles is expected to be linked to supplier 1, the one typed in
        ' TxtProveedor_0.
        Assert.Equal(4, CInt(mBD.Valor("SELECT COUNT(*) FROM RlMatPro INNER JOIN Material ON RlMatPro.idMaterial = Material.idMaterial WHERE Descripcion LIKE 'Polo%' AND idProveedor = 1")))
    End Sub

    ' Two sizes generated for the second shop alone: each article there gets its own bar code.
    <Fact>
    Public Sub LasVariantesDeOtraTiendaLlevanCadaUnaSuCodigoDeBarras()
        Using f As New PREGenerarMaterial.frmGenerarMaterial
            f.Show()
            Application.DoEvents()
            Dim tabla = Function(nombre As String) CType(CType(f.Controls.Find(nombre, True).Single(), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
            ' Only the second shop is ticked and no colour is, so the two sizes give two articles,
            ' written in ARTICULOSTEST2_CD.
            tabla("GCSedes").Select("idSede = 2")(0)("Seleccion") = True
            For Each fila As DataRow In tabla("GCTalla").Rows.Cast(Of DataRow).Take(2)
                fila("Seleccion") = True
            Next
            f.Controls.Find("text_2", True).Single().Text = "Sudadera"
            Assert.Contains("Crear artículos", EtiquetasTests.Responder(DialogResult.Yes, Sub() CType(f.Controls.Find("TBtnGenerar", True).Single(), Button).PerformClick()))
        End Using
        ' That database is queried directly, and DISTINCT counts 2 only if the two articles carry
        ' different bar codes.
        Assert.Equal(2, CInt(BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT COUNT(DISTINCT CodigoBarra) FROM Material WHERE Descripcion LIKE 'Sudadera%'")))
    End Sub

    <Fact>
    Public Sub LaLineaMarcadaSeBorraYLaRevisionSigue()
        mBD.Ejecutar("INSERT INTO PreLinea (idPreLinea, idMaterial, DesLinea) VALUES (5090, 2, 'Tornillo M8')")
        mBD.Ejecutar("INSERT INTO PreLinea (idPreLinea, idMaterial, DesLinea) VALUES (5091, 2, 'Tornillo M8')")
        ' The review table has the shape FrmEliminarMaterial reads: SELECCION false, the line id
        ' as IDLINEA and the table name as TABLALINEA. The ORDER BY puts 5090 first.
        Dim lineas As DataTable = mBD.Consultar("SELECT CAST(0 AS BIT) AS SELECCION, IDMATERIAL, DESLINEA, IDPRELINEA AS IDLINEA, 'PRELINEA' AS TABLALINEA FROM PRELINEA WHERE IDMATERIAL = 2 ORDER BY IDPRELINEA")
        Dim avisos As New List(Of String)
        Using f As New PREEliminacionMaterial.FrmEliminarMaterial(lineas), reloj As New Timer With {.Interval = 100}
            ' The message that the article still has lines opens while the review's table has no columns: the grid
            ' behind it is painted then.
            AddHandler reloj.Tick, Sub()
                                       For Each caja As Form In Application.OpenForms.Cast(Of Form).Where(Function(c) c.GetType.Name.Contains("MessageBox")).ToList()
                                           Try
                                               ' The form is repainted while the box is open. If
                                               ' painting throws, the exception's type name is
                                               ' stored in place of the title, so the failure shows
                                               ' up in the avisos check instead of escaping the
                                               ' timer.
                                               f.Refresh()
                                               avisos.Add(caja.Text)
                                           Catch ex As Exception
                                               avisos.Add(ex.GetType.Name)
                                           End Try
                                           caja.Close()
                                       Next
                                   End Sub
            ' The timer starts before Show, so boxes raised while the form loads are also caught
            ' and closed.
            reloj.Start()
            f.Show()
            Dim vista = CType(CType(f.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            vista.SetRowCellValue(0, "SELECCION", True)
            CType(f.Controls.Find("TBtnEliminar", True).Single(), Button).PerformClick()
            ' Exactly one box, "Comprobar Material", is expected, with no exception name recorded.
            Assert.Equal({"Comprobar Material"}, avisos)
            Assert.Equal(1, vista.RowCount)
            Assert.Equal(5091, CInt(vista.GetRowCellValue(0, "IDLINEA")))
        End Using
        Assert.Equal(0, CInt(mBD.Valor("SELECT COUNT(*) FROM PreLinea WHERE idPreLinea = 5090")))
    End Sub

    ''' <summary>
    ''' Builds the given number of kits of idKit into the Central warehouse, each component's FrmSeleccionarStock answered
    ''' by responder. Returns the messages shown.
    ''' </summary>
    Private Shared Function FabricarKits(ByVal idKit As Integer, ByVal kits As String, ByVal responder As Action(Of PREGenerarKitVenta.FrmSeleccionarStock)) As List(Of String)
        ' While the build runs, the timer hands each FrmSeleccionarStock that is still visible to
        ' responder. The Visible filter keeps a dialog already answered from being answered again.
        ' Other message boxes are collected by Mensajes.
        Using avisos As New Mensajes, reloj As New Timer With {.Interval = 100}
            AddHandler reloj.Tick, Sub()
                                       For Each d As PREGenerarKitVenta.FrmSeleccionarStock In Application.OpenForms.OfType(Of PREGenerarKitVenta.FrmSeleccionarStock)().Where(Function(x) x.Visible).ToList()
                                           responder(d)
                                       Next
                                   End Sub
            reloj.Start()
            Using f As New PREGenerarKitVenta.frmGenerarKitVenta(idKit)
                f.Show()
                ' The number of kits is typed as text with a decimal comma, for example "1,5".
                f.Controls.Find("TxTCantidad_K", True).Single().Text = kits
                f.Controls.Find("TxTidalmacen", True).Single().Text = "1"
                CType(f.Controls.Find("TBtnFabricar", True).Single(), Button).PerformClick()
            End Using
            Return avisos.Textos
        End Using
    End Function

    ''' <summary>Each component's dialog takes 6 from MatAlmacen 1 (Tuerca M8, Central), but the one of the component named cerrar, which is closed.</summary>
    Private Shared Function TomarSeisDeCentral(Optional ByVal cerrar As String = "") As Action(Of PREGenerarKitVenta.FrmSeleccionarStock)
        Return Sub(d)
                   ' The dialog whose component name equals cerrar is closed without taking
                   ' anything.
                   If d.Controls.Find("TxtNomMatC", True).Single().Text = cerrar Then
                       d.Close()
                       Return
                   End If
                   Dim fila As DataRow = CType(CType(d.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Select("idMatAlmacen = 1")(0)
                   fila("Seleccion") = True
                   ' The values are written straight into the DataTable, not through the grid's
                   ' editor.
                   fila("Stock_a_Asignar") = "6"
                   ' GV_ValidateRow is therefore called by hand with Nothing for both arguments,
                   ' so the assignment of 6 is validated before Continuar.
                   Llamar(d, "GV_ValidateRow", Nothing, Nothing)
                   CType(d.Controls.Find("TBtnContinuar", True).Single(), Button).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ElKitSeFabricaConElStockDeSuComponente()
        mBD.Ejecutar("INSERT INTO Material (idMaterial, Descripcion, idTipEstadoMaterial, KitVenta) VALUES (5095, 'Kit tuercas', 1, 1)")
        mBD.Ejecutar("INSERT INTO MatEstructura (idMatEstructura, idMaterial, idKitVenta, NombreKitVenta, Cantidad) VALUES (5095, 5095, 1, 'Tuerca M8', 4)")
        Dim stockTuercas As Double = CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 1"))
        ' Kit 5095 needs 4 Tuerca M8 per kit, so 1,5 kits need 4 x 1,5 = 6, exactly what the
        ' dialog takes from MatAlmacen 1.
        Assert.Contains(FabricarKits(5095, "1,5", TomarSeisDeCentral()), Function(t) t.StartsWith("Fabricar Kits") AndAlso t.Contains("Se han fabricado 1,5"))
        Assert.Equal(stockTuercas - 6, CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 1")))
        ' The 1.5 kits built are expected as stock in warehouse 1.
        Assert.Equal(1.5, CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMaterial = 5095 AND idAlmacen = 1")))
    End Sub

    ''' <summary>The last component's dialog closed: the stock already taken for Tuerca M8, on two lines, is put back whole.</summary>
    <Fact>
    Public Sub UnKitCanceladoDevuelveElStockTomado()
        mBD.Ejecutar("INSERT INTO Material (idMaterial, Descripcion, idTipEstadoMaterial, KitVenta) VALUES (5096, 'Kit tuercas y tornillos', 1, 1)")
        ' The kit has two Tuerca M8 lines of 2 each, then Tornillo M8 of 1.
        For Each linea As String In {"5096, 5096, 1, 'Tuerca M8', 2", "5097, 5096, 1, 'Tuerca M8', 2", "5099, 5096, 2, 'Tornillo M8', 1"}
            mBD.Ejecutar("INSERT INTO MatEstructura (idMatEstructura, idMaterial, idKitVenta, NombreKitVenta, Cantidad) VALUES (" & linea & ")")
        Next
        Dim stockTuercas As Double = CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 1"))
        ' For 3 kits each Tuerca line takes 6 from MatAlmacen 1, 12 in all. Closing the Tornillo
        ' M8 dialog is expected to cancel the build with a message naming it.
        Assert.Contains(FabricarKits(5096, "3", TomarSeisDeCentral("Tornillo M8")), Function(t) t.StartsWith("Fabricar Kits") AndAlso t.Contains("Tornillo M8") AndAlso t.Contains("cancelada"))
        ' The 12 taken are put back, so MatAlmacen 1 ends where it started.
        Assert.Equal(stockTuercas, CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 1")))
        Assert.Equal(0, CInt(mBD.Valor("SELECT COUNT(*) FROM MatAlmacen WHERE idMaterial = 5096 AND Stock > 0")))
    End Sub

    ''' <summary>
    ''' Tuerca M8's Taller row has no stock figure: taking 6 from the Central fails before its movement is written, so the dialog
    ''' does not end as done and the build is cancelled with the stock put back.
    ''' </summary>
    <Fact>
    Public Sub UnaAsignacionFallidaCancelaElKit()
        mBD.Ejecutar("INSERT INTO Material (idMaterial, Descripcion, idTipEstadoMaterial, KitVenta) VALUES (5100, 'Kit tuercas', 1, 1)")
        mBD.Ejecutar("INSERT INTO MatEstructura (idMatEstructura, idMaterial, idKitVenta, NombreKitVenta, Cantidad) VALUES (5100, 5100, 1, 'Tuerca M8', 6)")
        ' The extra row for material 1 in warehouse 2 has no Stock value.
        mBD.Ejecutar("INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen) VALUES (5100, 1, 2)")
        Dim stockTuercas As Double = CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 1"))
        Try
            Assert.Contains(FabricarKits(5100, "1", Sub(d)
                                                        TomarSeisDeCentral()(d)
                                                        ' If Continuar left the dialog open, it is closed
                                                        ' here so the build can go on to its cancellation.
                                                        If d.Visible Then d.Close()
                                                    End Sub), Function(t) t.StartsWith("Fabricar Kits") AndAlso t.Contains("cancelada"))
        Finally
            ' The row is removed in Finally, even when the assertion fails, because the fixture
            ' database is shared with the rest of the class.
            mBD.Ejecutar("DELETE FROM MatAlmacen WHERE idMatAlmacen = 5100")
        End Try
        Assert.Equal(stockTuercas, CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 1")))
        ' The cancelled kit is expected to have no MatAlmacen row at all.
        Assert.Equal(0, CInt(mBD.Valor("SELECT COUNT(*) FROM MatAlmacen WHERE idMaterial = 5100")))
    End Sub

    ''' <summary>
    ''' A component held in one warehouse: its only row ticked, the quantity typed in its cell and Continuar clicked,
    ''' with no other row to move to. Leaving the grid validates the row, so the quantity is assigned.
    ''' </summary>
    <Fact>
    Public Sub ElComponenteDeUnSoloAlmacenSeAsignaAlPulsarContinuar()
        mBD.Ejecutar("INSERT INTO Material (idMaterial, Descripcion, idTipEstadoMaterial, KitVenta) VALUES (5098, 'Kit tornillos', 1, 1)")
        ' Kit 5098 needs 1 Tornillo M8 per kit, so 2 kits need 2 from MatAlmacen 2.
        mBD.Ejecutar("INSERT INTO MatEstructura (idMatEstructura, idMaterial, idKitVenta, NombreKitVenta, Cantidad) VALUES (5098, 5098, 2, 'Tornillo M8', 1)")
        Dim stockTornillos As Double = CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 2"))
        Dim avisos = FabricarKits(5098, "2", Sub(d)
                                                 Dim gc = CType(d.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl)
                                                 Dim rejilla As DataGridView = gc.InnerGrid
                                                 Dim boton = CType(d.Controls.Find("TBtnContinuar", True).Single(), Button)
                                                 rejilla.Focus()
                                                 CType(gc.MainView, DevExpress.XtraGrid.Views.Grid.GridView).SetRowCellValue(0, "Seleccion", True)
                                                 rejilla.CurrentCell = rejilla.Rows(0).Cells.Cast(Of DataGridViewCell).Single(Function(c) c.OwningColumn.DataPropertyName = "Stock_a_Asignar")
                                                 rejilla.BeginEdit(True)
                                                 ' The 2 is typed into the open cell editor and is
                                                 ' not committed here.
                                                 rejilla.EditingControl.Text = "2"
                                                 ' Moving focus to the button makes the grid lose
                                                 ' focus, which is the step the test relies on to
                                                 ' validate the row and assign the 2 before the
                                                 ' click.
                                                 boton.Focus()
                                                 boton.PerformClick()
                                                 ' If the dialog is still open after Continuar, it is
                                                 ' closed here.
                                                 If d.Visible Then d.Close()
                                             End Sub)
        Assert.Contains(avisos, Function(t) t.StartsWith("Fabricar Kits") AndAlso t.Contains("Se han fabricado 2"))
        ' MatAlmacen 2 is expected to end 2 lower, the amount typed in the cell.
        Assert.Equal(stockTornillos - 2, CDbl(mBD.Valor("SELECT Stock FROM MatAlmacen WHERE idMatAlmacen = 2")))
    End Sub
End Class
