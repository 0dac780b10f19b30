' The record cycle of a normal ficha (PREFormFicha.FormFicha) through a real one, PRECnPago's condiciones de
' pago (CnPago_F_General), as the main window drives it: estadoPrincipal, idTabla, CargaFormulario(dt, user).

Public Class FichaTests
    Implements IClassFixture(Of BaseDatosFicha)

    ''' <summary>
    ''' The fixture is shared across the tests below, so each test opens its own new record rather
    ''' than relying on rows left by another.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosFicha

    Public Sub New(ByVal bd As BaseDatosFicha)
        mBD = bd
    End Sub

    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    ''' <summary>
    ''' crearPeriodos goes to Seguridad, which sets the Crear permission of the related table
    ''' cnpperiodo before the table is handed to CargaFormulario.
    ''' </summary>
    Private Function AbrirFicha(ByVal estado As PREFormFicha.FormFicha.tipestadoPrincipal, ByVal id As Integer, Optional ByVal crearPeriodos As Boolean = True) As PRECnPago.CnPago_F_General
        Dim ficha As New PRECnPago.CnPago_F_General
        ficha.estadoPrincipal = estado
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(crearPeriodos), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    <Fact>
    Public Sub FichaNuevaSeGrabaYSeVuelveALeer()
        EnHiloUI(Sub()
                     Dim nueva = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     Dim id As Integer = nueva.idTabla
                     ' The Nuevo state inserts the header row on opening, so the id exists before
                     ' Aceptar.
                     Assert.Equal(1, mBD.Consultar("SELECT idCnPago FROM CnPago WHERE idCnPago = @p0", id).Rows.Count)
                     Caja(nueva, "text_1").Text = "Treinta dias"
                     Caja(nueva, "text_2").Text = "2"
                     Caja(nueva, "text_3").Text = "3"
                     nueva.MetodoBotonAceptar()
                     nueva.Close()

                     Dim fila As DataRow = mBD.Consultar("SELECT Descripcion, DtoProntoPago, RecargoFinanciero FROM CnPago WHERE idCnPago = @p0", id).Rows(0)
                     ' The description is compared in upper case, so the test holds whether or not
                     ' the form changes its case.
                     Assert.Equal("TREINTA DIAS", fila("Descripcion").ToString.ToUpper)
                     Assert.Equal(2.0, CDbl(fila("DtoProntoPago")))
                     Assert.Equal(3.0, CDbl(fila("RecargoFinanciero")))

                     Dim otra = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.modificar, id)
                     Assert.Equal("TREINTA DIAS", Caja(otra, "text_1").Text.ToUpper)
                     Assert.Equal(id.ToString, Caja(otra, "text_0").Text)
                     otra.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub FilaRelacionadaSeCreaGrabaYBorra()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     Dim id As Integer = ficha.idTabla
                     ' The ficha picks cnpperiodo as its related table, the one the permission
                     ' table lists under the menu entry with type 4.
                     Assert.Equal("cnpperiodo", ficha.tablaRel)

                     ficha.NuevaRelacion()
                     ' NuevaRelacion already gives the new period an id and fills its foreign-key
                     ' box with the header's id.
                     Dim idPeriodo As Integer = CInt(ficha.idTablaRel)
                     Assert.Equal(id.ToString, Caja(ficha, "txtcnpperiodo_1").Text)
                     Caja(ficha, "txtcnpperiodo_2").Text = "15/01/2027"
                     Caja(ficha, "txtcnpperiodo_4").Text = "40"
                     ' GrabarRelacion writes the period. The row is then read back by that id to
                     ' check its key, date and percentage.
                     ficha.GrabarRelacion()

                     Dim fila As DataRow = mBD.Consultar("SELECT idCnPago, Fecha, Porcentaje FROM CnPPeriodo WHERE idCnPPeriodo = @p0", idPeriodo).Rows(0)
                     Assert.Equal(id, CInt(fila("idCnPago")))
                     Assert.Equal(New Date(2027, 1, 15), CDate(fila("Fecha")))
                     Assert.Equal(40.0, CDbl(fila("Porcentaje")))

                     ' idTablaRel is set again before deleting. With False, eliminarRelacion
                     ' removes only the related row; with True it removes the ficha's own record,
                     ' as EliminarLaFichaBorraSuRegistro checks.
                     ficha.idTablaRel = idPeriodo
                     ficha.eliminarRelacion(False)
                     Assert.Equal(0, mBD.Consultar("SELECT idCnPPeriodo FROM CnPPeriodo WHERE idCnPPeriodo = @p0", idPeriodo).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

    ''' <summary>Two periods, the grid sorted by id descending by its header: the first row shown is the one shown and edited.</summary>
    <Fact>
    Public Sub ConLaRejillaOrdenadaSeEditaLaFilaQueSeVe()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     ' Two periods are saved, the second with 60. Sorting by the first column
                     ' descending is expected to put that second one at row 0.
                     For Each porcentaje As String In {"40", "60"}
                         ficha.NuevaRelacion()
                         Caja(ficha, "txtcnpperiodo_4").Text = porcentaje
                         ficha.GrabarRelacion()
                     Next
                     Dim rejilla As DataGridView = ficha.TDBGrid1.Controls.OfType(Of DataGridView)().First()
                     rejilla.Sort(rejilla.Columns(0), System.ComponentModel.ListSortDirection.Descending)
                     ' Row 0 must map to the record of the row shown first in the sorted grid, not
                     ' to row 0 of the underlying data, for preview and edit to pick the period
                     ' with 60.
                     ficha.TDBGrid1.Row = 0
                     ficha.MostrarVistaPrevia()
                     Assert.Equal("60", Caja(ficha, "txtcnpperiodo_4").Text)
                     ficha.editarRelacion()
                     Dim idPeriodo As Integer = CInt(ficha.idTablaRel)
                     ' The id taken by editarRelacion must be the stored row whose percentage is
                     ' 60.
                     Assert.Equal(60.0, CDbl(mBD.Consultar("SELECT Porcentaje FROM CnPPeriodo WHERE idCnPPeriodo = @p0", idPeriodo).Rows(0)(0)))
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CancelarUnaFilaNuevaLaQuita()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     ficha.NuevaRelacion()
                     ' The new row is inserted as soon as NuevaRelacion runs, so cancelling must
                     ' delete it again, not just clear the boxes.
                     Dim idPeriodo As Integer = CInt(ficha.idTablaRel)
                     Assert.Equal(1, mBD.Consultar("SELECT idCnPPeriodo FROM CnPPeriodo WHERE idCnPPeriodo = @p0", idPeriodo).Rows.Count)
                     ficha.CancelarRelacion()
                     Assert.Equal(0, mBD.Consultar("SELECT idCnPPeriodo FROM CnPPeriodo WHERE idCnPPeriodo = @p0", idPeriodo).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub ConLaPestanaPlegadaUnaFilaNoSeEdita()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     ficha.NuevaRelacion()
                     ficha.GrabarRelacion()
                     ' Its Aceptar and Cancelar are on the folded panel: editing would leave the form locked.
                     ficha.SplitContainer3.Panel2Collapsed = True
                     ficha.editarRelacion()
                     Assert.True(ficha.TDBGrid1.Enabled)
                     Assert.True(ficha.SplitContainer1.Panel1.Enabled)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub SinPermisoDeCrearNoSePuedeAnadirFila()
        EnHiloUI(Sub()
                     ' With Crear off for cnpperiodo, both New buttons are disabled while Edit
                     ' stays enabled.
                     Dim ficha = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0, False)
                     Assert.False(Caja(ficha, "TBtnNuevo").Enabled)
                     Assert.False(Caja(ficha, "btnNuevaRela").Enabled)
                     Assert.True(Caja(ficha, "TBtnEditar").Enabled)
                     ficha.Close()
                 End Sub)
    End Sub

    <Fact>
    Public Sub EliminarLaFichaBorraSuRegistro()
        EnHiloUI(Sub()
                     Dim ficha = AbrirFicha(PREFormFicha.FormFicha.tipestadoPrincipal.Nuevo, 0)
                     Dim id As Integer = ficha.idTabla
                     ' True targets the ficha's own record, so the header row of the new record is
                     ' gone afterwards.
                     ficha.eliminarRelacion(True)
                     Assert.Equal(0, mBD.Consultar("SELECT idCnPago FROM CnPago WHERE idCnPago = @p0", id).Rows.Count)
                     ficha.Close()
                 End Sub)
    End Sub

    ' The advanced ficha (PREFormFichaAdvGrid) with its related rows filtered to Berta's: preview and edit take her id.
    <Fact>
    Public Sub FichaAvanzadaFiltradaTomaElIdDeLaFilaQueSeVe()
        EnHiloUI(Sub()
                     ' The advanced form is set up by hand: its private dt field, a tab page keyed
                     ' like tablaRel and the grid's data source all get the same two-row table.
                     Using f As New PREFormFichaAdvGrid.FormFichaAdvGrid With {.tablaRel = "rel"}
                         Dim filas As New DataTable
                         filas.Columns.Add("idRel", GetType(Integer))
                         filas.Columns.Add("Nombre")
                         filas.Rows.Add(1, "Ana")
                         filas.Rows.Add(2, "Berta")
                         GetType(PREFormFichaAdvGrid.FormFichaAdvGrid).GetField("dt", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, filas)
                         f.JTab.TabPages.Add(New Janus.Windows.UI.Tab.UITabPage With {.Key = "rel"})
                         f.TDBGrid1.DataSource = filas
                         f.Show()
                         ' The filter on Nombre leaves only the second row visible. Preview and
                         ' edit must both take its id 2, not the id of data row 0.
                         f.TDBGrid1.Columns("Nombre").FilterText = "B"
                         f.MostrarVistaPrevia()
                         Assert.Equal(2, CInt(f.idTablaRel))
                         ' Clearing idTablaRel makes sure editarRelacion reads the id again rather
                         ' than keeping the one the preview set.
                         f.idTablaRel = ""
                         f.editarRelacion()
                         Assert.Equal(2, CInt(f.idTablaRel))
                     End Using
                 End Sub)
    End Sub

End Class
