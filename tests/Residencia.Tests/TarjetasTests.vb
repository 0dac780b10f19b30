Imports System.Reflection

''' <summary>
''' Player cards (PREEATarjetas' EA_Tarjetas_T_General, "Imprimir Tarjetas"): the team's members of the current season; the
''' ticked ones go into TMPTarjetas with their bar code and photo, one card each; with nobody ticked it warns.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class TarjetasTests

    ''' <summary>
    ''' The shared database fixture for the collection. It is used to read TMPTarjetas and to seed
    ''' an extra team member.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    ''' <summary>The form shown with the seeded competition and team chosen and the team's members listed.</summary>
    Private Shared Sub MostrarEquipo(ByVal f As PREEATarjetas.EA_Tarjetas_T_General)
        ' The form is shown before its boxes are filled. Each entry is "control:value" split at
        ' its colon, and no value contains a colon of its own.
        f.Show()
        For Each caja In {"TxtCompeticion_0:1", "TxtCompeticion_1:Liga Senior", "TxtEquipo_0:1", "TxtEquipo_1:Atlético Olmos", "TxtEquipo_2:Z-101"}
            f.Controls.Find(caja.Split(":"c)(0), True)(0).Text = caja.Split(":"c)(1)
        Next
        ' The private BuscarPersonal method lists the chosen team's members, so it must run after
        ' the boxes are filled.
        f.GetType.GetMethod("BuscarPersonal", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
    End Sub

    <Fact>
    Public Sub ImprimeLasTarjetasDelPersonalMarcado()
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using f As New PREEATarjetas.EA_Tarjetas_T_General
                         MostrarEquipo(f)
                         ' Nobody is ticked yet, so this first run only warns.
                         f.EjecutarProceso("ImprimirTarjetas")

                         Dim vista = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                         ' The seeded team has three members this season.
                         Assert.Equal(3, vista.RowCount)
                         vista.SetRowCellValue(0, "Seleccion", True)
                         vista.SetRowCellValue(1, "Seleccion", True)
                         ' With two members ticked, this second run writes their cards without a
                         ' warning, so avisos holds only the first run's message.
                         f.EjecutarProceso("ImprimirTarjetas")
                     End Using
                 End Sub, avisos)
        Assert.Equal(1, avisos.Count)
        Assert.Contains("ha de seleccionar el personal", avisos(0))
        Dim tarjetas As DataTable = mBD.Consultar("SELECT idPersonal, CodBarras, FotoImg FROM TMPTarjetas ORDER BY idPersonal")
        Assert.Equal({9000, 9001}, tarjetas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idPersonal"))).ToArray())
        ' The bar code is the member id padded to six digits and wrapped in asterisks: 9000 gives
        ' "*009000*".
        Assert.Equal("*009000*", tarjetas.Rows(0)("CodBarras"))
        ' The photo is stored as image bytes, and more than 100 bytes shows real image data was
        ' written.
        Assert.True(CType(tarjetas.Rows(1)("FotoImg"), Byte()).Length > 100)
    End Sub

    <Fact>
    Public Sub UnaFotoMasPequenaQueElMarcoYLaFechaMesPrimeroSalenEnLaTarjeta()
        ' A 50 x 60 photo keeps its size; a machine whose dates read month first (en-US) keeps Sergio's date, 1 September 2026.
        Dim foto As String = Path.Combine(Path.GetTempPath(), "tarjeta50x60.png")
        ' The blank 50 × 60 bitmap is written as a PNG to the temp folder, and member 9000's photo
        ' path is pointed at it.
        Using bmp As New Drawing.Bitmap(50, 60)
            bmp.Save(foto, Drawing.Imaging.ImageFormat.Png)
        End Using
        BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "UPDATE EquComponente SET Foto = @p0 WHERE idPersonal = 9000", foto)
        ' The Finally block restores the seeded photo path so that other tests in the collection
        ' see the original value.
        Try
            EnHiloUI(Sub()
                         ' The culture is changed on the UI thread that EnHiloUI runs, so it
                         ' applies to the form's date handling there.
                         Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                         Using f As New PREEATarjetas.EA_Tarjetas_T_General
                             MostrarEquipo(f)
                             Dim vista = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                             ' The row is found by idPersonal rather than by position. Single
                             ' fails unless exactly one row has id 9000.
                             vista.SetRowCellValue(Enumerable.Range(0, vista.RowCount).Single(Function(h) CInt(vista.GetRowCellValue(h, "idPersonal")) = 9000), "Seleccion", True)
                             f.EjecutarProceso("ImprimirTarjetas")
                         End Using
                     End Sub)
        Finally
            BaseDatosPruebas.Ejecutar(BaseDatosResidencia.BaseDatos, "UPDATE EquComponente SET Foto = 'RECURSOS/IMAGENES/cabecera.png' WHERE idPersonal = 9000")
        End Try
        Dim tarjeta As DataRow = mBD.Consultar("SELECT FotoImg, Fecha FROM TMPTarjetas WHERE idPersonal = 9000").Rows(0)
        ' The stored bytes are decoded again. A 50 × 60 result shows the photo was not scaled to
        ' the frame.
        Using imagen As Drawing.Image = Drawing.Image.FromStream(New MemoryStream(CType(tarjeta("FotoImg"), Byte())))
            Assert.Equal(New Drawing.Size(50, 60), imagen.Size)
        End Using
        Assert.Equal(New Date(2026, 9, 1), CDate(tarjeta("Fecha")))
    End Sub

    ' Unión Moncayo has no category, division or level this season: chosen after Atlético Olmos, its member gets -1, not Olmos's.
    <Fact>
    Public Sub UnEquipoSinCategoriaNoTomaLaDelEquipoAnterior()
        ' This inserts a member, person 9001, into team 3 for season 1. Team 3 has no category,
        ' division or level.
        mBD.Ejecutar("INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF) VALUES (90, 3, 9001, 1, '22222222J')")
        EnHiloUI(Sub()
                     Using f As New PREEATarjetas.EA_Tarjetas_T_General
                         MostrarEquipo(f)
                         ' Team 1 is chosen first and team 3 second, so team 3's grid is loaded
                         ' after team 1's values.
                         Elegir(f, "BtnBuscarEquipo", 1)
                         Elegir(f, "BtnBuscarEquipo", 3)
                         Dim vista = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                         ' The row count and the three ids are compared as strings in one array:
                         ' one row, and -1 for each id.
                         Assert.Equal({"1", "-1", "-1", "-1"}, {vista.RowCount.ToString, vista.GetRowCellValue(0, "idCategoria").ToString, vista.GetRowCellValue(0, "idDivision").ToString, vista.GetRowCellValue(0, "idNivel").ToString})
                     End Using
                 End Sub)
    End Sub

End Class
