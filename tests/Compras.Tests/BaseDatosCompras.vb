' Databases COMPRAS_CD / COMPRAS_CS (../Comun/BaseDatos.vb) loaded with the program's own scripts of database/ that
' the purchases read (company, payment terms and parameters, the supplier search, shared tables, purchases; security and the menu).
Public Class BaseDatosCompras
    Inherits BaseDatosPruebas

    Public Sub New()
        MyBase.New("COMPRAS_CD", "COMPRAS_CS")
    End Sub

    Protected Overrides Sub Preparar()
        For Each script As String In {"CD.001_Empresa.sql", "CD.002_Pantallas.sql", "CD.003_Financiero.sql", "CD.005_Maestros.sql", "CD.040_Compras.sql"}
            EjecutarScript(BDDatos, Recurso(script))
        Next
        ' The purchase orders' annex: the first batch of 012_PedidoCompra.sql (the rest is for the orders from sales).
        EjecutarScript(BDDatos, Recurso("CD.012_PedidoCompra.sql").Split({vbLf & "GO" & vbLf}, StringSplitOptions.None)(0))
        For Each script As String In {"CS.001_Seguridad.sql", "CS.005_Grupos.sql", "CS.040_MenuCompras.sql"}
            EjecutarScript(BDSeguridad, Recurso(script))
        Next
        ' The user's permission table (pControlUsuario's): every purchases' entry with every permission.
        Ejecutar("CREATE TABLE " & TablaSeguridad & " (idCfgCampo int, NombreInterno nvarchar(200), NombreExterno nvarchar(200), idCfgCampoPadre int, idCfgTipoCampo int, Orden int, NombreEnsamblado nvarchar(200), idCfgTipoFicha int, CargaTabla bit, Ver bit, Crear bit, Modificar bit, Eliminar bit, Imprimir bit, Exportar bit)")
        Dim campos As New DataTable
        Using da As New SqlClient.SqlDataAdapter("SELECT idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden FROM CfgCampo WHERE idCfgCampo BETWEEN 4000 AND 4099", "Data Source=" & Servidor & ";Initial Catalog=" & BDSeguridad & ";User ID=sa;Password=desarrollo")
            da.Fill(campos)
        End Using
        For Each c As DataRow In campos.Rows
            Ejecutar("INSERT INTO " & TablaSeguridad & " (idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden, Ver, Crear, Modificar, Eliminar, Imprimir, Exportar) VALUES (" & c(0).ToString & ", '" & c(1).ToString & "', '" & c(2).ToString & "', " & c(3).ToString & ", " & c(4).ToString & ", " & c(5).ToString & ", 1, 1, 1, 1, 1, 1)")
        Next
    End Sub

    Public Const TablaSeguridad As String = "SegComprasTest"

    Private Shared Function Recurso(ByVal nombre As String) As String
        Using s As Stream = GetType(BaseDatosCompras).Assembly.GetManifestResourceStream(nombre)
            Return New StreamReader(s).ReadToEnd
        End Using
    End Function

    ''' <summary>The permission table as the main window hands it to the screens.</summary>
    Public Function Seguridad() As DataTable
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function
End Class

<CollectionDefinition("BaseDatosCompras")>
Public Class ColeccionBaseDatosCompras
    Implements ICollectionFixture(Of BaseDatosCompras)
End Class
