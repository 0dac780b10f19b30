Imports PREEAActualizacionPVBTarPVEC
Imports PREHerramientaBuscarAG

''' <summary>
''' The material search of EA_ActualizacionPVBTarPVEC_T_General: frmBuscar over PBuscar_Material
''' returns the row the user accepts, or nothing when he cancels.
''' </summary>
<Collection("BaseDatos")>
Public Class BuscarTests

    <Fact>
    Public Sub LaBusquedaDevuelveElMaterialElegido()
        Using avisos As New Mensajes
            Using f As New EA_ActualizacionPVBTarPVEC_T_General
                f.Show()
                ' PerformClick opens frmBuscar modally and does not return until the dialog
                ' closes. ResponderDialogo's timer therefore runs the answer from inside the
                ' dialog's own message loop once the dialog is visible.
                ResponderDialogo(Of frmBuscar)(Sub() Control(Of Button)(f, "BtnBuscarMaterial").PerformClick(),
                                               Sub(dlg)
                                                   ' Fila looks for the row whose idMaterial is 8. If
                                                   ' there is none it returns -1, and then no real row
                                                   ' gets the focus before Aceptar.
                                                   Vista(dlg).FocusedRowHandle = Fila(Vista(dlg), "idMaterial", 8)
                                                   dlg.Aceptar()
                                               End Sub)
                ' Accepting fills both the id box and the description box. It also reloads the
                ' screen's grid, which must then hold the single row of material 8.
                Assert.Equal("8", Control(Of TextBox)(f, "TxtIdMaterial").Text)
                Assert.Equal("Tornillo M8", Control(Of TextBox)(f, "TxtDesMaterial").Text)
                Assert.Equal(1, Vista(f).RowCount)
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub CancelarLaBusquedaNoCambiaElMaterial()
        Using avisos As New Mensajes
            Using f As New EA_ActualizacionPVBTarPVEC_T_General
                f.Show()
                ' The id shown before the search is kept so the test can show that cancelling
                ' leaves it as it was.
                Dim antes As String = Control(Of TextBox)(f, "TxtIdMaterial").Text
                ResponderDialogo(Of frmBuscar)(Sub() Control(Of Button)(f, "BtnBuscarMaterial").PerformClick(),
                                               Sub(dlg) Control(Of Button)(dlg, "btnCancelar").PerformClick())
                Assert.Equal(antes, Control(Of TextBox)(f, "TxtIdMaterial").Text)
            End Using
            ' This check comes after the form is disposed, so messages raised on closing count
            ' too.
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

End Class

''' <summary>
''' The customer search of EA_Devolucion_T_General (PREDevolucion): FRMBuscar over a query hands back the id
''' and description columns of the row the user accepts.
''' </summary>
<Collection("BaseDatos")>
Public Class BuscarIdDescripcionTests

    <Fact>
    Public Sub LaBusquedaDevuelveIdYDescripcionDelClienteElegido()
        Using avisos As New Mensajes
            Using f As New PREDevolucion.EA_Devolucion_T_General
                f.Show()
                ' The customer search shows with the "traspaso" option.
                Control(Of RadioButton)(f, "rbTraspaso").Checked = True
                ' This search uses the FRMBuscar of PREHerramientaBuscar, a different dialog from
                ' the frmBuscar used above.
                ResponderDialogo(Of PREHerramientaBuscar.FRMBuscar)(Sub() Control(Of Button)(f, "BtnBuscarProveedor_AlCompraCab").PerformClick(),
                                                                     Sub(dlg)
                                                                         Dim grid = Control(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(dlg, "TDBGrid")
                                                                         ' The current grid row is set to the position of the
                                                                         ' idCliente=2 row in dlg.Datos, so grid order must
                                                                         ' match Datos order. With no such row, indexing (0)
                                                                         ' on the empty Select result throws.
                                                                         grid.Row = dlg.Datos.Rows.IndexOf(dlg.Datos.Select("idCliente=2")(0))
                                                                         dlg.Aceptar()
                                                                     End Sub)
                ' The two returned values land in cliente_0 and cliente_1: the id and then the
                ' description of customer 2.
                Assert.Equal("2", Control(Of TextBox)(f, "cliente_0").Text)
                Assert.Equal("Construcciones Vega", Control(Of TextBox)(f, "cliente_1").Text)
            End Using
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

End Class
