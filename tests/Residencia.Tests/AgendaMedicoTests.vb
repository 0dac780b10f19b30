Imports System.Reflection

''' <summary>
''' Medical appointments (PREAgendaMedico; no screen of the program opens these dialogs): frmCita saves a new appointment of the
''' day for the professional, refusing one without patient and billing entity; frmImprimirCitas prints the day's.
''' </summary>
<Collection("BaseDatosResidencia")>
Public Class AgendaMedicoTests

    ''' <summary>
    ''' The shared fixture comes from the "BaseDatosResidencia" collection, so every test of the
    ''' class works on the same prepared databases.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosResidencia

    Public Sub New(ByVal bd As BaseDatosResidencia)
        mBD = bd
    End Sub

    <Fact>
    Public Sub CitaNuevaSeGuardaConPacienteYEntidad()
        ' The assertions expect exactly one message, mentioning Paciente, which comes from the
        ' first Aceptar made with no patient or entity.
        Dim avisos As New List(Of String)
        EnHiloUI(Sub()
                     Using cita As New PREAgendaMedico.frmCita("16/12/2026", 1)
                         cita.Show()
                         ' This first Aceptar runs with patient and entity empty and must store
                         ' nothing, or the Single query further down would find two rows.
                         Pulsar(cita, "TBtnAceptar_Click")
                         ' Find with True searches nested containers, so each field is reached by
                         ' name wherever it sits on the dialog.
                         cita.Controls.Find("txtidEntFacturable", True)(0).Text = "1"
                         cita.Controls.Find("txtidPaciente", True)(0).Text = "1"
                         cita.Controls.Find("txtObservaciones", True)(0).Text = "Revisión anual"
                         Pulsar(cita, "TBtnAceptar_Click")
                     End Using
                 End Sub, avisos)
        Assert.Equal(1, avisos.Count)
        Assert.Contains("Paciente", avisos(0))
        ' Single fails if the refused attempt also stored a row, or if no row was stored for 16
        ' December 2026.
        Dim fila As DataRow = mBD.Consultar("SELECT idPaciente, idEntFacturable, idPersonal, Observaciones, idAgeTratamiento FROM AgeCita WHERE Fecha = @p0", New Date(2026, 12, 16)).Rows.Cast(Of DataRow).Single()
        Assert.Equal({1, 1, 1}, {CInt(fila("idPaciente")), CInt(fila("idEntFacturable")), CInt(fila("idPersonal"))})
        Assert.Equal("Revisión anual", fila("Observaciones"))
        Assert.True(IsDBNull(fila("idAgeTratamiento")))
    End Sub

    <Fact>
    Public Sub ImprimeLasCitasDelDia()
        EnHiloUI(Sub()
                     Dim imprimir As New PREAgendaMedico.frmImprimirCitas(Nothing, 9050, "15/12/2026", 1, "Administrador")
                     imprimir.Show()
                     Pulsar(imprimir, "btnImprimircitas_Click")
                     Dim informe As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) TypeOf f Is PREFormTablaAdvGrid.frmReport)
                     Dim rejilla As DataGridView = AllControls(informe).OfType(Of DataGridView).First()
                     ' The grid's new-row placeholder is not counted, so only the appointments of
                     ' 15/12/2026 are, and two are expected.
                     Assert.Equal(2, rejilla.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                     ' Single above needs exactly one open frmReport, so the report is closed
                     ' before other tests run.
                     informe.Close()
                 End Sub)
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' Depth-first walk in which each child comes before its own descendants, so a grid nested
        ' in panels is still found.
        Return c.Controls.Cast(Of Control).SelectMany(Function(h) {h}.Concat(AllControls(h)))
    End Function

End Class
