' Sales kits (095 frmGenerarKitVenta, from the articles list's tools menu): a component added to the kit's structure
' (MatEstructura), the kit refused while its data is missing, then created as an article with its annex and warehouse.
Public Class KitsTests
    Implements IClassFixture(Of BaseDatosArticulos)

    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    <Fact>
    Public Sub ElKitSeCreaConSuComponente()
        Using avisos As New Mensajes
            Using f As New PREGenerarKitVenta.frmGenerarKitVenta
                f.Show()
                Dim caja = Function(nombre As String) f.Controls.Find(nombre, True).Single()
                caja("TxTmaterialid_C").Text = "2"
                caja("TxTmaterialnom_C").Text = "Tornillo M8"
                caja("TxTCantidad_C").Text = "4"
                CType(caja("BtnAñadir"), Button).PerformClick()
                CType(caja("TBtnCrear"), Button).PerformClick()
                Assert.Contains(avisos.Textos, Function(t) t.StartsWith("Crear Kit Venta") AndAlso t.Contains("nombre del kit"))

                caja("NombreKitVenta").Text = "Kit tornilleria"
                caja("txtidtipo").Text = "1"
                caja("txtidfam").Text = "1"
                caja("TxTidalmacen").Text = "1"
                CType(caja("cmbiva"), ComboBox).SelectedIndex = 1
                CType(caja("TBtnCrear"), Button).PerformClick()
            End Using
        End Using
        Dim kit As Integer = CInt(mBD.Valor("SELECT idMaterial FROM Material WHERE Descripcion = 'Kit tornilleria'"))
        Assert.True(CBool(mBD.Valor("SELECT KitVenta FROM Material WHERE idMaterial = " & kit)))
        Assert.Equal(4.0, CDbl(mBD.Valor("SELECT Cantidad FROM MatEstructura WHERE idMaterial = " & kit & " AND idKitVenta = 2")))
        Assert.Equal(1, CInt(mBD.Valor("SELECT COUNT(*) FROM MatAlmacen WHERE idMaterial = " & kit)))
    End Sub
End Class
