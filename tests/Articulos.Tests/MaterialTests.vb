' The article record form (099 Material_F_General) as its list opens it: the header bound to Material by column
' ordinal, the annex tab bound to PMaterial_F_General's columns, a tab row edited and saved.
Public Class MaterialTests
    Implements IClassFixture(Of BaseDatosArticulos)

    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    Private Function Abrir(ByVal id As Integer) As PREMaterial.Material_F_General
        Dim ficha As New PREMaterial.Material_F_General
        ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
        ficha.idTabla = id
        ficha.CargaFormulario(mBD.Seguridad(), 1)
        ficha.Show()
        Application.DoEvents()
        Return ficha
    End Function

    Private Shared Function Caja(ByVal ficha As Form, ByVal nombre As String) As Control
        Return ficha.Controls.Find(nombre, True).Single()
    End Function

    <Fact>
    Public Sub ElAnexoDelArticuloSeEditaYSeGraba()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(2)
                     Assert.Equal("Tornillo M8", Caja(ficha, "text_1").Text)
                     Assert.Equal("8400000000028", Caja(ficha, "text_2").Text)
                     Assert.Equal("TO-M8", Caja(ficha, "text_10").Text)
                     Assert.True(CType(Caja(ficha, "text_5"), CheckBox).Checked)

                     ficha.editarRelacion()
                     Assert.Equal("Tornilleria", Caja(ficha, "mtrtipo_1").Text)
                     Assert.Equal("Metrica", Caja(ficha, "mtrfamilia_1").Text)
                     Caja(ficha, "txtmatanexo_7").Text = "0,35"
                     ficha.GrabarRelacion()
                     ficha.Close()
                     Assert.Equal(0.35, CDbl(mBD.Valor("SELECT PrecioVenta FROM MatAnexo WHERE idMaterial = 2")))
                 End Sub)
    End Sub
End Class
