' What the articles area writes into the other shops (CfgEmpSede): a new colour or tone (PREEAColor's frmColor) created in the
' ticked shops only, and an article copied (PRECopiarMaterial's frmCopiaMaterial) with its related rows here and in the second shop,
' through NEGFichas.Remoto for a shop whose databases are not the local ones.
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
                sedes.Select("idEmpSede = 2")(0)("Seleccion") = True
                boton.PerformClick()
            End Using
        End Using
        Assert.Equal(1, CInt(BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT COUNT(*) FROM TipColor WHERE desTipColor = 'Azul marino'")))
        Assert.Equal(0, CInt(mBD.Valor("SELECT COUNT(*) FROM TipColor WHERE desTipColor = 'Azul marino'")))
    End Sub

    <Fact>
    Public Sub ElArticuloSeCopiaAquiYEnLaOtraTienda()
        Using f As New PRECopiarMaterial.frmCopiaMaterial(3, 5000)
            f.Show()
            f.Controls.Find("NomMaterial", True).Single().Text = "Llave inglesa grande"
            Dim sedes = CType(CType(f.Controls.Find("GCSedes", True).Single(), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
            For Each fila As DataRow In sedes.Select("idAlmacen = 1")
                fila("Seleccion") = True
            Next
            Assert.Equal({"Verificar"}, EtiquetasTests.Responder(DialogResult.Yes, Sub() CType(f.Controls.Find("TBtnCopMaterial", True).Single(), Button).PerformClick()))
        End Using
        Dim id As Integer = CInt(mBD.Valor("SELECT MAX(idMaterial) FROM Material"))
        Assert.Equal("Llave inglesa grande", mBD.Valor("SELECT Descripcion FROM Material WHERE idMaterial = " & id).ToString)
        Assert.Equal(12.0, CDbl(mBD.Valor("SELECT PrecioVenta FROM MatAnexo WHERE idMaterial = " & id)))
        Assert.Equal("Llave inglesa grande", BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT Descripcion FROM Material WHERE idMaterial = " & id).ToString)
        Assert.Equal(1, CInt(BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT COUNT(*) FROM MatAlmacen WHERE idMaterial = " & id)))
    End Sub
End Class
