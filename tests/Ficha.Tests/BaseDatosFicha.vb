' Databases FICHATEST_CD / FICHATEST_CS on the SQL Server stand-in (stubs/SqlServer/up.sh) with what the
' condiciones de pago ficha (016 CnPago_F_General) and the parámetros ficha (006 CfgParametro_F_General) read and write, and gest_bd.cfg beside the assemblies
' pointing at them. The previous gest_bd.cfg is put back when the tests end.
Public Class BaseDatosFicha
    Implements IDisposable

    Public Const Servidor As String = "127.0.0.1,14330"
    Public Const BDDatos As String = "FICHATEST_CD"
    Public Const BDSeguridad As String = "FICHATEST_CS"
    Public Const TablaSeguridad As String = "SegFichaTest"

    Private ReadOnly mRutaCfg As String
    Private ReadOnly mCfgAnterior As String

    Public Sub New()
        mRutaCfg = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gest_bd.cfg")
        mCfgAnterior = If(File.Exists(mRutaCfg), File.ReadAllText(mRutaCfg), Nothing)
        File.WriteAllLines(mRutaCfg, {Servidor, BDDatos, BDSeguridad})
        Try
            Dim master As New DATConSQLServer.ConexionSQLSERVER(Servidor, "master", "master")
            For Each bd As String In {BDDatos, BDSeguridad}
                master.EjecutarSQL("IF DB_ID('" & bd & "') IS NOT NULL DROP DATABASE " & bd)
                master.EjecutarSQL("CREATE DATABASE " & bd)
            Next

            Dim datos As New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad)
            datos.EjecutarSQL("CREATE TABLE CnPago (idCnPago int NOT NULL PRIMARY KEY, Descripcion nvarchar(100) NULL, DtoProntoPago float NULL, RecargoFinanciero float NULL)")
            datos.EjecutarSQL("CREATE TABLE TipPeriodo (idTipPeriodo int NOT NULL PRIMARY KEY, desTipPeriodo nvarchar(50) NULL)")
            datos.EjecutarSQL("CREATE TABLE CnPPeriodo (idCnPPeriodo int NOT NULL PRIMARY KEY, idCnPago int NULL, Fecha datetime NULL, idTipPeriodo int NULL, Porcentaje float NULL)")
            datos.EjecutarSQL("INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo) VALUES (0, '')")
            datos.EjecutarSQL("INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo) VALUES (1, 'Dias')")
            ' P<Formulario>: the rows of each related table (@caso) of the record @<Tabla>.
            datos.EjecutarSQL("CREATE PROCEDURE PCnPago_F_General @CnPago int, @caso nvarchar(50) AS" & vbCrLf &
                              "IF @caso = 'cnpperiodo'" & vbCrLf &
                              "    SELECT CnPPeriodo.idCnPPeriodo, CnPPeriodo.idCnPago, CnPPeriodo.Fecha, CnPPeriodo.idTipPeriodo, CnPPeriodo.Porcentaje, TipPeriodo.desTipPeriodo" & vbCrLf &
                              "    FROM CnPPeriodo LEFT OUTER JOIN TipPeriodo ON CnPPeriodo.idTipPeriodo = TipPeriodo.idTipPeriodo" & vbCrLf &
                              "    WHERE CnPPeriodo.idCnPago = @CnPago ORDER BY CnPPeriodo.idCnPPeriodo")
            ' The user's permission table (what pControlUsuario builds from CfgCampo): the list's menu
            ' entry and, under it, the related table cnpperiodo (type 4).
            datos.EjecutarSQL("CREATE TABLE " & TablaSeguridad & " (idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), idCfgCampoPadre int, idCfgTipoCampo int, Orden int, Ver bit, Crear bit, Modificar bit, Eliminar bit, Imprimir bit, Exportar bit)")
            datos.EjecutarSQL("INSERT INTO " & TablaSeguridad & " VALUES (10, 'opCnPago_T_General', 'Condiciones de pago', 0, 5, 1, 1, 1, 1, 1, 1, 1)")
            datos.EjecutarSQL("INSERT INTO " & TablaSeguridad & " VALUES (11, 'cnpperiodo', 'Periodos', 10, 4, 1, 1, 1, 1, 1, 1, 1)")
            datos.EjecutarSQL("CREATE TABLE TipParametro (idTipParametro int NOT NULL PRIMARY KEY, desTipParametro nvarchar(50) NULL)")
            ' A new record's combo reads the description of id 0 (NEGFichas.CargarCombo), so each Tip table has that row.
            datos.EjecutarSQL("INSERT INTO TipParametro (idTipParametro, desTipParametro) VALUES (0, '')")
            datos.EjecutarSQL("INSERT INTO TipParametro (idTipParametro, desTipParametro) VALUES (1, 'General')")
            datos.EjecutarSQL("CREATE TABLE CfgParametro (idCfgParametro int NOT NULL PRIMARY KEY, idCfgCampo int NULL, desCfgCampo nvarchar(100) NULL, idTipParametro int NULL, nomParametro nvarchar(50) NULL, Valor nvarchar(50) NULL, RefParametro nvarchar(50) NULL)")
            datos.EjecutarSQL("INSERT INTO " & TablaSeguridad & " VALUES (20, 'opCfgParametro_T_General', 'Parametros', 0, 5, 2, 1, 1, 1, 1, 1, 1)")
            datos.EjecutarSQL("CREATE TABLE CfgInforme (idCfgInforme int, idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), RutaInforme nvarchar(200))")
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad(Optional ByVal crearPeriodos As Boolean = True) As DataTable
        Dim datos As New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad)
        datos.EjecutarSQL("UPDATE " & TablaSeguridad & " SET Crear = " & If(crearPeriodos, "1", "0") & " WHERE NombreInterno = 'cnpperiodo'")
        Dim dt As DataTable = datos.CargarDataTable("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function

    Public Function Consultar(ByVal sql As String) As DataTable
        Return New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad).CargarDataTable(sql)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If mCfgAnterior Is Nothing Then File.Delete(mRutaCfg) Else File.WriteAllText(mRutaCfg, mCfgAnterior)
    End Sub
End Class
