' Databases ARTICULOSTEST_CD / ARTICULOSTEST_CS (../Comun/BaseDatos.vb) loaded from the program's own scripts: the
' company (001), the shared masters (005) and the articles area (050), with its menu rows (050_MenuArticulos) and
' the administrators' permission table the main window hands to the forms. The sales and purchase documents whose
' lines name articles belong to other areas; a bare copy of the columns read here stands in Documentos.sql.
Public Class BaseDatosArticulos
    Inherits BaseDatosPruebas

    Public Const TablaSeguridad As String = "SegArticulosTest"

    ''' <summary>The second shop's data database (database/CODE_TIENDA2_CD), where CfgEmpSede 2 points.</summary>
    Public Const Tienda2 As String = "ARTICULOSTEST2_CD"

    Public Sub New()
        MyBase.New("ARTICULOSTEST_CD", "ARTICULOSTEST_CS")
    End Sub

    Public Overrides Sub Dispose()
        Ejecutar("master", "IF DB_ID('" & Tienda2 & "') IS NOT NULL DROP DATABASE " & Tienda2)
        MyBase.Dispose()
    End Sub

    Private Function Script(ByVal nombre As String) As String
        Using s As Stream = GetType(BaseDatosArticulos).Assembly.GetManifestResourceStream(nombre)
            Return New StreamReader(s).ReadToEnd
        End Using
    End Function

    Protected Overrides Sub Preparar()
        For Each nombre As String In {"001_Empresa.sql", "002_Pantallas.sql", "005_Maestros.sql", "050_Articulos.sql", "051_Movimientos.sql"}
            EjecutarScript(BDDatos, Script(nombre))
        Next
        EjecutarScript(BDDatos, Script("Articulos.Tests.Documentos.sql"))
        Ejecutar(BDSeguridad, "CREATE TABLE CfgCampo (idCfgCampo int NOT NULL PRIMARY KEY, NombreInterno nvarchar(200), NombreExterno nvarchar(200), Icono nvarchar(200), idCfgTipoCampo int, idCfgCampoPadre int, Orden int, Nivel int, NombreEnsamblado nvarchar(200), idCfgTipoFicha int, CargaTabla bit)")
        Ejecutar(BDSeguridad, "CREATE TABLE CfgRGruCam (idCfgGrupo int, idCfgCampo int, Crear bit, Modificar bit, Eliminar bit, Ver bit, Imprimir bit, Exportar bit)")
        EjecutarScript(BDSeguridad, Script("050_MenuArticulos.sql"))
        Ejecutar("master", "IF DB_ID('" & Tienda2 & "') IS NOT NULL DROP DATABASE " & Tienda2)
        Ejecutar("master", "CREATE DATABASE " & Tienda2)
        EjecutarScript(Tienda2, Script("005_Tienda2.sql"))
        EjecutarScript(Tienda2, Script("050_Tienda2.sql"))
        Ejecutar("UPDATE CfgEmpSede SET BBDDDatos = '" & Tienda2 & "', IP = '" & Servidor & "' WHERE idCfgEmpSede = 2")
        Ejecutar("SELECT CfgCampo.idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden, NombreEnsamblado, Ver, Crear, Modificar, Eliminar, Imprimir, Exportar INTO " & TablaSeguridad & " FROM " & BDSeguridad & ".dbo.CfgCampo CfgCampo INNER JOIN " & BDSeguridad & ".dbo.CfgRGruCam CfgRGruCam ON CfgCampo.idCfgCampo = CfgRGruCam.idCfgCampo")
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad() As DataTable
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function

    Public Overloads Function Valor(ByVal sql As String) As Object
        Return BaseDatosPruebas.Valor(BDDatos, sql)
    End Function
End Class
