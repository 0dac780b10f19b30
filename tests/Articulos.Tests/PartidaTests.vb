' Batches (002 frmGenerarPartida, from the articles list's tools menu): the next batch number, an article added to
' the batch being made, the batch generated for it with the dialog's date, quantity, supplier and type.
Imports System.Reflection

Public Class PartidaTests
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
End Class
