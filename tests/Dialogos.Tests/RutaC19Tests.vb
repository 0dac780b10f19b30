' PRECuadernillo19's PRERutaC19: the folder chosen for the bank remittance file (Cuaderno 19) is stored in EmpContabilidad of the
' company, created on the first save and replaced on the next.
Imports System.Threading

Public Class RutaC19Tests
    Implements IClassFixture(Of BaseDatosDialogos)

    Private ReadOnly mBD As BaseDatosDialogos

    Public Sub New(ByVal bd As BaseDatosDialogos)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Runs the form on a new single-threaded apartment thread, as Windows Forms needs. Any
    ''' exception raised there, a failed assertion included, is captured and rethrown on the test
    ''' thread after Join; otherwise it would be lost with the thread.
    ''' </summary>
    Private Shared Sub Guardar(ByVal ruta As String)
        Dim fallo As Exception = Nothing
        Dim hilo As New Thread(Sub()
                                   Try
                                       Dim frm As New PRECuadernillo19.PRERutaC19
                                       frm.Show()
                                       frm.Controls.Find("TxtRutaC19", True).Single().Text = ruta
                                       CType(frm.Controls.Find("TBtnGuardar", True).Single(), Button).PerformClick()
                                       Assert.True(frm.IsDisposed, "The form closes after a save")
                                   Catch ex As Exception
                                       fallo = ex
                                   End Try
                               End Sub)
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        hilo.Join()
        If fallo IsNot Nothing Then Throw fallo
    End Sub

    <Fact>
    Public Sub LaRutaSeGuardaEnLaContabilidadDeLaEmpresa()
        ' The assertion below expects the saved row under idEmpresa 1, so that company is inserted
        ' before the first save.
        mBD.Ejecutar("INSERT INTO Empresa (idEmpresa, Nombre, RazonSocial) VALUES (1, 'EMPRESA', 'EMPRESA')")

        Guardar("/srv/remesas")
        Assert.Equal("/srv/remesas", mBD.Consultar("SELECT DirRutaCuaderno19 FROM EmpContabilidad WHERE idEmpContabilidad = 1 AND idEmpresa = 1").Rows(0)(0).ToString)

        ' The second path contains single quotes, so the quotes must reach the column intact. The
        ' count of one then shows that the first save's row was replaced rather than a second row
        ' added.
        Guardar("/srv/remesas 'nuevas'")
        Dim filas As DataTable = mBD.Consultar("SELECT DirRutaCuaderno19 FROM EmpContabilidad")
        Assert.Equal(1, filas.Rows.Count)
        Assert.Equal("/srv/remesas 'nuevas'", filas.Rows(0)(0).ToString)
    End Sub
End Class
