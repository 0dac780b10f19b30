''' <summary>
''' Búsqueda de clientes del TPV (btnBuscarClientes): nombre, razón social y NIF, filtrando por lo que se escribe.
''' </summary>
Public Class frmTPVCliente
    Inherits PREHerramientaBuscarAG.frmBuscar

    Public Sub New()
        MyBase.New(TipoCarga.Directo, "SELECT idCliente, Nombre, RazonSocial FROM Cliente WHERE Activo = 1", "Clientes", "Cliente")
    End Sub

End Class
