''' <summary>
''' Agenda messages (064 NEGAgenda, called by the record forms and the agenda): a change on a configured menu entry
''' becomes an agenda entry for the users told of it, dated by the related record less the days of warning, and is
''' removed with its record; a direct message reaches the addressee and its owner.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class AgendaTests

    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub AvisoDeUnCambioLlegaALosUsuariosYSeBorraConSuRegistro()
        BaseDatosPruebas.Ejecutar(mBD.BDSeguridad, "INSERT INTO CfgUsuario VALUES (2, 'recepcion', 'r', 9000, 'REC')")
        BaseDatosPruebas.Ejecutar(mBD.BDSeguridad, "INSERT INTO CfgAgenda VALUES (1, 1, 9050, 'Nueva cita de fisioterapia')")
        BaseDatosPruebas.Ejecutar(mBD.BDSeguridad, "INSERT INTO CfgAgeEnvio VALUES (1, 1, 2)")
        EnHiloUI(Sub()
                     Dim agenda As New NEGAgenda.General
                     agenda.EnviarMensajes(9050, 1, 1, 1, "AgeCita", "AgeCita_F_General")
                     Dim entrada As DataRow = mBD.Consultar("SELECT idAgeDiario, Descripcion, Fecha FROM AgeDiario WHERE NomTablaRel = 'AgeCita' AND idTablaRel = 1").Rows.Cast(Of DataRow).Single()
                     Assert.Equal("Nueva cita de fisioterapia", entrada("Descripcion"))
                     Assert.Equal(New Date(2026, 12, 13), CDate(entrada("Fecha")))
                     Dim avisados = mBD.Consultar("SELECT idPersonal, Propietario FROM RLAgePer WHERE idAgeDiario = @p0 ORDER BY idPersonal", entrada("idAgeDiario")).Rows.Cast(Of DataRow)
                     Assert.Equal({"1:True", "9000:False"}, avisados.Select(Function(r) r("idPersonal").ToString & ":" & CBool(r("Propietario")).ToString).ToArray())

                     agenda.EliminarMensajes(1, "AgeCita")
                     Assert.Equal(0, mBD.Consultar("SELECT idAgeDiario FROM AgeDiario WHERE NomTablaRel = 'AgeCita'").Rows.Count)
                 End Sub)
    End Sub

End Class
