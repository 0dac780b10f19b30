' Databases PRUEBA_VENTAS_CD / PRUEBA_VENTAS_CS (../Comun/BaseDatos.vb) holding the program's own data scripts
' (database/CODE_DESARROLLO_CD, the company's, the shared tables', the sales ones and the customers' 030), and the
' permission table the main window hands to the sales screens.
Public Class BaseDatosVentas
    Inherits BaseDatosPruebas

    ''' <summary>
    ''' Name of the permission table. Preparar creates and fills it, and Seguridad reads it back.
    ''' </summary>
    Public Const TablaSeguridad As String = "SegVentasTest"

    Public Sub New()
        ' Unlike BaseDatosPrueba, no script resource name is passed here.
        MyBase.New("PRUEBA_VENTAS_CD", "PRUEBA_VENTAS_CS")
    End Sub

    Protected Overrides Sub Preparar()
        ' Resources run in name order, so 00… scripts come before 01… ones and before
        ' 030_Cobros.sql. Every other embedded resource is skipped.
        For Each script As String In GetType(BaseDatosVentas).Assembly.GetManifestResourceNames().OrderBy(Function(n) n)
            If script.StartsWith("00") OrElse script.StartsWith("01") OrElse script = "030_Cobros.sql" Then
                Using s As Stream = GetType(BaseDatosVentas).Assembly.GetManifestResourceStream(script)
                    ' Each script is read whole and executed against the data database.
                    EjecutarScript(BDDatos, New StreamReader(s).ReadToEnd)
                End Using
            End If
        Next
        ' The security database gets one admin user with id 1. Its field table gets two entries,
        ' 1040 and 4010.
        Ejecutar(BDSeguridad, "CREATE TABLE CfgUsuario (idCfgUsuario int NOT NULL PRIMARY KEY, Usuario nvarchar(50), Password nvarchar(50), idPersonal int, Nick nvarchar(50))")
        Ejecutar(BDSeguridad, "INSERT INTO CfgUsuario VALUES (1, 'admin', 'admin', 1, 'admin')")
        Ejecutar(BDSeguridad, "CREATE TABLE CfgCampo (idCfgCampo int NOT NULL PRIMARY KEY, NombreInterno nvarchar(200))")
        Ejecutar(BDSeguridad, "INSERT INTO CfgCampo VALUES (1040, 'opAlVenta_T_General')")
        Ejecutar(BDSeguridad, "INSERT INTO CfgCampo VALUES (4010, 'opPedCompra_T_General')")
        Ejecutar("CREATE TABLE " & TablaSeguridad & " (idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), idCfgCampoPadre int, idCfgTipoCampo int, Orden int, Ver bit, Crear bit, Modificar bit, Eliminar bit, Imprimir bit, Exportar bit)")
        ' Each row gives id, internal name, shown name, parent, type and order. 1001 and 1011 hang
        ' under 1000 and 1010, and the six trailing 1s grant every right from Ver to Exportar.
        For Each fila As String In {"1000, 'opPresupuesto_T_General', 'Presupuestos', 2, 5, 1", "1001, 'prelinea', 'Lineas', 1000, 4, 1",
                                    "1010, 'opPedVenta_T_General', 'Pedidos de venta', 2, 5, 2", "1011, 'pedventalinea', 'Lineas', 1010, 4, 1"}
            Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (" & fila & ", 1, 1, 1, 1, 1, 1)")
        Next
    End Sub

    ''' <summary>The permission table as the main window hands it to the screens.</summary>
    Public Function Seguridad() As DataTable
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        ' The returned DataTable carries the table's own name, SegVentasTest.
        dt.TableName = TablaSeguridad
        Return dt
    End Function

    Public Overloads Function Valor(ByVal sql As String) As Object
        ' The SQL always runs against the data database.
        Return BaseDatosPruebas.Valor(BDDatos, sql)
    End Function
End Class

''' <summary>
''' Under xUnit, test classes marked Collection("BaseDatosVentas") share one BaseDatosVentas
''' instance.
''' </summary>
<CollectionDefinition("BaseDatosVentas")>
Public Class ColeccionBaseDatosVentas
    Implements ICollectionFixture(Of BaseDatosVentas)
End Class
