' The dialogs of the articles list's tools menu and the serials' dialog: batches (002 frmGenerarPartida: the next
' batch number, an article added to the batch being made, the batch generated with the dialog's date, quantity,
' supplier and type); sales kits (095 frmGenerarKitVenta: a component added to the kit's structure, the kit refused
' while its data is missing, then created as an article with its annex and warehouse); serial numbers (100 FrmNSerie
' as the stock regularisation opens it: a new serial assigned, one the article already has refused).
Imports System.Reflection

Public Class HerramientasTests
    Implements IClassFixture(Of BaseDatosArticulos)

    Private ReadOnly mBD As BaseDatosArticulos

    Public Sub New(ByVal bd As BaseDatosArticulos)
        mBD = bd
    End Sub

    Private Shared Sub Llamar(ByVal f As Form, ByVal metodo As String, ParamArray ByVal args() As Object)
        f.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    <Fact>
    Public Sub UnArticuloAnadidoRecibeLaPartidaSiguiente()
        EnHiloUI(Sub()
                     Using f As New PREGenerarPartida.frmGenerarPartida
                         f.Show()
                         Application.DoEvents()
                         Assert.Equal("102", f.Controls.Find("TxTnumpartida", True).Single().Text)

                         Llamar(f, "AñadirMaterialAdvancedGrid", 3)
                         f.Controls.Find("TxTfecha", True).Single().Text = "14/12/2026"
                         f.Controls.Find("TxTcantidad", True).Single().Text = "40"
                         f.Controls.Find("proveedortaller_0", True).Single().Text = "2"
                         f.Controls.Find("mtrtipo_1", True).Single().Text = "2"
                         Llamar(f, "GenerarPartidas")
                     End Using
                     Dim fila As DataRow = mBD.Consultar("SELECT NumPartida, Cantidad, idProveedor, idMtrTipo FROM MatPartida WHERE idMaterial = 3").Rows(0)
                     Assert.Equal("102", fila("NumPartida").ToString)
                     Assert.Equal(40.0, CDbl(fila("Cantidad")))
                     Assert.Equal(2, CInt(fila("idProveedor")))
                 End Sub)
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
