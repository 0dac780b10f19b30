Imports System.Reflection

''' <summary>
''' Matchday results and standings (PREEAClasificacion's EA_Clasificacion_T_General with NEGPartido): "Mostrar información" lists
''' the matchday's matches, or warns without a competition; a referee set on a match makes its refereeing row.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class ClasificacionTests

    ''' <summary>
    ''' The shared database fixture that xUnit injects for the "BaseDatosResidencia" collection.
    ''' Only the refereeing test uses it, to read ComPartidoArbitraje after the UI work has
    ''' finished.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Searches the whole control tree for the control named "GC" and takes the first match. It
    ''' returns that grid's DataSource as a DataTable, which is Nothing while the grid has not been
    ''' bound. The first assertion of the next test relies on that Nothing.
    ''' </summary>
    Private Shared Function Filas(ByVal f As Form) As DataTable
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
    End Function

    <Fact>
    Public Sub MuestraLosPartidosDeLaJornadaYAvisaSinCompeticion()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PREEAClasificacion.EA_Clasificacion_T_General
                         f.Show()
                         ' The handler is a non-public instance method, so it is found by
                         ' reflection and invoked with the form as sender, as a click would call
                         ' it.
                         Dim mostrar As MethodInfo = f.GetType.GetMethod("btnMostrarInformacion_Click", BindingFlags.NonPublic Or BindingFlags.Instance)
                         ' With no competition chosen, the grid stays unbound and the warning goes
                         ' into avisos instead of a message box.
                         mostrar.Invoke(f, {f, EventArgs.Empty})
                         Assert.Null(Filas(f))

                         f.Controls.Find("txtCompeticion", True)(0).Text = "Liga Senior"
                         ' The competition is set both in its box and in the private idCompeticion
                         ' field, without going through the search that would normally fill them.
                         f.GetType.GetField("idCompeticion", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, 1)
                         f.Controls.Find("cbJornada", True)(0).Text = "2"
                         mostrar.Invoke(f, {f, EventArgs.Empty})
                         ' In the seeded data, matchday 2 of competition 1 holds matches 2 and 3,
                         ' listed in that order.
                         Assert.Equal({2, 3}, Filas(f).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idComPartido"))).ToArray())
                     End Using
                 End Sub, avisos)
        ' The test makes two clicks but expects one warning, so the second click, with a
        ' competition set, must not warn.
        Assert.Equal(1, avisos.Count)
        Assert.Contains("No ha seleccionado una competición", avisos(0))
    End Sub

    ''' <summary>Imprimir offers the screen's CfgInforme reports; the standings print the matchday's table.</summary>
    <Fact>
    Public Sub ImprimeLaClasificacionDeLaJornada()
        EnHiloUI(Sub()
                     Using f As New PREEAClasificacion.EA_Clasificacion_T_General
                         ' idCfgCampo is set before Show. The print menu is then expected to offer
                         ' exactly the one report configured for this screen.
                         f.idCfgCampo = 9030
                         f.Show()
                         f.Controls.Find("txtCompeticion", True)(0).Text = "Liga Senior"
                         f.GetType.GetField("idCompeticion", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, 1)
                         f.Controls.Find("cbJornada", True)(0).Text = "2"
                         f.GetType.GetMethod("btnMostrarInformacion_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
                         ' The print menu is read from the button's ContextMenuStrip after the
                         ' click has run.
                         CType(f.Controls.Find("btnImprimir", True)(0), Button).PerformClick()
                         Dim informes As ContextMenuStrip = CType(f.Controls.Find("btnImprimir", True)(0), Button).ContextMenuStrip
                         Assert.Equal({"Clasificacion.rpt"}, informes.Items.Cast(Of ToolStripItem).Select(Function(i) i.Name).ToArray())
                         ' The item-clicked handler is called directly with the first menu item,
                         ' bypassing the menu UI.
                         f.CmBtnImprimir_ItemClicked(informes, New ToolStripItemClickedEventArgs(informes.Items(0)))
                         ' Single requires exactly one report window to be open. The Using block
                         ' does not own this window, so it is closed explicitly below.
                         Dim informe = Application.OpenForms.OfType(Of PREFormTablaAdvGrid.frmReport).Single()
                         ' The report viewer's data appears in a DataGridView on the first page of
                         ' its TabControl. The standings for matchday 2 fill three rows.
                         Dim tabla = informe.CrystalReportViewer1.Controls.OfType(Of TabControl).Single().TabPages(0).Controls.OfType(Of DataGridView).Single()
                         Assert.Equal(3, tabla.Rows.Count)
                         informe.Close()
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub ArbitroDeUnPartidoCreaSuArbitraje()
        EnHiloUI(Sub()
                     Dim partido As New PREEAClasificacion.NEGPartido
                     ' Referee 2 and timekeeper 1 are saved on match 3 by two separate calls. The
                     ' assertions below expect both values in the same single row, with idArbitro2
                     ' left null.
                     partido.guardarArbitro1(3, 2)
                     partido.guardarCrono(3, 1)
                 End Sub)
        ' The query runs after EnHiloUI has returned, so both saves have completed.
        Dim arbitraje As DataTable = mBD.Consultar("SELECT idArbitro1, idArbitro2, idCrono FROM ComPartidoArbitraje WHERE idComPartido = @p0", 3)
        Assert.Equal(1, arbitraje.Rows.Count)
        Assert.Equal(2, CInt(arbitraje.Rows(0)("idArbitro1")))
        Assert.True(IsDBNull(arbitraje.Rows(0)("idArbitro2")))
        Assert.Equal(1, CInt(arbitraje.Rows(0)("idCrono")))
    End Sub

End Class
