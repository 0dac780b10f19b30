' Databases RESIDENCIATEST_CD / RESIDENCIATEST_CS (../Comun/BaseDatos.vb) with the program's own scripts
' database/CODE_DESARROLLO_CD/005_Maestros.sql, 001_Empresa.sql (the company and the lists' queries), 080_Personal.sql (its
' TipDomicilio) and 090_Residencia.sql, and
' the user's permission table with this area's menu entries.
Public Class BaseDatosResidencia
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "RESIDENCIATEST_CD"
    Public Const TablaSeguridad As String = "SegResidenciaTest"

    Public Sub New()
        MyBase.New(BaseDatos, "RESIDENCIATEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Ejecutar("CREATE TABLE CfgInforme (idCfgInforme int NOT NULL PRIMARY KEY, idCfgCampo int NULL, NombreInterno nvarchar(100) NULL, NombreExterno nvarchar(100) NULL, RutaInforme nvarchar(200) NULL, SQLValido nvarchar(200) NULL, NCopias int NULL, VistaPrevia bit NULL, idCfgTipInforme int NULL)")
        ' The array order is the run order, so masters come before company, personnel and
        ' residence data, and the security script comes before the menu script.
        For Each guion As String In {"005_Maestros.sql", "001_Empresa.sql", "080_Personal.sql", "090_Residencia.sql", "001_Seguridad.sql", "090_MenuResidencia.sql"}
            Using s As Stream = GetType(BaseDatosResidencia).Assembly.GetManifestResourceStream(guion)
                ' A script whose name contains Menu or Seguridad runs on the security database and
                ' the rest on the data database, so 090_MenuResidencia.sql goes to BDSeguridad; a
                ' resource not embedded under that bare name gives Nothing, and the reader then
                ' throws.
                EjecutarScript(If(guion.Contains("Menu") OrElse guion.Contains("Seguridad"), BDSeguridad, BDDatos), New StreamReader(s).ReadToEnd)
            End Using
        Next
        ' One row per menu entry; the six bit columns are its Ver, Crear, Modificar, Eliminar,
        ' Imprimir and Exportar rights.
        Ejecutar("CREATE TABLE " & TablaSeguridad & " (idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), idCfgCampoPadre int, idCfgTipoCampo int, Orden int, Ver bit, Crear bit, Modificar bit, Eliminar bit, Imprimir bit, Exportar bit)")
        ' The tree is built through idCfgCampoPadre: 9010 and 9060 hang from 12, 9011 from 9010,
        ' and 9061 and 9063 from 9060.
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (9010, 'opEquiMedic_T_General', 'Equipos médicos', 12, 2, 2, 1, 1, 1, 1, 1, 1)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (9011, 'equcomprobacion', 'Comprobación equipo', 9010, 4, 1, 1, 1, 1, 1, 1, 1)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (9060, 'opUsuario_T_General', 'Usuarios servicios sociales', 12, 5, 6, 1, 1, 1, 1, 1, 1)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (9061, 'usuacogida', 'Acogida', 9060, 4, 1, 1, 1, 1, 1, 1, 1)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (9063, 'usucurso', 'Cursos', 9060, 4, 3, 1, 1, 1, 1, 1, 1)")
        ' Entries 9081 to 9094 are copied from CfgCampo in the security database with all six
        ' rights set to 1; the three-part name needs both databases on the same server.
        Ejecutar("INSERT INTO " & TablaSeguridad & " SELECT idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden, 1, 1, 1, 1, 1, 1 FROM " & BDSeguridad & ".dbo.CfgCampo WHERE idCfgCampo BETWEEN 9081 AND 9094")
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad() As DataTable
        ' The table is read anew on each call, so rows a test adds or changes are seen by the next
        ' form loaded.
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        ' The table carries the security table's name, as the one the main window passes does.
        dt.TableName = TablaSeguridad
        Return dt
    End Function

    Public Shared Function Leer(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Return Valor(BaseDatos, sql, valores)
    End Function
End Class

''' <summary>
''' Binds the collection name the test classes use to a single BaseDatosResidencia built once for
''' all of them; tests in one xUnit collection do not run in parallel.
''' </summary>
<CollectionDefinition("BaseDatosResidencia")>
Public Class ColeccionBaseDatosResidencia
    Implements ICollectionFixture(Of BaseDatosResidencia)
End Class

Public Module Pantallas
    ''' <summary>Runs a screen's event handler as the click on its button does.</summary>
    Public Sub Pulsar(ByVal f As Form, ByVal manejador As String)
        ' Only non-public instance methods are searched, so a misspelled handler name gives
        ' Nothing and fails on Invoke; the form itself is passed as the sender.
        f.GetType.GetMethod(manejador, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub
End Module

Public Module Fichas
    ''' <summary>Opens record id of a record form as the main window does from its list (Modificar).</summary>
    Public Function AbrirFicha(Of T As PREFormFicha.FormFicha)(ByVal ficha As T, ByVal bd As BaseDatosResidencia, ByVal id As Integer) As T
        ' The state and id are set before CargaFormulario, so the form loads the record id for
        ' editing.
        ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
        ficha.idTabla = id
        ficha.CargaFormulario(bd.Seguridad(), 1)
        ficha.Show()
        ' Queued window messages are processed before the caller reads the form's controls.
        Application.DoEvents()
        Return ficha
    End Function
End Module
