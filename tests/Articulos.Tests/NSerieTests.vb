' Serial numbers (100 FrmNSerie) as the stock regularisation opens it: a new serial assigned to the article in its
' warehouse, and a serial the article already has refused.
Public Class NSerieTests
    Implements IClassFixture(Of BaseDatosArticulos)

    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    <Fact>
    Public Sub ElNumeroDeSerieSeAsignaUnaVez()
        Using avisos As New Mensajes
            Using f As New PRENSerie.FrmNSerie(3, "Llave inglesa", 1, "Central", 3)
                f.Show()
                Dim caja = CType(f.Controls.Find("TxtNSerieAdd", True).Single(), TextBox)
                Dim alta = f.GetType.GetMethod("TxtNSerieAdd_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                caja.Text = "LL-0003"
                alta.Invoke(f, {caja, New KeyEventArgs(Keys.Enter)})
                caja.Text = "LL-0001"
                alta.Invoke(f, {caja, New KeyEventArgs(Keys.Enter)})
            End Using
            Assert.Equal(1, avisos.Textos.Count)
            Assert.StartsWith("Asignación NSerie Cancelada", avisos.Textos(0))
        End Using
        Assert.Equal(3, CInt(mBD.Valor("SELECT COUNT(*) FROM MatNSerie WHERE idMaterial = 3 AND idAlmacen = 1 AND idTipEstadoNSerie = 0")))
    End Sub
End Class
