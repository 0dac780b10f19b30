' What the articles area writes into the other shops (CfgEmpSede): a new colour or tone (024 frmColor) created in the
' ticked shops only, through NEGFichas.Remoto for a shop whose databases are not the local ones.
Public Class TiendasTests
    Implements IClassFixture(Of BaseDatosArticulos)

    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    <Fact>
    Public Sub ElColorSeCreaSoloEnLasTiendasMarcadas()
        Using avisos As New Mensajes
            Using f As New PREEAColor.frmColor
                f.Show()
                f.Controls.Find("TxtColor", True).Single().Text = "Azul marino"
                Dim boton = CType(f.Controls.Find("BtnAddColor", True).Single(), Button)
                boton.PerformClick()
                Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Sedes no seleccionadas"))

                Dim sedes = CType(CType(f.Controls.Find("GC", True).Single(), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                sedes.Select("idEmpSede = 5000")(0)("Seleccion") = True
                boton.PerformClick()
            End Using
        End Using
        Assert.Equal(1, CInt(BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT COUNT(*) FROM TipColor WHERE desTipColor = 'Azul marino'")))
        Assert.Equal(0, CInt(mBD.Valor("SELECT COUNT(*) FROM TipColor WHERE desTipColor = 'Azul marino'")))
    End Sub
End Class
