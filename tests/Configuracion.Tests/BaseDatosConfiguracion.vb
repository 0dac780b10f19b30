' Databases PRUEBA_CONFIG_CD / PRUEBA_CONFIG_CS (../Comun/BaseDatos.vb), loaded from the program's own scripts of
' database/, plus a second group with one user, a department whose id is not its place in the list, and a document
' table that takes its numbers from a counter.
Public Class BaseDatosConfiguracion
    Inherits BaseDatosPruebas

    Public Sub New()
        MyBase.New("PRUEBA_CONFIG_CD", "PRUEBA_CONFIG_CS")
    End Sub

    Protected Overrides Sub Preparar()
        For Each par In {({BDDatos, "CODE_DESARROLLO_CD"}), ({BDSeguridad, "CODE_DESARROLLO_CS"})}
            For Each script As String In Directory.GetFiles(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "database", par(1))), "*.sql").OrderBy(Function(f) f)
                EjecutarScript(par(0), File.ReadAllText(script))
            Next
        Next
        Ejecutar(BDSeguridad, "INSERT INTO CfgUsuario (idCfgUsuario, Usuario, Password, idPersonal, Nick) VALUES (2, 'ventas1', 'v1', 1, 'VEN')")
        Ejecutar(BDSeguridad, "INSERT INTO CfgGrupo (idCfgGrupo, Nombre, idTipDepartamento) VALUES (2, 'COMERCIAL', 2)")
        Ejecutar(BDSeguridad, "INSERT INTO CfgRUsuGru (idCfgRUsuGru, idCfgGrupo, idCfgUsuario) VALUES (2, 2, 2)")
        Ejecutar("INSERT INTO TipDepartamento (idTipDepartamento, desTipDepartamento) VALUES (7, 'Calidad')")
        Ejecutar("CREATE TABLE DocPrueba (idDocPrueba INT NOT NULL PRIMARY KEY, NumOficial NVARCHAR(50) NULL, idCfgContador INT NULL)")
    End Sub
End Class
