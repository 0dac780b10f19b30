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
        ' On a machine whose dates read month first (en-US) the copy is dated today too.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Using f As New PRECopiarMaterial.frmCopiaMaterial(3, 5000)
                f.Show()
                f.Controls.Find("NomMaterial", True).Single().Text = "Llave inglesa grande"
                Dim sedes = CType(CType(f.Controls.Find("GCSedes", True).Single(), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                For Each fila As DataRow In sedes.Select("idAlmacen = 1")
                    fila("Seleccion") = True
                Next
                Assert.Equal({"Verificar"}, EtiquetasTests.Responder(DialogResult.Yes, Sub() CType(f.Controls.Find("TBtnCopMaterial", True).Single(), Button).PerformClick()))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
        Dim id As Integer = CInt(mBD.Valor("SELECT MAX(idMaterial) FROM Material"))
        Assert.Equal("Llave inglesa grande", mBD.Valor("SELECT Descripcion FROM Material WHERE idMaterial = " & id).ToString)
        Assert.Equal(Date.Today, CDate(mBD.Valor("SELECT FechaAlta FROM Material WHERE idMaterial = " & id)))
        Assert.Equal(12.0, CDbl(mBD.Valor("SELECT PrecioVenta FROM MatAnexo WHERE idMaterial = " & id)))
        Assert.Equal("Llave inglesa grande", BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT Descripcion FROM Material WHERE idMaterial = " & id).ToString)
        Assert.Equal(1, CInt(BaseDatosPruebas.Valor(BaseDatosArticulos.Tienda2, "SELECT COUNT(*) FROM MatAlmacen WHERE idMaterial = " & id)))
    End Sub

    ''' <summary>
    ''' A name with an apostrophe, a stock written with the thousands point and a price of 1000, whose price with VAT
    ''' the form shows grouped (1.210,00), reach both shops as the user reads them; so do a stored translated name and
    ''' specification with an apostrophe.
    ''' </summary>
    <Fact>
    Public Sub LoEscritoEnLaCopiaLlegaTalCualAAmbasTiendas()
        mBD.Ejecutar("INSERT INTO MatIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES (5002, 3, 1, 'Clau d''ajust')")
        mBD.Ejecutar("INSERT INTO MatEspecificacion (idMatEspecificacion, idMaterial, Orden, Descripcion) VALUES (5000, 3, 1, 'Boca d''acer')")
        Using f As New PRECopiarMaterial.frmCopiaMaterial(3, 5000)
            f.Show()
            Dim caja = Function(nombre As String) f.Controls.Find(nombre, True).Single()
            caja("NomMaterial").Text = "Llave d'ajuste"
            caja("Almacen_Stock").Text = "1.000"
            caja("PrecioVenta").Text = "1000"
            f.GetType.GetMethod("CalculoPrecioIva", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
            Dim sedes = CType(CType(caja("GCSedes"), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
            For Each fila As DataRow In sedes.Select("idAlmacen = 1")
                fila("Seleccion") = True
            Next
            Assert.Equal({"Verificar"}, EtiquetasTests.Responder(DialogResult.Yes, Sub() CType(caja("TBtnCopMaterial"), Button).PerformClick()))
        End Using
        For Each bd As String In {mBD.BDDatos, BaseDatosArticulos.Tienda2}
            Dim id As Integer = CInt(BaseDatosPruebas.Valor(bd, "SELECT idMaterial FROM Material WHERE Descripcion = 'Llave d''ajuste'"))
            Assert.Equal(1000.0, CDbl(BaseDatosPruebas.Valor(bd, "SELECT Stock FROM MatAlmacen WHERE idMaterial = " & id)))
            Assert.Equal(1210.0, CDbl(BaseDatosPruebas.Valor(bd, "SELECT PrecioVentaIva FROM MatAnexo WHERE idMaterial = " & id)))
            Assert.Equal("Clau d'ajust", BaseDatosPruebas.Valor(bd, "SELECT NombreMaterial FROM MatIdioma WHERE idMaterial = " & id).ToString)
            Assert.Equal("Boca d'acer", BaseDatosPruebas.Valor(bd, "SELECT Descripcion FROM MatEspecificacion WHERE idMaterial = " & id).ToString)
        Next
    End Sub
End Class
