''' <summary>
''' Los vales del TPV (btnVerVales) con su importe pendiente; el vale que se acepta pasa su importe pendiente al
''' importe de vale de la venta, con el que se cobra.
''' </summary>
Public Class frmTPVVale
    Inherits PREHerramientaBuscarAG.frmBuscar

    Private frmAlventaTPV As AlVenta_F_TPV

    Public Sub New(ByVal pfrmAlventaTPV As AlVenta_F_TPV)
        MyBase.New(TipoCarga.Directo, "SELECT idAlVentaTPVVale, NumOficial, Fecha, FechaCaduca, Importe, ImportePendiente, Usado, Cliente, DNI " & _
                   "FROM AlVentaTPVVale ORDER BY idAlVentaTPVVale DESC", "Vales", "AlVentaTPVVale")
        frmAlventaTPV = pfrmAlventaTPV
    End Sub

    Private Sub frmTPVVale_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If FilaADevolver IsNot Nothing Then frmAlventaTPV.txt_ImpVale.Text = FilaADevolver("ImportePendiente").ToString
    End Sub

End Class
