' Databases FINANCIEROTEST_CD / FINANCIEROTEST_CS (../Comun/BaseDatos.vb) with what the ofertas recibidas ficha
' (PREOftRecibida's OftRecibida_F_General, on PREFormFichaFinanciero's FormFichaFinanciero) reads and writes: the program's own script
' database/CODE_DESARROLLO_CD/005_Maestros.sql and 003_Financiero.sql, and the company row and permission table it starts from.
Public Class BaseDatosFinanciero
    Inherits BaseDatosPruebas

    Public Const TablaSeguridad As String = "SegFinancieroTest"

    Public Sub New()
        MyBase.New("FINANCIEROTEST_CD", "FINANCIEROTEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Ejecutar("CREATE TABLE Consulta (idConsulta int NOT NULL PRIMARY KEY, idUsuario int NULL, NombreForm nvarchar(200) NULL, NombreConsulta nvarchar(200) NULL, Predefinida bit NULL)")
        Ejecutar("CREATE TABLE CfgEmpresa (idCfgEmpresa int NOT NULL PRIMARY KEY, DecimalesVenta int NULL, DecimalesCompra int NULL)")
        Ejecutar("INSERT INTO CfgEmpresa VALUES (1, 2, 2)")
        Ejecutar("CREATE TABLE CfgInforme (idCfgInforme int, idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), RutaInforme nvarchar(200))")
        Ejecutar("CREATE TABLE CfgParametro (idCfgParametro int NOT NULL PRIMARY KEY, nomParametro nvarchar(50), Valor nvarchar(50), RefParametro nvarchar(50))")
        For Each guion As String In {"005_Maestros.sql", "003_Financiero.sql"}
            Using s As Stream = GetType(BaseDatosFinanciero).Assembly.GetManifestResourceStream(guion)
                EjecutarScript(BDDatos, New StreamReader(s).ReadToEnd)
            End Using
        Next
        ' The user's permission table: the list's menu entry and, under it, the lines (type 4).
        Ejecutar("CREATE TABLE " & TablaSeguridad & " (idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), idCfgCampoPadre int, idCfgTipoCampo int, Orden int, Ver bit, Crear bit, Modificar bit, Eliminar bit, Imprimir bit, Exportar bit)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (40, 'opOftRecibida_T_General', 'Ofertas recibidas', 0, 5, 4, 1, 1, 1, 1, 1, 1)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (41, 'oftlinea', 'Lineas', 40, 4, 1, 1, 1, 1, 1, 1, 1)")
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad() As DataTable
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function
End Class
