' Databases PRUEBA_ALBARANES_CD / _CS (../Comun/BaseDatos.vb) loaded with the program's own scripts of database/,
' in name order as the stand-in loads them, and the administrator's permission table the main window hands to a
' record form, made from the menu rows.
Public Class BaseDatosAlbaranes
    Inherits BaseDatosPruebas

    Public Const Datos As String = "PRUEBA_ALBARANES_CD"
    Public Const TablaSeguridad As String = "SegAlbaranesTest"

    Public Sub New()
        MyBase.New(Datos, "PRUEBA_ALBARANES_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Dim ensamblado = GetType(BaseDatosAlbaranes).Assembly
        For Each recurso As String In ensamblado.GetManifestResourceNames().OrderBy(Function(n) n, StringComparer.Ordinal)
            Using s As Stream = ensamblado.GetManifestResourceStream(recurso)
                EjecutarScript(If(recurso.StartsWith("CS."), BDSeguridad, BDDatos), New StreamReader(s).ReadToEnd)
            End Using
        Next
        Ejecutar("SELECT idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden, NombreEnsamblado, idCfgTipoFicha, CargaTabla, " &
                 "CAST(1 AS BIT) AS Ver, CAST(1 AS BIT) AS Crear, CAST(1 AS BIT) AS Modificar, CAST(1 AS BIT) AS Eliminar, CAST(1 AS BIT) AS Imprimir, CAST(1 AS BIT) AS Exportar " &
                 "INTO " & TablaSeguridad & " FROM " & BDSeguridad & ".dbo.CfgCampo")
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario (named after its table).</summary>
    Public Function Seguridad() As DataTable
        Seguridad = Consultar("SELECT * FROM " & TablaSeguridad)
        Seguridad.TableName = TablaSeguridad
    End Function

    Public Shared Function Numero(ByVal sql As String) As Double
        Return CDbl(Valor(Datos, sql))
    End Function
End Class

<CollectionDefinition("BaseDatosAlbaranes")>
Public Class ColeccionBaseDatosAlbaranes
    Implements ICollectionFixture(Of BaseDatosAlbaranes)
End Class
