''' <summary>
''' Saves a match's field, time, date, officials and attendance by building SQL text in the shared
''' SQL field and passing it to ngSQL. The referee and timekeeper setters first call
''' comprobarComPartidoArbitraje, which inserts a COMPARTIDOARBITRAJE row for the match when none
''' exists, so their UPDATE has a row to change. Every public method catches its own exceptions and
''' shows them in a message box instead of rethrowing.
''' </summary>
Public Class NEGPartido

    Dim SQL As String = ""
    Dim ngSQL As New NEGGeneralAdvGrid.SQL
    Dim ngFicha As New NEGFichas.General
    Public Sub New()

    End Sub

    Public Sub guardarCampo(ByVal idComPartido As Integer, ByVal idCampo As Integer, ByVal Hora As String, ByVal Fecha As String)


        Try
            ' Single quotes in text values are doubled, so a Hora of 10'30 is written as '10''30'.
            ' The integer ids are concatenated directly.
            SQL = " UPDATE COMPARTIDO SET IDCAMPO=" & idCampo & ", Hora='" & Replace(Hora, "'", "''") & "', Fecha='" & Replace(Fecha, "'", "''") & "'  WHERE IDCOMPARTIDO=" & idComPartido
            ngSQL.EjecutarSQL(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarCampo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub guardarHora(ByVal idComPartido As Integer, ByVal Hora As String)


        Try
            SQL = " UPDATE COMPARTIDO SET Hora='" & Replace(Hora, "'", "''") & "'  WHERE IDCOMPARTIDO=" & idComPartido
            ngSQL.EjecutarSQL(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarHora", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Public Sub eliminarAsistencia(ByVal idEquComponente As Integer, ByVal idComPartido As Integer)
        Try
            ' Removes only the attendance row that matches both the team component and the match.
            SQL = "DELETE ComPartidoAsistencia WHERE idEquComponente=" & idEquComponente & " AND idComPartido=" & idComPartido & ""
            ngSQL.EjecutarSQL(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarAsistencia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub guardarArbitro1(ByVal pidComPartido As Integer, ByVal idArbitro1 As Integer)
        Try
            ' This must run before SQL is assigned, because the helper also writes the shared SQL
            ' field. Without an existing row, the UPDATE below would match nothing and save no
            ' value.
            comprobarComPartidoArbitraje(pidComPartido)
            SQL = " UPDATE COMPARTIDOARBITRAJE SET idArbitro1=" & idArbitro1 & " WHERE IDCOMPARTIDO=" & pidComPartido
            ngSQL.EjecutarSQL(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarArbitro1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Sub guardarArbitro2(ByVal pidComPartido As Integer, ByVal guardarArbitro2 As Integer)
        Try
            comprobarComPartidoArbitraje(pidComPartido)
            SQL = " UPDATE COMPARTIDOARBITRAJE SET idArbitro2=" & guardarArbitro2 & " WHERE IDCOMPARTIDO=" & pidComPartido
            ngSQL.EjecutarSQL(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarArbitro2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Sub guardarCrono(ByVal pidComPartido As Integer, ByVal idCrono As Integer)
        Try
            comprobarComPartidoArbitraje(pidComPartido)
            SQL = " UPDATE COMPARTIDOARBITRAJE SET idCrono=" & idCrono & " WHERE IDCOMPARTIDO=" & pidComPartido
            ngSQL.EjecutarSQL(SQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "guardarCrono", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub comprobarComPartidoArbitraje(ByVal pidComPartido As Integer)
        Dim DT As New DataTable
        Dim idComPartidoArbitraje As Integer
        Try
            ' COUNT(*) always returns one row, so reading Rows(0).Item(0) below is safe even when
            ' no row matches.
            SQL = " SELECT COUNT(*) FROM COMPARTIDOARBITRAJE WHERE IDCOMPARTIDO=" & pidComPartido
            DT = ngSQL.EjecutarSelect(SQL)
            If CInt(DT.Rows(0).Item(0)) = 0 Then
                idComPartidoArbitraje = ngFicha.CalcularIdMaximo("COMPARTIDOARBITRAJE")
                ' The positional insert supplies the new id, the match id, and three NULLs. The
                ' three officials are later filled in by guardarArbitro1, guardarArbitro2 and
                ' guardarCrono.
                SQL = " INSERT INTO COMPARTIDOARBITRAJE VALUES(" & idComPartidoArbitraje & "," & pidComPartido & ",NULL,NULL,NULL)"
                ngSQL.EjecutarSQL(SQL)
            End If
        Catch ex As Exception
            ' A failure here is only displayed. The calling setter still goes on to run its
            ' UPDATE.
            MessageBox.Show(ex.Message, "comprobarComPartidoArbitraje", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
