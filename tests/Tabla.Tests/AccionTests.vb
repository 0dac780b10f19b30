Imports PREEAActualizacionPVBTarPVEC

''' <summary>
''' The action screen EA_ActualizacionPVBTarPVEC_T_General (PREEAActualizacionPVBTarPVEC): the rows come from its PEA_
''' procedure, the user ticks some and runs "Cambiar Precios".
''' </summary>
<Collection("BaseDatos")>
Public Class AccionTests

    <Fact>
    Public Sub CambiarPreciosSoloCambiaLasFilasMarcadas()
        Using avisos As New Mensajes
            ' Sets known prices, 10 on row 71 and 20 on row 72, so the outcome on each row can be
            ' told apart after the run.
            BaseDatosPrueba.Ejecutar(BaseDatosPrueba.BaseDatos, "UPDATE MatAnexo SET PrecioVenta=10 WHERE idMatAnexo=71; UPDATE MatAnexo SET PrecioVenta=20 WHERE idMatAnexo=72")
            Using f As New EA_ActualizacionPVBTarPVEC_T_General
                f.Show()
                Control(Of TextBox)(f, "TxtIdMaterial").Text = "7"
                Control(Of TextBox)(f, "TxtValor").Text = "5"
                Control(Of RadioButton)(f, "RBEuros").Checked = True
                Dim grid = Vista(f)
                ' Material 7 must list exactly two rows. Only the one whose IDTabla is 72 gets
                ' ticked in its Seleccion column.
                Assert.Equal(2, grid.RowCount)
                grid.SetRowCellValue(Fila(grid, "IDTabla", 72), "Seleccion", True)

                f.EjecutarProceso("CAMBIARPRECIOS")

                ' Row 72 goes from 20 to 25: the 5 typed as euros is added to its price. Row 71
                ' was left unticked, so it must keep its 10.
                Assert.Equal(25D, CDec(BaseDatosPrueba.Valor("SELECT PrecioVenta FROM MatAnexo WHERE idMatAnexo=72")))
                Assert.Equal(10D, CDec(BaseDatosPrueba.Valor("SELECT PrecioVenta FROM MatAnexo WHERE idMatAnexo=71")))
            End Using
            ' This check runs after the form is disposed, so any message raised while the form
            ' closes also fails the test.
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

End Class
