Imports PREEliminacionMasivaArticulos

''' <summary>
''' The action screen EA_EliminacionArticulosMasivamente_T_General (PREEliminacionMasivaArticulos): its rows come from its PEA_
''' procedure; "Dar de Baja Material" sets idTipEstadoMaterial 3 on the ticked articles.
''' </summary>
<Collection("BaseDatosEA")>
Public Class EliminacionArticulosTests

    Private Shared Function Estado(ByVal idMaterial As Integer) As Integer
        Return CInt(BaseDatosEA.Valor("SELECT idTipEstadoMaterial FROM Material WHERE idMaterial=@p0", idMaterial))
    End Function

    ''' <summary>
    ''' Finds the control named GC anywhere in the form and returns its main grid view, where the
    ''' rows and the Seleccion check column are read and set.
    ''' </summary>
    Private Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    <Fact>
    Public Sub DarDeBajaSoloCambiaLosArticulosMarcados()
        ' Resets every article to state 1 so the result does not depend on the other test, since
        ' both share the collection's database.
        BaseDatosEA.Ejecutar(BaseDatosEA.BaseDatos, "UPDATE Material SET idTipEstadoMaterial=1")
        Using avisos As New Mensajes
            Using f As New EA_EliminacionArticulosMasivamente_T_General
                f.Show()
                Dim grid = Vista(f)
                ' The screen is expected to list two articles. Only the row of article 8 is
                ' ticked, so article 7 must keep state 1.
                Assert.Equal(2, grid.RowCount)
                For h As Integer = 0 To grid.RowCount - 1
                    If CInt(grid.GetRowCellValue(h, "idMaterial")) = 8 Then grid.SetRowCellValue(h, "Seleccion", True)
                Next

                f.EjecutarProceso("DardeBajaMaterial")

                Assert.Equal(3, Estado(8))
                Assert.Equal(1, Estado(7))
            End Using
            ' No message may have been collected when a row was ticked; the other test expects the
            ' Ejecutar Proceso warning instead.
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    <Fact>
    Public Sub SinFilasMarcadasAvisaYNoCambiaNada()
        BaseDatosEA.Ejecutar(BaseDatosEA.BaseDatos, "UPDATE Material SET idTipEstadoMaterial=1")
        Using avisos As New Mensajes
            Using f As New EA_EliminacionArticulosMasivamente_T_General
                f.Show()

                ' With nothing ticked, the process is expected to warn and leave both articles at
                ' state 1.
                f.EjecutarProceso("DardeBajaMaterial")

                Assert.Equal(1, Estado(7))
                Assert.Equal(1, Estado(8))
            End Using
            Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Ejecutar Proceso"))
        End Using
    End Sub

End Class
