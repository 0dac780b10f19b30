Imports PREFormTablaAdvGrid

''' <summary>
''' The list (X_T_General) as the menu opens it: a stock frmTabla named after the menu entry, with
''' the user's query, filled by RefrescarGrid.
''' </summary>
<Collection("BaseDatos")>
Public Class ListaTests

    ''' <summary>What the menu does before showing a list (PREMenuMDI's MenuMDI.CrearEnsambladoTabla).</summary>
    Private Function AbrirLista(ByVal idConsulta As Integer) As frmTabla
        ' Every field is set before RefrescarGrid, in the same order the menu uses. RefrescarGrid
        ' comes last.
        Dim lista As New frmTabla
        lista.Name = "Proveedor_T_General"
        ' A non-negative id names the query to show. The second test passes -1, the case with no
        ' query id.
        lista.idConsulta = idConsulta
        lista.NombreForm = "Proveedor_T_General"
        lista.DtSeguridad = New DataTable
        lista.idUsuario = 1
        lista.idCfgCampo = 5
        lista.RefrescarGrid()
        Return lista
    End Function

    <Fact>
    Public Sub LaListaMuestraLasFilasDeSuConsultaYDevuelveElIdDeLaFilaElegida()
        Using avisos As New Mensajes
            Using lista As frmTabla = AbrirLista(1)
                Dim vista = CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                ' Query 1 yields three rows, and the one at handle 1 is Maderas Ruiz.
                Assert.Equal(3, vista.RowCount)
                Assert.Equal("Maderas Ruiz", vista.GetRowCellValue(1, "RazonSocial"))
                vista.FocusedRowHandle = 2
                ' Focusing handle 2, the third row, must give id 3. The returned id therefore
                ' follows the focused row.
                Assert.Equal(3, lista.DevolveridTablaSeleccionada())
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub SinConsultaLaListaCargaLaQueElUsuarioEligeEnElGestorDeConsultas()
        Using avisos As New Mensajes
            ' With no query id (idConsulta < 0) the menu shows the query manager first.
            Dim gestor As New PREGestionConsultasAdvGrid.PREConsultasAdvGrid("Proveedor_T_General", False, 1, "TMPSeguridad1", Nothing, 0)
            Assert.Contains("Activos", gestor.ConsultasDisponibles())
            ' Choosing "Activos" leaves its id as the only predefined query of user 1 for this
            ' form, as the count below checks.
            Dim id As Integer = gestor.ElegirConsulta("Activos")
            Try
                ' With -1 the list loads the query just chosen. That gives two rows, and none of
                ' them is Maderas Ruiz.
                Using lista As frmTabla = AbrirLista(-1)
                    Dim vista = CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                    Assert.Equal(2, vista.RowCount)
                    Assert.Equal(-1, Fila(vista, "RazonSocial", "Maderas Ruiz"))
                End Using
                Assert.Equal(0, CInt(BaseDatosPrueba.Valor("SELECT COUNT(*) FROM Consulta WHERE idUsuario=1 AND NombreForm='Proveedor_T_General' AND Predefinida=1 AND idConsulta<>" & id)))
            Finally
                ' This runs even when an assertion fails. It deletes the chosen query and marks
                ' query 1 predefined again, so the tests sharing this database see the original
                ' queries.
                BaseDatosPrueba.Ejecutar(BaseDatosPrueba.BaseDatos, "DELETE FROM Consulta WHERE idConsulta=" & id & "; UPDATE Consulta SET Predefinida=1 WHERE idConsulta=1")
            End Try
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

End Class
