''' <summary>
''' The article's searches on its tabs: the batch's workshop supplier and material type (matpartida), the kit's article
''' (matestructura) and the size with its group (mattalcol).
''' </summary>
Partial Public Class MaterialTests

    <Fact>
    Public Sub LaPartidaTomaElProveedorDelTallerYElTipo()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(1)
                     ' Opens the matpartida tab by table name and caption and edits its current
                     ' row; the database check below reads batch 1.
                     GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing).Invoke(ficha, {"matpartida", "Partidas"})
                     ficha.editarRelacion()
                     Elegir(ficha, "Btnproveedortaller", 2)
                     Elegir(ficha, "BtnmtrtipoPartidas", 2)
                     ' After the two Elegir calls with 2, the boxes are expected to show that
                     ' supplier's name and that type's name.
                     Assert.Equal("Ferreteria Sur S.A.", Caja(ficha, "proveedortaller_1").Text)
                     Assert.Equal("Herramienta", Caja(ficha, "mtrtipo_2").Text)
                     ficha.GrabarRelacion()
                     ficha.Close()
                 End Sub)
        ' Read after Close: both the supplier id and the type id saved on batch 1 must be 2.
        Dim fila As DataRow = mBD.Consultar("SELECT idProveedor, idMtrTipo FROM MatPartida WHERE idMatPartida = 1").Rows(0)
        Assert.Equal(2, CInt(fila("idProveedor")))
        Assert.Equal(2, CInt(fila("idMtrTipo")))
    End Sub

    <Fact>
    Public Sub ElKitYLaTallaTomanLoBuscado()
        EnHiloUI(Sub()
                     Dim ficha = Abrir(1)
                     Dim pestana = GetType(PREFormFicha.FormFicha).GetMethod("Metodo_TDBGridBTN_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(String), GetType(String)}, Nothing)
                     pestana.Invoke(ficha, {"matestructura", "Estructura"})
                     ' A new kit row; after Elegir with 2, the boxes are expected to show "2" and
                     ' the description "Tornillo M8".
                     ficha.NuevaRelacion()
                     Elegir(ficha, "BtnKitVenta", 2)
                     Assert.Equal("2", Caja(ficha, "txtmatestructura_2").Text)
                     Assert.Equal("Tornillo M8", Caja(ficha, "txtmatestructura_4").Text)
                     ' Cancelling the kit row leaves nothing pending before the tab changes to
                     ' mattalcol.
                     ficha.CancelarRelacion()
                     pestana.Invoke(ficha, {"mattalcol", "Talla y Color"})
                     ficha.NuevaRelacion()
                     ' A new size row; after Elegir with 1, talla_1 is expected to show the size
                     ' and talla_2 its group.
                     Elegir(ficha, "BtnTalla", 1)
                     Assert.Equal("M6", Caja(ficha, "talla_1").Text)
                     Assert.Equal("Metricas", Caja(ficha, "talla_2").Text)
                     ficha.Close()
                 End Sub)
    End Sub

End Class
