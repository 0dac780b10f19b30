''' <summary>
''' Residents' contact persons (PREPersonasContacto): every resident's contact at first; with a resident in its
''' box, "buscar" filters on that resident; and the clinical-history data of a resident (NEGHistoriaClinica,
''' a library no screen calls) read from the same residents.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class PersonasContactoTests

    ''' <summary>
    ''' Returns the DataSource of the first control named "GC", cast to DataTable.
    ''' </summary>
    Private Shared Function Filas(ByVal f As Form) As DataTable
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
    End Function

    <Fact>
    Public Sub FiltraLosContactosDelResidenteElegido()
        EnHiloUI(Sub()
                     Using f As New PREPersonasContacto.PREPersonasContacto
                         f.Show()
                         ' On opening, with no resident chosen, the grid lists the seeded contacts
                         ' of every resident, which is 2 rows.
                         Assert.Equal(2, Filas(f).Rows.Count)
                         f.Controls.Find("txtPrePersonasContacto_0", True)(0).Text = "2"
                         f.GetType.GetMethod("cargarGrid", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                         ' Putting a resident id in the box and reloading still gives 2 rows, so
                         ' the box alone does not filter the grid.
                         Assert.Equal(2, Filas(f).Rows.Count)
                         ' The private estado field is set to "FILTER" so that cargarGrid applies
                         ' the resident in the box.
                         f.GetType.GetField("estado", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, "FILTER")
                         f.GetType.GetMethod("cargarGrid", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                         Dim dt As DataTable = Filas(f)
                         ' Resident 2 has one contact, and that contact is marked as tutor ("SI").
                         Assert.Equal(1, dt.Rows.Count)
                         Assert.Equal("Pablo Martín Ruiz", dt.Rows(0)("Persona de contacto"))
                         Assert.Equal("SI", dt.Rows(0)("Tutor"))
                     End Using
                 End Sub)
    End Sub

    ''' <summary>The resident picked in the search (KryptonButton1) fills the name box and filters the contacts.</summary>
    <Fact>
    Public Sub ResidenteElegidoEnLaBusquedaDaSuNombre()
        EnHiloUI(Sub()
                     Using f As New PREPersonasContacto.PREPersonasContacto
                         f.Show()
                         ' The search window blocks PerformClick while it is open, so a timer on
                         ' the UI thread checks every 100 ms for it and answers it.
                         Using reloj As New Timer With {.Interval = 100}
                             AddHandler reloj.Tick, Sub()
                                                        Dim buscar = Application.OpenForms.OfType(Of PREHerramientaBuscar.FRMBuscar).FirstOrDefault(Function(b) b.Visible)
                                                        ' Ticks that fire before the search window is
                                                        ' visible do nothing.
                                                        If buscar Is Nothing Then Return
                                                        ' The timer is stopped before answering, so a later
                                                        ' tick cannot act on the same window again.
                                                        reloj.Stop()
                                                        ' The grid row is taken as the position of resident
                                                        ' 2 in buscar.Datos, on the assumption that the grid
                                                        ' lists those rows in the same order.
                                                        CType(buscar.Controls.Find("TDBGrid", True)(0), C1.Win.C1TrueDBGrid.C1TrueDBGrid).Row = buscar.Datos.Rows.Cast(Of DataRow).ToList().FindIndex(Function(r) CInt(r("idResidente")) = 2)
                                                        buscar.Aceptar()
                                                    End Sub
                             reloj.Start()
                             ' PerformClick returns only after the timer's Aceptar has closed the
                             ' search window.
                             CType(f.Controls.Find("KryptonButton1", True)(0), Button).PerformClick()
                         End Using
                         ' The chosen resident's name box is filled, and the grid holds only that
                         ' resident's contact.
                         Assert.Equal("José Martín Sanz", f.Controls.Find("txtPrePersonasContacto_1", True)(0).Text)
                         Assert.Equal({"Pablo Martín Ruiz"}, Filas(f).Rows.Cast(Of DataRow).Select(Function(r) r("Persona de contacto").ToString).ToArray())
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub HistoriaClinicaLeeLosDatosDelResidente()
        EnHiloUI(Sub()
                     ' Seven text boxes are created: the first six receive the resident's data and
                     ' the seventh the resident's place.
                     Dim cajas = Enumerable.Range(0, 7).Select(Function(i) New TextBox).ToArray()
                     ' The data are read for resident 1.
                     Dim historia As New NEGHistoriaClinica.General(1)
                     historia.CargarDatosResidente(cajas(0), cajas(1), cajas(2), cajas(3), cajas(4), cajas(5))
                     historia.DevolverHabitacionResidente(cajas(6))
                     ' The first five boxes are compared as text, in the order the boxes were
                     ' passed.
                     Assert.Equal({"281234567890", "12345678Z", "Carmen", "López", "Gil"}, cajas.Take(5).Select(Function(c) c.Text).ToArray())
                     ' The birth date box is parsed with CDate, which uses the current culture.
                     Assert.Equal(New Date(1938, 5, 20), CDate(cajas(5).Text))
                     ' The place is written as floor, room and place number in one sentence.
                     Assert.Equal("Planta baja, Habitacion 1, Plaza 1.", cajas(6).Text)
                 End Sub)
    End Sub

End Class
