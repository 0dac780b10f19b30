Imports System.Reflection

''' <summary>
''' Player cards (PREEATarjetas' EA_Tarjetas_T_General, "Imprimir Tarjetas"): the team's members of the current season; the
''' ticked ones go into TMPTarjetas with their bar code and photo, one card each; with nobody ticked it warns.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class TarjetasTests

    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub ImprimeLasTarjetasDelPersonalMarcado()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PREEATarjetas.EA_Tarjetas_T_General
                         f.Show()
                         For Each caja In {"TxtCompeticion_0:1", "TxtCompeticion_1:Liga Senior", "TxtEquipo_0:1", "TxtEquipo_1:Atlético Olmos", "TxtEquipo_2:Z-101"}
                             f.Controls.Find(caja.Split(":"c)(0), True)(0).Text = caja.Split(":"c)(1)
                         Next
                         f.GetType.GetMethod("BuscarPersonal", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                         f.EjecutarProceso("ImprimirTarjetas")

                         Dim vista = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                         Assert.Equal(3, vista.RowCount)
                         vista.SetRowCellValue(0, "Seleccion", True)
                         vista.SetRowCellValue(1, "Seleccion", True)
                         f.EjecutarProceso("ImprimirTarjetas")
                     End Using
                 End Sub, avisos)
        Assert.Equal(1, avisos.Count)
        Assert.Contains("ha de seleccionar el personal", avisos(0))
        Dim tarjetas As DataTable = mBD.Consultar("SELECT idPersonal, CodBarras, FotoImg FROM TMPTarjetas ORDER BY idPersonal")
        Assert.Equal({9000, 9001}, tarjetas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idPersonal"))).ToArray())
        Assert.Equal("*009000*", tarjetas.Rows(0)("CodBarras"))
        Assert.True(CType(tarjetas.Rows(1)("FotoImg"), Byte()).Length > 100)
    End Sub

End Class
