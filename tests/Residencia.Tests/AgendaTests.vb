''' <summary>
''' Agenda messages (NEGAgenda, called by the record forms and the agenda): a change on a configured menu entry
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

''' <summary>
''' An agenda entry's record form (EvdeLia's Agenda_F_Comunicacion, opened by the agenda): a new entry of a day is made at
''' once with its owner, and Aceptar keeps its description, date, times and classification.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class AgendaEntradaTests

    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub EntradaNuevaSeGuardaConSuPropietario()
        Dim id As Integer
        EnHiloUI(Sub()
                     Dim entrada As New EvdeLia.Agenda_F_Comunicacion("18/12/2026", 1)
                     id = CInt(entrada.Controls.Find("text_0", True)(0).Text)
                     entrada.Controls.Find("text_1", True)(0).Text = "Llamar a la familia de Carmen"
                     entrada.Controls.Find("text_5", True)(0).Text = "0"
                     Pulsar(entrada, "TBtnAceptar_Click")
                 End Sub)
        Dim fila As DataRow = mBD.Consultar("SELECT Descripcion, Fecha FROM AgeDiario WHERE idAgeDiario = @p0", id).Rows(0)
        Assert.Equal("Llamar a la familia de Carmen", fila("Descripcion"))
        Assert.Equal(New Date(2026, 12, 18), CDate(fila("Fecha")))
        Dim propietario As DataRow = mBD.Consultar("SELECT TOP 1 idAgeDiario, idPersonal, Propietario FROM RLAgePer ORDER BY idRlAgePer DESC").Rows(0)
        Assert.Equal({id, 1}, {CInt(propietario("idAgeDiario")), CInt(propietario("idPersonal"))})
        Assert.True(CBool(propietario("Propietario")))
    End Sub

    ''' <summary>A member of staff picked from the entry's staff list is told on every computer of his (UpdateEquipoRed).</summary>
    <Fact>
    Public Sub PersonalElegidoRecibeElAvisoEnSuEquipo()
        mBD.Ejecutar("CREATE TABLE AvisosEnviados (Equipo nvarchar(100) NULL)")
        mBD.Ejecutar("ALTER PROCEDURE ENVIOMENSAJE @mensaje NVARCHAR(500), @equipo NVARCHAR(100) AS INSERT INTO AvisosEnviados VALUES (@equipo)")
        EnHiloUI(Sub()
                     Dim entrada As New EvdeLia.Agenda_F_Comunicacion("19/12/2026", 1)
                     entrada.CargarPersonal()
                     Dim personal = CType(entrada.Controls.Find("TDBGridPersonal", True)(0), C1.Win.C1TrueDBGrid.C1TrueDBGrid)
                     personal.Row = CType(personal.DataSource, DataTable).Rows.Cast(Of DataRow).ToList().FindIndex(Function(r) CInt(r("idPersonal")) = 9000)
                     Pulsar(entrada, "TDBGridPersonal_DoubleClick")
                     entrada.Controls.Find("text_5", True)(0).Text = "0"
                     Pulsar(entrada, "TBtnAceptar_Click")
                 End Sub)
        Assert.Equal({"PC-RECEPCION"}, mBD.Consultar("SELECT Equipo FROM AvisosEnviados").Rows.Cast(Of DataRow).Select(Function(r) r("Equipo").ToString).ToArray())
    End Sub

    ''' <summary>Nuevo on an entry opened from the agenda, its people's page shown: the people listed are the new entry's.</summary>
    <Fact>
    Public Sub NuevoMuestraLasPersonasDeLaEntradaNueva()
        EnHiloUI(Sub()
                     Dim cita As DataView = mBD.Consultar("SELECT idAgeDiario, Descripcion, Fecha, HoraInicio, HoraFinal, idClasificacionAgeDiario, Asunto FROM AgeDiario WHERE idAgeDiario = 1").DefaultView
                     Using entrada As New EvdeLia.Agenda_F_Comunicacion(cita, 1)
                         entrada.Show()
                         CType(entrada.Controls.Find("KrNavAgenda", True)(0), TabControl).SelectedIndex = 1
                         Pulsar(entrada, "TBtnNuevo_Click")
                         Dim personas = CType(CType(entrada.Controls.Find("TDBGInvolucradas", True)(0), C1.Win.C1TrueDBGrid.C1TrueDBGrid).DataSource, DataTable)
                         Assert.Equal({CInt(entrada.Controls.Find("text_0", True)(0).Text)}, personas.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idAgeDiario"))).Distinct().ToArray())
                     End Using
                 End Sub)
    End Sub

End Class

''' <summary>
''' The agenda (PREAgenda's Agenda_T_Comunicacion, a plain form on the menu, opened with the user): the day's entries of the
''' user's staff member, and those of later days whose warning has come.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class AgendaPantallaTests

    <Fact>
    Public Sub MuestraLasCitasDelDiaYLasAvisadas()
        EnHiloUI(Sub()
                     Using agenda As New PREAgenda.Agenda_T_Comunicacion(1)
                         agenda.DiaActual = "15/12/2026"
                         agenda.Show()
                         Dim citas = Function(nombre As String) CType(CType(agenda.Controls.Find(nombre, True)(0), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idAgeDiario"))).ToArray()
                         Assert.Equal({1}, citas("GCCitas"))
                         Assert.Equal({2}, citas("GCCitasAnt"))
                     End Using
                 End Sub)
    End Sub

End Class
