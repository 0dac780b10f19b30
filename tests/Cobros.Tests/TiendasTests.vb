''' <summary>
''' The shops' sales: yesterday's per shop (PREVentasAyer's VentasAyer), all shops between dates (PREVentasEntreTiendas, each
''' CfgEmpSede's database) and the older per-warehouse screen (EvdeLia's EA_VentasTiendas_T_General).
''' </summary>
<Collection("BaseDatosCobros")>
Public Class TiendasTests

    ''' <summary>
    ''' Finds the control by name anywhere in the form's tree, since Find with True also searches
    ''' nested containers, and casts it to T. Single throws when the name matches no control or more
    ''' than one, so a renamed or repeated box stops the test at once.
    ''' </summary>
    Private Shared Function Caja(Of T As Control)(ByVal f As Form, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True).Single(), T)
    End Function

    <Fact>
    Public Sub VentasAyerDeOtraTiendaSaleDeSuTablaTPV()
        Using avisos As New Mensajes
            Using f As New PREVentasAyer.VentasAyer
                f.Show()
                ' Picks the shop whose value is 2, so the lines must come from that shop's own
                ' table and not from the default one.
                Caja(Of ComboBox)(f, "cmbDestinos").SelectedValue = 2
                Caja(Of DateTimePicker)(f, "Txt_Fecha_Venta").Value = New Date(2026, 12, 14)
                Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnCargarDatos").PerformClick()
                ' Two rows for that shop and day. The first line's description shows the rows were
                ' read from the chosen shop.
                Assert.Equal(2, CobrosTests.Vista(f).RowCount)
                Assert.Equal("Tornillo M8", CobrosTests.Vista(f).GetRowCellValue(0, "Descripción Linea").ToString)
            End Using
            ' Checked after the form has been disposed, so a message raised while it closes also
            ' counts.
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub VentasEntreTiendasJuntaLasVentasDeCadaSede()
        Using avisos As New Mensajes
            Using f As New PREVentasEntreTiendas.PREVentasEntreTiendas
                f.Show()
                Caja(Of DateTimePicker)(f, "FechaIni").Value = New Date(2026, 12, 14)
                Caja(Of DateTimePicker)(f, "FechaFin").Value = New Date(2026, 12, 15)
                Caja(Of ComponentFactory.Krypton.Toolkit.KryptonButton)(f, "BtnCargarDatos").PerformClick()
                ' Reads the TIENDA cell of each row in grid order, from handle 0 to RowCount - 1.
                Dim tiendas = Enumerable.Range(0, CobrosTests.Vista(f).RowCount).Select(Function(h) CobrosTests.Vista(f).GetRowCellValue(h, "TIENDA").ToString)
                ' Each shop gives two rows and they come grouped by shop, the first shop's rows
                ' before the second's.
                Assert.Equal("CENTRAL CENTRAL TIENDA2 TIENDA2", String.Join(" ", tiendas))
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    ''' <summary>With no shop configured (CfgEmpSede empty) the screen opens on an empty grid.</summary>
    <Fact>
    Public Sub VentasEntreTiendasSinTiendasMuestraLaRejillaVacia()
        ' Copies the shop table aside into CfgEmpSedeGuardada and then empties it. SELECT INTO
        ' creates that table, so it must not exist yet.
        BaseDatosPruebas.Ejecutar(BaseDatosCobros.BaseDatos, "SELECT * INTO CfgEmpSedeGuardada FROM CfgEmpSede; DELETE FROM CfgEmpSede")
        Try
            Using avisos As New Mensajes
                Using f As New PREVentasEntreTiendas.PREVentasEntreTiendas
                    f.Show()
                    Assert.Equal(0, CobrosTests.Vista(f).RowCount)
                End Using
                Assert.Empty(avisos.Textos)
            End Using
        Finally
            ' Runs even when an assertion fails. It puts the shops back and drops the copy, so
            ' later tests of the collection still see both shops.
            BaseDatosPruebas.Ejecutar(BaseDatosCobros.BaseDatos, "INSERT INTO CfgEmpSede SELECT * FROM CfgEmpSedeGuardada; DROP TABLE CfgEmpSedeGuardada")
        End Try
    End Sub

    <Fact>
    Public Sub VentasTiendasAgrupaPorAlmacenYDia()
        Using avisos As New Mensajes
            Using f As New EvdeLia.EA_VentasTiendas_T_General
                f.Show()
                ' The dates are taken when the first box is left (its LostFocus reloads the grid).
                Dim desde = Caja(Of DateTimePicker)(f, "txt_EA_VentasTiendas_0")
                desde.Value = New Date(2026, 12, 1)
                Caja(Of DateTimePicker)(f, "txt_EA_VentasTiendas_1").Value = New Date(2026, 12, 1)
                ' Focusing the first date box and then moving to the next control makes it lose
                ' focus, which reloads the grid. DoEvents lets the queued focus messages run
                ' before the checks read the grid.
                desde.Focus()
                f.SelectNextControl(desde, True, True, True, True)
                Application.DoEvents()
                Assert.Equal(1, CobrosTests.Vista(f).RowCount)
                Assert.Equal("Central", CobrosTests.Vista(f).GetRowCellValue(0, "Tienda").ToString)
                ' Its columns once each, the total of 10 + 10 + 14,52 as it reads.
                Dim rejilla As DataGridView = CobrosTests.Vista(f).GridControl.Controls.OfType(Of DataGridView)().First()
                Assert.Equal(6, rejilla.Columns.Count)
                ' FormattedValue is the text the cell shows, with a comma as the decimal
                ' separator.
                Assert.Equal("34,52", rejilla.Rows(0).Cells("colTotal").FormattedValue.ToString)
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub
End Class
