' Databases FICHATEST_CD / FICHATEST_CS (../Comun/BaseDatos.vb) with what the condiciones de pago ficha
' (PRECnPago's CnPago_F_General) and the parámetros ficha (PREParametros' CfgParametro_F_General) read and write.
Public Class BaseDatosFicha
    Inherits BaseDatosPruebas

    Public Const TablaSeguridad As String = "SegFichaTest"

    Public Sub New()
        MyBase.New("FICHATEST_CD", "FICHATEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Ejecutar("CREATE TABLE CnPago (idCnPago int NOT NULL PRIMARY KEY, Descripcion nvarchar(100) NULL, DtoProntoPago float NULL, RecargoFinanciero float NULL)")
        Ejecutar("CREATE TABLE TipPeriodo (idTipPeriodo int NOT NULL PRIMARY KEY, desTipPeriodo nvarchar(50) NULL)")
        Ejecutar("CREATE TABLE CnPPeriodo (idCnPPeriodo int NOT NULL PRIMARY KEY, idCnPago int NULL, Fecha datetime NULL, idTipPeriodo int NULL, Porcentaje float NULL)")
        Ejecutar("INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo) VALUES (0, '')")
        Ejecutar("INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo) VALUES (1, 'Dias')")
        ' P<Formulario>: the rows of each related table (@caso) of the record @<Tabla>.
        Ejecutar("CREATE PROCEDURE PCnPago_F_General @CnPago int, @caso nvarchar(50) AS" & vbCrLf &
                 "IF @caso = 'cnpperiodo'" & vbCrLf &
                 "    SELECT CnPPeriodo.idCnPPeriodo, CnPPeriodo.idCnPago, CnPPeriodo.Fecha, CnPPeriodo.idTipPeriodo, CnPPeriodo.Porcentaje, TipPeriodo.desTipPeriodo" & vbCrLf &
                 "    FROM CnPPeriodo LEFT OUTER JOIN TipPeriodo ON CnPPeriodo.idTipPeriodo = TipPeriodo.idTipPeriodo" & vbCrLf &
                 "    WHERE CnPPeriodo.idCnPago = @CnPago ORDER BY CnPPeriodo.idCnPPeriodo")
        ' The user's permission table (what pControlUsuario builds from CfgCampo): the list's menu
        ' entry and, under it, the related table cnpperiodo (type 4).
        Ejecutar("CREATE TABLE " & TablaSeguridad & " (idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), idCfgCampoPadre int, idCfgTipoCampo int, Orden int, Ver bit, Crear bit, Modificar bit, Eliminar bit, Imprimir bit, Exportar bit)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (10, 'opCnPago_T_General', 'Condiciones de pago', 0, 5, 1, 1, 1, 1, 1, 1, 1)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (11, 'cnpperiodo', 'Periodos', 10, 4, 1, 1, 1, 1, 1, 1, 1)")
        Ejecutar("CREATE TABLE TipParametro (idTipParametro int NOT NULL PRIMARY KEY, desTipParametro nvarchar(50) NULL)")
        ' A new record's combo reads the description of id 0 (NEGFichas.CargarCombo), so each Tip table has that row.
        Ejecutar("INSERT INTO TipParametro (idTipParametro, desTipParametro) VALUES (0, '')")
        Ejecutar("INSERT INTO TipParametro (idTipParametro, desTipParametro) VALUES (1, 'General')")
        Ejecutar("CREATE TABLE CfgParametro (idCfgParametro int NOT NULL PRIMARY KEY, idCfgCampo int NULL, desCfgCampo nvarchar(100) NULL, idTipParametro int NULL, nomParametro nvarchar(50) NULL, Valor nvarchar(50) NULL, RefParametro nvarchar(50) NULL)")
        Ejecutar("INSERT INTO " & TablaSeguridad & " VALUES (20, 'opCfgParametro_T_General', 'Parametros', 0, 5, 2, 1, 1, 1, 1, 1, 1)")
        Ejecutar("CREATE TABLE CfgInforme (idCfgInforme int, idCfgCampo int, NombreInterno nvarchar(100), NombreExterno nvarchar(100), RutaInforme nvarchar(200))")
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad(Optional ByVal crearPeriodos As Boolean = True) As DataTable
        Ejecutar("UPDATE " & TablaSeguridad & " SET Crear = " & If(crearPeriodos, "1", "0") & " WHERE NombreInterno = 'cnpperiodo'")
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function
End Class
