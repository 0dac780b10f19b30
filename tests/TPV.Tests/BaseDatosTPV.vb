' Databases TPVTEST_CD / TPVTEST_CS (../Comun/BaseDatos.vb) with what the point of sale (PRETPV) reads and writes:
' the program's own scripts 001_Empresa.sql, 005_Maestros.sql, 111_AlbaranVenta.sql and 110_TPV.sql, the POS's menu entry, by which
' its load finds itself, and a shift opened today with its till.
Public Class BaseDatosTPV
    Inherits BaseDatosPruebas

    Public Sub New()
        MyBase.New("TPVTEST_CD", "TPVTEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        For Each guion As String In {"001_Empresa.sql", "005_Maestros.sql", "111_AlbaranVenta.sql", "110_TPV.sql"}
            Using s As Stream = GetType(BaseDatosTPV).Assembly.GetManifestResourceStream(guion)
                EjecutarScript(BDDatos, New StreamReader(s).ReadToEnd)
            End Using
        Next
        Ejecutar(BDSeguridad, "CREATE TABLE CfgCampo (idCfgCampo int NOT NULL PRIMARY KEY, NombreInterno nvarchar(200) NULL)")
        Ejecutar(BDSeguridad, "INSERT INTO CfgCampo VALUES (11000, 'PRETPV.AlVenta_F_TPV')")
        Ejecutar("INSERT INTO TPVApeCie VALUES (11001, 1, '" & Format(Today, "dd/MM/yyyy") & "', '09:00', 11000)")
        Ejecutar("INSERT INTO TPVDiario VALUES (11004, '" & Format(Today, "dd/MM/yyyy") & "', '09:00', 11000, 0, 0, 0, 0, 0, 0, 0, 'ENTRADA DE APERTURA', 300, -1, 1, 11001, -1, -1)")
        Ejecutar("INSERT INTO TPVCaja VALUES (11001, '" & Format(Today, "dd/MM/yyyy") & "', '09:00', 300, 0, 0, 300, 0, 0, 0)")
    End Sub

    Public Function Numero(ByVal sql As String) As Double
        Return CDbl(Consultar(sql).Rows(0)(0))
    End Function
End Class
